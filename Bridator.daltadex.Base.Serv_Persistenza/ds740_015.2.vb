Option Strict Off
Option Explicit On

Partial Public Class ds740_015
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _740_015DataTable
		Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
		
		Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Each column accessor returns the field for that column. The fields are rebound on the
		''' copy whenever the table is cloned, so a clone's accessors return the clone's own
		''' columns.
		''' </summary>
		Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
			Get
				' Each accessor returns its field without looking the column up by name, so it
				' returns the column object bound at the last rebinding even if Columns has
				' changed since then.
				Return Me.dcFLAG
			End Get
		End Property
		
		''' <summary>
		''' FLAG, DatVar, OraVar and FlagEdit lead the accessor list, and the row class in this file
		''' builds its FLAG, DatVar and OraVar properties on the first three of them.
		''' </summary>
		Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
			Get
				' The row's DatVar property calls this getter twice for each get or set, once to
				' index the row and once for ColumnName, so it has to stay a plain field read with
				' no side effects.
				Return Me.dcDatVar
			End Get
		End Property
		
		Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcOraVar
			End Get
		End Property
		
		Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
			Get
				' FlagEdit is a separate column from FLAG. The two accessors return different
				' fields, and writing one row value leaves the other unchanged.
				Return Me.dcFlagEdit
			End Get
		End Property
		
		''' <summary>
		''' ChiavePadre is the first of the three key columns that FindByKey searches on.
		''' </summary>
		Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcChiavePadre
			End Get
		End Property
		
		''' <summary>
		''' ChiaveCustom is the second key column used by FindByKey.
		''' </summary>
		Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcChiaveCustom
			End Get
		End Property
		
		Public ReadOnly Property Calc_EColumn() As Global.System.Data.DataColumn
			Get
				' Calc_E stands alone. It is not one of Calc_C_1 to Calc_C_6 further down, which
				' carry an index suffix and belong to the parallel sets.
				Return Me.dcCalc_E
			End Get
		End Property
		
		Public ReadOnly Property ForzaQuadroColumn() As Global.System.Data.DataColumn
			Get
				' ForzaQuadro and QuadroChiuso are two independent columns, each with its own
				' field, even though they are declared side by side.
				Return Me.dcForzaQuadro
			End Get
		End Property
		
		Public ReadOnly Property QuadroChiusoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcQuadroChiuso
			End Get
		End Property
		
		Public ReadOnly Property E1CodifColumn() As Global.System.Data.DataColumn
			Get
				' The E1 accessors are E1Codif, E1DesAt and E1CauseStu. Code that walks the E
				' groups by prefix reaches E1 only through these three names.
				Return Me.dcE1Codif
			End Get
		End Property
		
		Public ReadOnly Property E1DesAtColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE1DesAt
			End Get
		End Property
		
		Public ReadOnly Property E1CauseStuColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE1CauseStu
			End Get
		End Property
		
		Public ReadOnly Property BarNonAplliColumn() As Global.System.Data.DataColumn
			Get
				' The accessor keeps the spelling BarNonAplli, so callers must use that exact
				' identifier.
				Return Me.dcBarNonAplli
			End Get
		End Property
		
		Public ReadOnly Property ContrMinColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcContrMin
			End Get
		End Property
		
		Public ReadOnly Property SoggIVSColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcSoggIVS
			End Get
		End Property
		
		Public ReadOnly Property RiformaSportColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcRiformaSport
			End Get
		End Property
		
		Public ReadOnly Property ReddCassaPrevColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcReddCassaPrev
			End Get
		End Property
		
		Public ReadOnly Property ImpatriatiColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcImpatriati
			End Get
		End Property
		
		Public ReadOnly Property CodComAtColumn() As Global.System.Data.DataColumn
			Get
				' CodComAt and ComAt are separate columns with separate fields. The Cod prefix
				' names a column of its own, not another way to reach ComAt.
				Return Me.dcCodComAt
			End Get
		End Property
		
		Public ReadOnly Property ComAtColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcComAt
			End Get
		End Property
		
		Public ReadOnly Property ProAtColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcProAt
			End Get
		End Property
		
		Public ReadOnly Property IndAtColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcIndAt
			End Get
		End Property
		
		Public ReadOnly Property CapAtColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCapAt
			End Get
		End Property
		
		Public ReadOnly Property DatCessAttColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcDatCessAtt
			End Get
		End Property
		
		Public ReadOnly Property CodAtecoColumn() As Global.System.Data.DataColumn
			Get
				' CodAteco and DesAteco form a pair in the same way as CodComAt and ComAt: two
				' distinct columns, each returned from its own field.
				Return Me.dcCodAteco
			End Get
		End Property
		
		Public ReadOnly Property DesAtecoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcDesAteco
			End Get
		End Property
		
		Public ReadOnly Property Q80c1Column() As Global.System.Data.DataColumn
			Get
				' Q80c1 and Q80c2 share the Q80 stem and differ only in the final digit, so a
				' prefix test for "Q80c" matches both.
				Return Me.dcQ80c1
			End Get
		End Property
		
		Public ReadOnly Property Q80c2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcQ80c2
			End Get
		End Property
		
		Public ReadOnly Property E2CUCausaleColumn() As Global.System.Data.DataColumn
			Get
				' E2CUCausale here and E2CUCausaleFlag near the end of the class are two columns.
				' The Flag one is declared far from its partner, so look in both places when
				' changing this group.
				Return Me.dcE2CUCausale
			End Get
		End Property
		
		Public ReadOnly Property E2AltriCompColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE2AltriComp
			End Get
		End Property
		
		Public ReadOnly Property E2RedColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE2Red
			End Get
		End Property
		
		Public ReadOnly Property E2Column() As Global.System.Data.DataColumn
			Get
				' Within a group the bare name, here E2, is a separate column from suffixed ones
				' such as E2Red and E2AltriComp. Nothing in this class computes one of them from
				' the others.
				Return Me.dcE2
			End Get
		End Property
		
		Public ReadOnly Property E3AltreSpeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE3AltreSpe
			End Get
		End Property
		
		Public ReadOnly Property E3CorrColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE3Corr
			End Get
		End Property
		
		Public ReadOnly Property E3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE3
			End Get
		End Property
		
		Public ReadOnly Property E4Column() As Global.System.Data.DataColumn
			Get
				' E4 has no suffixed companions. The same holds for E6, E9, E12, E13, E14, E18 and
				' E20.
				Return Me.dcE4
			End Get
		End Property
		
		Public ReadOnly Property E5AltroColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE5Altro
			End Get
		End Property
		
		Public ReadOnly Property E5DiCuiParColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE5DiCuiPar
			End Get
		End Property
		
		Public ReadOnly Property E5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE5
			End Get
		End Property
		
		Public ReadOnly Property E6Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE6
			End Get
		End Property
		
		Public ReadOnly Property E7QuoteAmmColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE7QuoteAmm
			End Get
		End Property
		
		Public ReadOnly Property E7c1Column() As Global.System.Data.DataColumn
			Get
				' E7c1 here and E8c1 further down follow the same naming pattern in their groups.
				' The c-suffixed names are separate columns from E7 and E8.
				Return Me.dcE7c1
			End Get
		End Property
		
		Public ReadOnly Property E7Column() As Global.System.Data.DataColumn
			Get
				' Five columns share the E7 stem: E7QuoteAmm, E7c1 and E7 here, and E7Magg and
				' E7Magg_29 near the end of the class. A prefix test for "E7" matches all five.
				Return Me.dcE7
			End Get
		End Property
		
		Public ReadOnly Property E8OneriColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE8Oneri
			End Get
		End Property
		
		Public ReadOnly Property E8c1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE8c1
			End Get
		End Property
		
		Public ReadOnly Property E8Column() As Global.System.Data.DataColumn
			Get
				' E8 likewise shares its stem with E8Oneri, E8c1, E8Magg and E8Magg_29, which
				' makes five columns in all.
				Return Me.dcE8
			End Get
		End Property
		
		Public ReadOnly Property E9Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE9
			End Get
		End Property
		
		Public ReadOnly Property E10AltreSpeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE10AltreSpe
			End Get
		End Property
		
		Public ReadOnly Property E10SpManDedColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE10SpManDed
			End Get
		End Property
		
		Public ReadOnly Property E10DiCuiBeniColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE10DiCuiBeni
			End Get
		End Property
		
		Public ReadOnly Property E10Column() As Global.System.Data.DataColumn
			Get
				' E10 and E10A are two groups. E10AltreSpe, E10SpManDed, E10DiCuiBeni and E10 come
				' first, then E10AQuoAmm1, E10AQuoAmm2 and E10A, so a prefix test for "E10"
				' matches all seven names.
				Return Me.dcE10
			End Get
		End Property
		
		Public ReadOnly Property E10AQuoAmm1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE10AQuoAmm1
			End Get
		End Property
		
		Public ReadOnly Property E10AQuoAmm2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE10AQuoAmm2
			End Get
		End Property
		
		Public ReadOnly Property E10AColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE10A
			End Get
		End Property
		
		Public ReadOnly Property E11AltreSpeseColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE11AltreSpese
			End Get
		End Property
		
		Public ReadOnly Property E11CoCoCoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE11CoCoCo
			End Get
		End Property
		
		Public ReadOnly Property E11MaggPersColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE11MaggPers
			End Get
		End Property
		
		Public ReadOnly Property E11SpeseDipColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE11SpeseDip
			End Get
		End Property
		
		Public ReadOnly Property E11Column() As Global.System.Data.DataColumn
			Get
				' E11 closes a group of five together with E11AltreSpese, E11CoCoCo, E11MaggPers
				' and E11SpeseDip.
				Return Me.dcE11
			End Get
		End Property
		
		Public ReadOnly Property E12Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE12
			End Get
		End Property
		
		Public ReadOnly Property E13Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE13
			End Get
		End Property
		
		Public ReadOnly Property E14Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE14
			End Get
		End Property
		
		Public ReadOnly Property E15AltreColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE15Altre
			End Get
		End Property
		
		Public ReadOnly Property E15Altre75Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE15Altre75
			End Get
		End Property
		
		Public ReadOnly Property E15AltreCalcColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE15AltreCalc
			End Get
		End Property
		
		Public ReadOnly Property E15SpeseAddColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE15SpeseAdd
			End Get
		End Property
		
		Public ReadOnly Property E15Column() As Global.System.Data.DataColumn
			Get
				' E15 has four companions: E15Altre, E15Altre75, E15AltreCalc and E15SpeseAdd. A
				' prefix test for "E15Altre" matches three of them.
				Return Me.dcE15
			End Get
		End Property
		
		Public ReadOnly Property E16ManColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE16Man
			End Get
		End Property
		
		Public ReadOnly Property E16DiCuiColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE16DiCui
			End Get
		End Property
		
		Public ReadOnly Property E16AltreColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE16Altre
			End Get
		End Property
		
		Public ReadOnly Property E16_DedColumn() As Global.System.Data.DataColumn
			Get
				' The E16 and E17 groups end with an _Ded accessor, E16_Ded and E17_Ded, and not
				' with a bare E16 or E17 name. Code that treats the bare name as a group's last
				' column does not fit these two groups.
				Return Me.dcE16_Ded
			End Get
		End Property
		
		Public ReadOnly Property E17DiCuiColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE17DiCui
			End Get
		End Property
		
		Public ReadOnly Property E17AltreSpeFormColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE17AltreSpeForm
			End Get
		End Property
		
		Public ReadOnly Property E17AltreColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE17Altre
			End Get
		End Property
		
		Public ReadOnly Property E17ManColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE17Man
			End Get
		End Property
		
		Public ReadOnly Property E17SpFormazioneColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE17SpFormazione
			End Get
		End Property
		
		Public ReadOnly Property E17CertCompColumn() As Global.System.Data.DataColumn
			Get
				' E17 has seven accessors: E17DiCui, E17AltreSpeForm, E17Altre, E17Man,
				' E17SpFormazione, E17CertComp and E17_Ded. E17Altre is a prefix of
				' E17AltreSpeForm, so a prefix search for E17Altre returns both.
				Return Me.dcE17CertComp
			End Get
		End Property
		
		Public ReadOnly Property E17_DedColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE17_Ded
			End Get
		End Property
		
		Public ReadOnly Property E18Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE18
			End Get
		End Property
		
		Public ReadOnly Property E19CostiColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE19Costi
			End Get
		End Property
		
		Public ReadOnly Property E19DivColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE19Div
			End Get
		End Property
		
		Public ReadOnly Property E19FlagColumn() As Global.System.Data.DataColumn
			Get
				' E19Flag is one of seven E19 accessors, together with E19Costi, E19Div and E19c1
				' to E19c4. None of the seven is a bare E19.
				Return Me.dcE19Flag
			End Get
		End Property
		
		Public ReadOnly Property E19c1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE19c1
			End Get
		End Property
		
		Public ReadOnly Property E19c2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE19c2
			End Get
		End Property
		
		Public ReadOnly Property E19c3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE19c3
			End Get
		End Property
		
		Public ReadOnly Property E19c4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE19c4
			End Get
		End Property
		
		Public ReadOnly Property DocRicColumn() As Global.System.Data.DataColumn
			Get
				' DocRic sits between the E19 and E20 accessors but has no E prefix, so any
				' handling of the E groups by prefix passes over it.
				Return Me.dcDocRic
			End Get
		End Property
		
		Public ReadOnly Property E20Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE20
			End Get
		End Property
		
		Public ReadOnly Property E21EsteroColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE21Estero
			End Get
		End Property
		
		Public ReadOnly Property E21DiCuiColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE21DiCui
			End Get
		End Property
		
		Public ReadOnly Property E21EsodatiColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE21Esodati
			End Get
		End Property
		
		Public ReadOnly Property E21AgevColumn() As Global.System.Data.DataColumn
			Get
				' E21 has four companions: E21Estero, E21DiCui, E21Esodati and E21Agev. FlagE21,
				' declared much later, is another column again, and a prefix test for "E21" does
				' not match it.
				Return Me.dcE21Agev
			End Get
		End Property
		
		Public ReadOnly Property E21Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE21
			End Get
		End Property
		
		Public ReadOnly Property E23Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE23
			End Get
		End Property
		
		Public ReadOnly Property E24Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE24
			End Get
		End Property
		
		Public ReadOnly Property E25_FlagColumn() As Global.System.Data.DataColumn
			Get
				' Three columns share the E25 stem: E25_Flag here, E25 itself, and E25_Ires later.
				' Each has its own field.
				Return Me.dcE25_Flag
			End Get
		End Property
		
		Public ReadOnly Property E25Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE25
			End Get
		End Property
		
		Public ReadOnly Property E26CUCausaleColumn() As Global.System.Data.DataColumn
			Get
				' E26CUCausale resembles E2CUCausale in name, but it is a different column and the
				' two do not share a field.
				Return Me.dcE26CUCausale
			End Get
		End Property
		
		Public ReadOnly Property E26AltreRitColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE26AltreRit
			End Get
		End Property
		
		Public ReadOnly Property E26Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE26
			End Get
		End Property
		
		''' <summary>
		''' The suffixes _1 to _6 run in parallel through the C_GGPeriodo, C_GGAnnoSol, C_Cos5,
		''' C_Spe5, C_Ded5, C_Res5, C_Plus, Calc_C and C_Tot sets. Each set has exactly six members.
		''' </summary>
		Public ReadOnly Property C_GGPeriodo_1Column() As Global.System.Data.DataColumn
			Get
				' For index k = 3 the full set is C_GGPeriodo_3, C_GGAnnoSol_3, C_Cos5_3,
				' C_Spe5_3, C_Ded5_3, C_Res5_3, C_Plus_3, Calc_C_3 and C_Tot_3. That is nine
				' columns for each index and 54 over the six indexes.
				Return Me.dcC_GGPeriodo_1
			End Get
		End Property
		
		Public ReadOnly Property C_GGAnnoSol_1Column() As Global.System.Data.DataColumn
			Get
				' The GG accessors interleave by index, C_GGPeriodo_k then C_GGAnnoSol_k, so the
				' declaration order runs 1, 1, 2, 2 and so on up to 6, 6, twelve accessors in all.
				Return Me.dcC_GGAnnoSol_1
			End Get
		End Property
		
		Public ReadOnly Property C_GGPeriodo_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGPeriodo_2
			End Get
		End Property
		
		Public ReadOnly Property C_GGAnnoSol_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGAnnoSol_2
			End Get
		End Property
		
		Public ReadOnly Property C_GGPeriodo_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGPeriodo_3
			End Get
		End Property
		
		Public ReadOnly Property C_GGAnnoSol_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGAnnoSol_3
			End Get
		End Property
		
		Public ReadOnly Property C_GGPeriodo_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGPeriodo_4
			End Get
		End Property
		
		Public ReadOnly Property C_GGAnnoSol_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGAnnoSol_4
			End Get
		End Property
		
		Public ReadOnly Property C_GGPeriodo_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGPeriodo_5
			End Get
		End Property
		
		Public ReadOnly Property C_GGAnnoSol_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGAnnoSol_5
			End Get
		End Property
		
		Public ReadOnly Property C_GGPeriodo_6Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGPeriodo_6
			End Get
		End Property
		
		Public ReadOnly Property C_GGAnnoSol_6Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_GGAnnoSol_6
			End Get
		End Property
		
		Public ReadOnly Property C_Cos5_1Column() As Global.System.Data.DataColumn
			Get
				' The Cos5, Spe5, Ded5 and Res5 accessors come in blocks of four for each index,
				' 24 accessors for the six indexes. C_Cos5_2 starts the second block.
				Return Me.dcC_Cos5_1
			End Get
		End Property
		
		Public ReadOnly Property C_Spe5_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Spe5_1
			End Get
		End Property
		
		Public ReadOnly Property C_Ded5_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Ded5_1
			End Get
		End Property
		
		Public ReadOnly Property C_Res5_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Res5_1
			End Get
		End Property
		
		Public ReadOnly Property C_Cos5_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Cos5_2
			End Get
		End Property
		
		Public ReadOnly Property C_Spe5_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Spe5_2
			End Get
		End Property
		
		Public ReadOnly Property C_Ded5_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Ded5_2
			End Get
		End Property
		
		Public ReadOnly Property C_Res5_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Res5_2
			End Get
		End Property
		
		Public ReadOnly Property C_Cos5_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Cos5_3
			End Get
		End Property
		
		Public ReadOnly Property C_Spe5_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Spe5_3
			End Get
		End Property
		
		Public ReadOnly Property C_Ded5_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Ded5_3
			End Get
		End Property
		
		Public ReadOnly Property C_Res5_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Res5_3
			End Get
		End Property
		
		Public ReadOnly Property C_Cos5_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Cos5_4
			End Get
		End Property
		
		Public ReadOnly Property C_Spe5_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Spe5_4
			End Get
		End Property
		
		Public ReadOnly Property C_Ded5_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Ded5_4
			End Get
		End Property
		
		Public ReadOnly Property C_Res5_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Res5_4
			End Get
		End Property
		
		Public ReadOnly Property C_Cos5_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Cos5_5
			End Get
		End Property
		
		Public ReadOnly Property C_Spe5_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Spe5_5
			End Get
		End Property
		
		Public ReadOnly Property C_Ded5_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Ded5_5
			End Get
		End Property
		
		Public ReadOnly Property C_Res5_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Res5_5
			End Get
		End Property
		
		Public ReadOnly Property C_Cos5_6Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Cos5_6
			End Get
		End Property
		
		Public ReadOnly Property C_Spe5_6Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Spe5_6
			End Get
		End Property
		
		Public ReadOnly Property C_Ded5_6Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Ded5_6
			End Get
		End Property
		
		Public ReadOnly Property C_Res5_6Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Res5_6
			End Get
		End Property
		
		Public ReadOnly Property C_Plus_1Column() As Global.System.Data.DataColumn
			Get
				' C_Plus, Calc_C and C_Tot are each declared as a run of six, index 1 to 6. They
				' are not interleaved like the GG and Cos5 blocks.
				Return Me.dcC_Plus_1
			End Get
		End Property
		
		Public ReadOnly Property C_Plus_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Plus_2
			End Get
		End Property
		
		Public ReadOnly Property C_Plus_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Plus_3
			End Get
		End Property
		
		Public ReadOnly Property C_Plus_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Plus_4
			End Get
		End Property
		
		Public ReadOnly Property C_Plus_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Plus_5
			End Get
		End Property
		
		Public ReadOnly Property C_Plus_6Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Plus_6
			End Get
		End Property
		
		Public ReadOnly Property Calc_C_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcCalc_C_1
			End Get
		End Property
		
		Public ReadOnly Property Calc_C_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcCalc_C_2
			End Get
		End Property
		
		Public ReadOnly Property Calc_C_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcCalc_C_3
			End Get
		End Property
		
		Public ReadOnly Property Calc_C_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcCalc_C_4
			End Get
		End Property
		
		Public ReadOnly Property Calc_C_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcCalc_C_5
			End Get
		End Property
		
		Public ReadOnly Property Calc_C_6Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcCalc_C_6
			End Get
		End Property
		
		Public ReadOnly Property C_1_1Column() As Global.System.Data.DataColumn
			Get
				' The C_n_k accessors use two numbers and are not part of the _1 to _6 sets above.
				' For example, C_2_1 is a separate column from C_Tot_2 and takes no value from it
				' in this class. Group n holds n accessors up to n = 5, and group 6 holds five,
				' C_6_1 to C_6_5, so the series has 1+2+3+4+5+5 = 20 columns.
				Return Me.dcC_1_1
			End Get
		End Property
		
		Public ReadOnly Property C_2_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_2_1
			End Get
		End Property
		
		Public ReadOnly Property C_2_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_2_2
			End Get
		End Property
		
		Public ReadOnly Property C_3_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_3_1
			End Get
		End Property
		
		Public ReadOnly Property C_3_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_3_2
			End Get
		End Property
		
		Public ReadOnly Property C_3_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_3_3
			End Get
		End Property
		
		Public ReadOnly Property C_4_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_4_1
			End Get
		End Property
		
		Public ReadOnly Property C_4_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_4_2
			End Get
		End Property
		
		Public ReadOnly Property C_4_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_4_3
			End Get
		End Property
		
		Public ReadOnly Property C_4_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_4_4
			End Get
		End Property
		
		Public ReadOnly Property C_5_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_5_1
			End Get
		End Property
		
		Public ReadOnly Property C_5_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_5_2
			End Get
		End Property
		
		Public ReadOnly Property C_5_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_5_3
			End Get
		End Property
		
		Public ReadOnly Property C_5_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_5_4
			End Get
		End Property
		
		Public ReadOnly Property C_5_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_5_5
			End Get
		End Property
		
		Public ReadOnly Property C_6_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_6_1
			End Get
		End Property
		
		Public ReadOnly Property C_6_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_6_2
			End Get
		End Property
		
		Public ReadOnly Property C_6_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_6_3
			End Get
		End Property
		
		Public ReadOnly Property C_6_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_6_4
			End Get
		End Property
		
		Public ReadOnly Property C_6_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_6_5
			End Get
		End Property
		
		Public ReadOnly Property C_Tot_1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Tot_1
			End Get
		End Property
		
		Public ReadOnly Property C_Tot_2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Tot_2
			End Get
		End Property
		
		Public ReadOnly Property C_Tot_3Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Tot_3
			End Get
		End Property
		
		Public ReadOnly Property C_Tot_4Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Tot_4
			End Get
		End Property
		
		Public ReadOnly Property C_Tot_5Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Tot_5
			End Get
		End Property
		
		Public ReadOnly Property C_Tot_6Column() As Global.System.Data.DataColumn
			Get
				' C_Tot_6 closes the six-member sets. C_Annota1 and C_Annota2 after it end in a
				' plain digit with no underscore and belong to no indexed set.
				Return Me.dcC_Tot_6
			End Get
		End Property
		
		Public ReadOnly Property C_Annota1Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Annota1
			End Get
		End Property
		
		Public ReadOnly Property C_Annota2Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcC_Annota2
			End Get
		End Property
		
		Public ReadOnly Property RipE23Column() As Global.System.Data.DataColumn
			Get
				' RipE23 is a different column from E23, despite the shared stem and although the
				' two are declared far apart.
				Return Me.dcRipE23
			End Get
		End Property
		
		Public ReadOnly Property MaggDedNuoAss_IresColumn() As Global.System.Data.DataColumn
			Get
				' MaggDedNuoAss_Ires, RedditRideterm_Ires, E24_Ires and E25_Ires are the four
				' _Ires accessors, and they are declared together.
				Return Me.dcMaggDedNuoAss_Ires
			End Get
		End Property
		
		Public ReadOnly Property RedditRideterm_IresColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcRedditRideterm_Ires
			End Get
		End Property
		
		''' <summary>
		''' The _Ires columns are separate from E24 and E25 above. Reading or writing one never
		''' touches the other.
		''' </summary>
		Public ReadOnly Property E24_IresColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE24_Ires
			End Get
		End Property
		
		Public ReadOnly Property E25_IresColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE25_Ires
			End Get
		End Property
		
		Public ReadOnly Property E7MaggColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE7Magg
			End Get
		End Property
		
		Public ReadOnly Property E7Magg_29Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE7Magg_29
			End Get
		End Property
		
		Public ReadOnly Property E8MaggColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcE8Magg
			End Get
		End Property
		
		Public ReadOnly Property E8Magg_29Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcE8Magg_29
			End Get
		End Property
		
		Public ReadOnly Property H_ValBeniStrColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcH_ValBeniStr
			End Get
		End Property
		
		Public ReadOnly Property EsenteIvaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcEsenteIva
			End Get
		End Property
		
		Public ReadOnly Property VolAffColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcVolAff
			End Get
		End Property
		
		Public ReadOnly Property AltreOpColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcAltreOp
			End Get
		End Property
		
		Public ReadOnly Property G17_StudiBColumn() As Global.System.Data.DataColumn
			Get
				' G17_StudiB and G19_StudiC are the two G-prefixed accessors. They sit apart, with
				' Iva, SplitPayment and the IvaDiCui pair between them.
				Return Me.dcG17_StudiB
			End Get
		End Property
		
		Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
			Get
				' Iva, AltraIva, IvaDiCuiAnniPrec and IvaDiCuiAnnoCorr are four separate columns.
				' A prefix test for "Iva" matches Iva and both IvaDiCui names, but not AltraIva.
				Return Me.dcIva
			End Get
		End Property
		
		Public ReadOnly Property SplitPaymentColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcSplitPayment
			End Get
		End Property
		
		Public ReadOnly Property IvaDiCuiAnniPrecColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcIvaDiCuiAnniPrec
			End Get
		End Property
		
		Public ReadOnly Property IvaDiCuiAnnoCorrColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcIvaDiCuiAnnoCorr
			End Get
		End Property
		
		Public ReadOnly Property G19_StudiCColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcG19_StudiC
			End Get
		End Property
		
		Public ReadOnly Property AltraIvaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcAltraIva
			End Get
		End Property
		
		Public ReadOnly Property E2CUCausaleFlagColumn() As Global.System.Data.DataColumn
			Get
				' E2CUCausaleFlag is a separate column from E2CUCausale at the head of the E2
				' group.
				Return Me.dcE2CUCausaleFlag
			End Get
		End Property
		
		Public ReadOnly Property E_TipologiaColumn() As Global.System.Data.DataColumn
			Get
				' E_Tipologia has an underscore after the E and carries no group number, so a test
				' for "E" followed by a digit misses it.
				Return Me.dcE_Tipologia
			End Get
		End Property
		
		''' <summary>
		''' RedditoCPB_25 and RedditoCPB25 further down are two separate columns. Their names differ
		''' only by the underscore, so check which one is meant.
		''' </summary>
		Public ReadOnly Property RedditoCPB_25Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcRedditoCPB_25
			End Get
		End Property
		
		Public ReadOnly Property FlagE21Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcFlagE21
			End Get
		End Property
		
		Public ReadOnly Property AccettPropostaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcAccettProposta
			End Get
		End Property
		
		Public ReadOnly Property TassReddConc_CalcColumn() As Global.System.Data.DataColumn
			Get
				' TassReddConc_Calc and TassReddConc_Combo are two columns with a shared stem, and
				' each accessor returns its own field.
				Return Me.dcTassReddConc_Calc
			End Get
		End Property
		
		Public ReadOnly Property TassReddConc_ComboColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcTassReddConc_Combo
			End Get
		End Property
		
		Public ReadOnly Property P04RedditoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcP04Reddito
			End Get
		End Property
		
		Public ReadOnly Property CP2ReddConcNMColumn() As Global.System.Data.DataColumn
			Get
				' The NM-suffixed CP2 accessors (CP2ReddConcNM, CP2ReddCPBNM and CP2TassazioneNM)
				' are distinct from CP2ReddConc and CP2ReddCPB, which are declared just after
				' SoggOutRegimeF.
				Return Me.dcCP2ReddConcNM
			End Get
		End Property
		
		Public ReadOnly Property CP2ReddCPBNMColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP2ReddCPBNM
			End Get
		End Property
		
		Public ReadOnly Property CP2TassazioneNMColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP2TassazioneNM
			End Get
		End Property
		
		Public ReadOnly Property SoggOutRegimeFColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcSoggOutRegimeF
			End Get
		End Property
		
		Public ReadOnly Property CP2ReddConcColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP2ReddConc
			End Get
		End Property
		
		Public ReadOnly Property CP2ReddCPBColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP2ReddCPB
			End Get
		End Property
		
		Public ReadOnly Property CP2ImponibileColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP2Imponibile
			End Get
		End Property
		
		Public ReadOnly Property CP2IndiceISAColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP2IndiceISA
			End Get
		End Property
		
		Public ReadOnly Property CP2Aliquota_FlagColumn() As Global.System.Data.DataColumn
			Get
				' CP2Aliquota_Flag and CP2Aliquota are separate columns, and so are CP2Imposta and
				' CP2Imposta31 below. A prefix search for "CP2Imposta" matches both of the latter.
				Return Me.dcCP2Aliquota_Flag
			End Get
		End Property
		
		Public ReadOnly Property CP2AliquotaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP2Aliquota
			End Get
		End Property
		
		Public ReadOnly Property CP2ImpostaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP2Imposta
			End Get
		End Property
		
		Public ReadOnly Property CP2Imposta31Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP2Imposta31
			End Get
		End Property
		
		Public ReadOnly Property CP3NumModColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP3NumMod
			End Get
		End Property
		
		Public ReadOnly Property CP3TotImpColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP3TotImp
			End Get
		End Property
		
		''' <summary>
		''' The CalcCP8 columns and the CP8 columns of the same base name are distinct columns, each
		''' with its own accessor.
		''' </summary>
		Public ReadOnly Property CalcCP8PlusvalenzeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCalcCP8Plusvalenze
			End Get
		End Property
		
		Public ReadOnly Property CP8PlusvalenzeColumn() As Global.System.Data.DataColumn
			Get
				' Three CalcCP8 accessors pair with three of the four CP8 ones, while
				' CP8RedditiPartec stands alone.
				Return Me.dcCP8Plusvalenze
			End Get
		End Property
		
		Public ReadOnly Property CP8RedditiPartecColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP8RedditiPartec
			End Get
		End Property
		
		Public ReadOnly Property CalcCP8CessClieColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCalcCP8CessClie
			End Get
		End Property
		
		Public ReadOnly Property CP8CessClieColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP8CessClie
			End Get
		End Property
		
		Public ReadOnly Property CalcCP8MinusvalenzeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCalcCP8Minusvalenze
			End Get
		End Property
		
		Public ReadOnly Property CP8MinusvalenzeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP8Minusvalenze
			End Get
		End Property
		
		Public ReadOnly Property CP9RedditConcColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP9RedditConc
			End Get
		End Property
		
		Public ReadOnly Property CP9VariazioniColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP9Variazioni
			End Get
		End Property
		
		Public ReadOnly Property CP9RedditoConcVarColumn() As Global.System.Data.DataColumn
			Get
				' CP9RedditoConcVar and CP9RedditConc differ by more than a suffix (Reddito
				' against Reddit), so a prefix search for "CP9Reddito" finds only the former.
				Return Me.dcCP9RedditoConcVar
			End Get
		End Property
		
		Public ReadOnly Property CP9PerdNonCompColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP9PerdNonComp
			End Get
		End Property
		
		Public ReadOnly Property CP12CessazioneColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP12Cessazione
			End Get
		End Property
		
		Public ReadOnly Property CP12DecadenzaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP12Decadenza
			End Get
		End Property
		
		Public ReadOnly Property CP12AnnoColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcCP12Anno
			End Get
		End Property
		
		''' <summary>
		''' This is a different column from RedditoCPB_25 above; the only difference in the names is
		''' the underscore.
		''' </summary>
		Public ReadOnly Property RedditoCPB25Column() As Global.System.Data.DataColumn
			Get
				Return Me.dcRedditoCPB25
			End Get
		End Property
		
		Public ReadOnly Property RedditoCPB_26Column() As Global.System.Data.DataColumn
			Get
				' RedditoCPB_26 uses the underscore form, like RedditoCPB_25. Of the three
				' RedditoCPB accessors, RedditoCPB25 is the one without it.
				Return Me.dcRedditoCPB_26
			End Get
		End Property
		
		''' <summary>
		''' Sys_NumArc is the third key column used by FindByKey. Sys_Identity and Sys_NumDic below
		''' are not part of that lookup.
		''' </summary>
		Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
			Get
				' Sys_NumArc is declared among the Sys_ accessors at the end, far from the other
				' two key columns near the top. A change to the key has to touch both places as
				' well as FindByKey.
				Return Me.dcSys_NumArc
			End Get
		End Property
		
		Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property
		
		Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
			Get
				Return Me.dcSys_NumDic
			End Get
		End Property
		
		''' <summary>
		''' With three rows of which one is marked Deleted, Count is 3 until AcceptChanges and 2
		''' after it. With Remove_740_015Row on one of three rows, Count drops to 2 at once.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				' Rows still holds rows marked Deleted until changes are accepted, so they are
				' included in this count.
				Return Me.Rows.Count
			End Get
		End Property
		
		''' <summary>
		''' Default lets callers write tbl(0) instead of tbl.Item(0). The index is a position in
		''' Rows, not a key: if the row at 0 is removed from three rows, the row that was at 1 is
		''' returned for 0. Use FindByKey to reach a row by its key.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_015Row
			Get
				' Out-of-range indexes throw IndexOutOfRangeException from the collection. The
				' returned row may be in the Deleted state, and reading its fields then throws.
				Return CType(Me.Rows(index),_740_015Row)
			End Get
		End Property
		
		''' <summary>
		''' Clone is Overridable, so a call through a plain DataTable reference still reaches this
		''' version and gets the column fields rebound on the copy. The copy belongs to no DataSet.
		''' </summary>
		Public Overrides Function Clone() As Global.System.Data.DataTable
			' The cast relies on the base Clone producing an instance of this same type. The base
			' copies only the schema, not the data.
			Dim cln As _740_015DataTable = CType(MyBase.Clone,_740_015DataTable)
			' InitVars is called on the copy so that its column fields refer to its own columns.
			' Without it the clone's typed column accessors and row properties could not be relied
			' on.
			cln.InitVars
			' The result is typed DataTable to match the base signature. Callers cast it back to
			' _740_015DataTable to use the typed accessors, and that cast succeeds because cln
			' already is one.
			Return cln
		End Function
		
		''' <summary>
		''' Fill ChiavePadre, ChiaveCustom and Sys_NumArc on the new row before calling
		''' Add_740_015Row, because that call is where the key is checked.
		''' </summary>
		Public Function New_740_015Row() As _740_015Row
			' The new row is Detached and already carries column defaults. Count, Item, FindByKey
			' and enumeration do not see it until it is passed to Add_740_015Row.
			Return CType(Me.NewRow,_740_015Row)
		End Function
		
		''' <summary>
		''' After a removal every later row moves down one index. A loop that removes by ascending
		''' Item index therefore skips the row after each one it removes; for example, removing at 1
		''' moves the old 2 to 1 while the loop goes on to 2. Walk the indexes down from Count - 1
		''' instead.
		''' </summary>
		Public Sub Remove_740_015Row(ByVal row As _740_015Row)
			' Rows.Remove takes the row out completely and accepts the change, so no Deleted row
			' is left behind. A later data-adapter update therefore has no delete to send for it.
			' Passing a row that is not in this table makes the collection throw.
			Me.Rows.Remove(row)
		End Sub
		
		''' <summary>
		''' The added row goes to the end of Rows in the Added state. With 4 rows before the call,
		''' it is Item(4) afterwards and Count is 5.
		''' </summary>
		Public Sub Add_740_015Row(ByVal row As _740_015Row)
			' The row must come from New_740_015Row on this same table and must not already be
			' attached. Otherwise the collection throws ArgumentException. While constraints are
			' enforced, a duplicate or null value in the key columns throws at this point.
			Me.Rows.Add(row)
		End Sub
		
		''' <summary>
		''' This lets For Each run over the table itself, as in For Each r As _740_015Row In tbl.
		''' Under Option Strict Off each Object item is converted to the declared row type.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' This yields the same rows as Rows, in collection order, including those marked
			' Deleted. Each item is typed as Object but is always a _740_015Row, so a For Each can
			' declare that type.
			Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' DataTable calls this whenever it creates a row, for NewRow, loads and merges alike. It
		''' is what makes every row in Rows a _740_015Row, and the casts in Item, New_740_015Row,
		''' FindByKey and Clone all depend on it.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			' The builder goes straight to the row constructor, which reads Me.Table after its
			' base call. Each row made here therefore caches the table that created it in its
			' dt740_015 field.
			Return New _740_015Row(builder)
		End Function
		
		''' <summary>
		''' This tells DataTable which type to use when it builds row arrays internally. It must
		''' stay in step with NewRowFromBuilder.
		''' </summary>
		Protected Overrides Function GetRowType() As Global.System.Type
			' DataTable builds the arrays it returns, for example from Select, with this type.
			' That is why the result of a Select on this table can be converted to an array of
			' _740_015Row.
			Return GetType(_740_015Row)
		End Function
		
		''' <summary>
		''' The three parameters are the key of a row. Sys_NumArc is part of it, so the same
		''' ChiavePadre and ChiaveCustom can occur once for each Sys_NumArc.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadre As String,ByVal ChiaveCustom As String,ByVal Sys_NumArc As String) As _740_015Row
			' Rows.Find matches the values against the primary key in order, so the array must
			' stay ChiavePadre, ChiaveCustom, Sys_NumArc, in the same order as the key columns.
			' Without a primary key Find throws MissingPrimaryKeyException, and a wrong number of
			' values throws ArgumentException. If no row matches, the result is Nothing, so
			' callers must test for it. String matching follows the table's CaseSensitive setting.
			Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_015Row)
		End Function
		
	End Class
	
	<System.Diagnostics.DebuggerStepThrough()>  _
	Partial Public Class _740_015Row
		Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' This is Friend, so rows are created only through the table, via NewRow or
		''' New_740_015Row, and never directly.
		''' </summary>
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			' The builder is passed on unchanged. It is what binds the row to the table that
			' Me.Table reads on the next line.
			MyBase.New(rb)
			' Every row is built by this table's NewRowFromBuilder, so the cast holds. Caching the
			' typed table here spares each property a cast of Me.Table. MyBase.New must run first,
			' because the row has no Table until the base constructor has run.
			Me.dt740_015 = CType(Me.Table,_740_015DataTable)
		End Sub
		
		''' <summary>
		''' Row properties read and write through the base helpers, passing the column name with
		''' each value. The row class is marked DebuggerStepThrough, so the debugger steps over
		''' these accessors.
		''' </summary>
		Public Property FLAG() As String
			Get
				' Me(column) reads the current value first. On a row in the Deleted state this
				' throws DeletedRowInaccessibleException before GetFieldString runs. The column
				' name is passed to the base alongside the value.
				Return Me.GetFieldString(Me(Me.dt740_015.FLAGColumn), Me.dt740_015.FLAGColumn.ColumnName)
			End Get
			Set
				' The current value is read before the write, as the first argument. So the setter
				' also throws on a Deleted row, even though it only assigns.
				Me.SetField(Me(Me.dt740_015.FLAGColumn), value, Me.dt740_015.FLAGColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' DatVar follows the same get and set pattern as FLAG, going through the DatVar accessor
		''' of the cached table, so a row of a cloned table uses the clone's column.
		''' </summary>
		Public Property DatVar() As String
			Get
				' Me(column) returns DBNull.Value for a field with no value. GetFieldString does
				' the conversion to String, including what such a field reads as.
				Return Me.GetFieldString(Me(Me.dt740_015.DatVarColumn), Me.dt740_015.DatVarColumn.ColumnName)
			End Get
			Set
				' value may be Nothing as well as any String. SetField decides what is stored for
				' it, and it also receives the current value and the column name.
				Me.SetField(Me(Me.dt740_015.DatVarColumn), value, Me.dt740_015.DatVarColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' OraVar is built the same way as DatVar, and the two rest on the DatVar and OraVar
		''' accessors of the table.
		''' </summary>
		Public Property OraVar() As String
			Get
				' ColumnName is read at each call, so renaming the column changes the name that
				' GetFieldString receives without any change to this property.
				Return Me.GetFieldString(Me(Me.dt740_015.OraVarColumn), Me.dt740_015.OraVarColumn.ColumnName)
			End Get
			Set
				' As in the other setters, the current value is read first and passed as the first
				' argument, so SetField sees the old and the new value together.
				Me.SetField(Me(Me.dt740_015.OraVarColumn), value, Me.dt740_015.OraVarColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class

' Exposes each column of the _IMP_088 table as a read-only DataColumn property, and each getter
' returns its dc-prefixed field unchanged. No getter creates, checks or caches anything, so a
' property returns Nothing until its field is assigned. Callers pass these objects to DataRow
' members such as Item and IsNull instead of typing column names, so a misspelt column shows up at
' compile time. Many columns come in families: a stem with R_, C_ and C_Old prefixes, ChkLst_
' groups with Yes, No and UnNec variants, Var_Data/Var_Ora pairs, TRAS_ accessors and numbered
' Filler slots. The getters keep no state and need no particular order of calls.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Dichiarazione
	Inherits DataSetBase
       
	Partial Public Class _IMP_088DataTable
		Inherits DataTableBase
           Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Returns the same DataColumn object on every call while dcFLAG is not reassigned, so it
		''' can be compared by reference or used as a dictionary key. There is no setter, but the
		''' result is a reference to the live column, so changing its Caption or DefaultValue
		''' changes the column inside the table.
		''' </summary>
		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				' No lazy creation happens here. If dcFLAG is unassigned, Nothing comes back and
				' the failure appears later, at the first row access that uses the result.
				Return Me.dcFLAG
			End Get
		End Property
		
		''' <summary>
		''' DatVarColumn and OraVarColumn share a stem and are read side by side. If their getters
		''' returned each other's fields, the code would still compile and values would silently
		''' move between the two columns, so keep each getter bound to its own field.
		''' </summary>
		Public ReadOnly Property DatVarColumn() As DataColumn
			Get
				Return Me.dcDatVar
			End Get
		End Property
		
		Public ReadOnly Property OraVarColumn() As DataColumn
			Get
				Return Me.dcOraVar
			End Get
		End Property
		
		''' <summary>
		''' Read and write the cell with row(table.FlagEditColumn). To get the value from before an
		''' edit, use row(table.FlagEditColumn, DataRowVersion.Original), which works only while the
		''' row still has an original version: Added rows have none, and AcceptChanges replaces it.
		''' </summary>
		Public ReadOnly Property FlagEditColumn() As DataColumn
			Get
				Return Me.dcFlagEdit
			End Get
		End Property
		
		''' <summary>
		''' The getter only returns dcChiavePadre. Whether this column takes part in a key or
		''' constraint is set on the column object itself, so check table.PrimaryKey or
		''' ChiavePadreColumn.Unique before relying on it.
		''' </summary>
		Public ReadOnly Property ChiavePadreColumn() As DataColumn
			Get
				Return Me.dcChiavePadre
			End Get
		End Property
		
		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return Me.dcChiaveCustom
			End Get
		End Property
		
		''' <summary>
		''' Var_DataColumn, Var_OraColumn and Var_SiglaOpColumn make up the first Var_ group. Later
		''' pairs reuse the Var_Data/Var_Ora stems with suffixes ExpSc1N, F24, Contab, Paghe, Unico
		''' and Irap, so a helper can take the two DataColumn objects as parameters and serve every
		''' pair.
		''' </summary>
		Public ReadOnly Property Var_DataColumn() As DataColumn
			Get
				Return Me.dcVar_Data
			End Get
		End Property
		
		Public ReadOnly Property Var_OraColumn() As DataColumn
			Get
				Return Me.dcVar_Ora
			End Get
		End Property
		
		Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
			Get
				Return Me.dcVar_SiglaOp
			End Get
		End Property
		
		''' <summary>
		''' DatCtrlColumn, OraCtrlColumn and SiglaOpCtrlColumn echo the DatVar, OraVar and
		''' Var_SiglaOp stems with a Ctrl suffix. They are separate columns, so writing through one
		''' set never updates the other.
		''' </summary>
		Public ReadOnly Property DatCtrlColumn() As DataColumn
			Get
				Return Me.dcDatCtrl
			End Get
		End Property
		
		Public ReadOnly Property OraCtrlColumn() As DataColumn
			Get
				Return Me.dcOraCtrl
			End Get
		End Property
		
		Public ReadOnly Property SiglaOpCtrlColumn() As DataColumn
			Get
				Return Me.dcSiglaOpCtrl
			End Get
		End Property
		
		''' <summary>
		''' PronStaColumn and DaCalcolareColumn have no paired stem. As everywhere in this class,
		''' the getter just returns the field, and rules on allowed values live in the column's
		''' DataType, AllowDBNull and DefaultValue, which can be read from the returned object.
		''' </summary>
		Public ReadOnly Property PronStaColumn() As DataColumn
			Get
				Return Me.dcPronSta
			End Get
		End Property
		
		Public ReadOnly Property DaCalcolareColumn() As DataColumn
			Get
				Return Me.dcDaCalcolare
			End Get
		End Property
		
		''' <summary>
		''' The R_ family starts here: 24 accessors from R_PlusPatr to R_AltroRS, then 24 C_
		''' accessors with the same suffixes in the same order. Because order and suffixes match one
		''' for one, two arrays built in declaration order pair up by index. Index 0 gives
		''' R_PlusPatrColumn with C_PlusPatrColumn, and index 23 gives R_AltroRSColumn with
		''' C_AltroRSColumn.
		''' </summary>
		Public ReadOnly Property R_PlusPatrColumn() As DataColumn
			Get
				Return Me.dcR_PlusPatr
			End Get
		End Property
		
		Public ReadOnly Property R_LeaseBackColumn() As DataColumn
			Get
				Return Me.dcR_LeaseBack
			End Get
		End Property
		
		Public ReadOnly Property R_SoprAttColumn() As DataColumn
			Get
				Return Me.dcR_SoprAtt
			End Get
		End Property
		
		Public ReadOnly Property R_SpeEsColumn() As DataColumn
			Get
				Return Me.dcR_SpeEs
			End Get
		End Property
		
		Public ReadOnly Property R_SpeStuColumn() As DataColumn
			Get
				Return Me.dcR_SpeStu
			End Get
		End Property
		
		Public ReadOnly Property R_ManutColumn() As DataColumn
			Get
				Return Me.dcR_Manut
			End Get
		End Property
		
		Public ReadOnly Property R_ContrLibColumn() As DataColumn
			Get
				Return Me.dcR_ContrLib
			End Get
		End Property
		
		Public ReadOnly Property R_CompAmmColumn() As DataColumn
			Get
				Return Me.dcR_CompAmm
			End Get
		End Property
		
		''' <summary>
		''' R_CompAmmCorrColumn returns its own field. It is not derived from R_CompAmmColumn, since
		''' neither getter reads any other field.
		''' </summary>
		Public ReadOnly Property R_CompAmmCorrColumn() As DataColumn
			Get
				Return Me.dcR_CompAmmCorr
			End Get
		End Property
		
		Public ReadOnly Property R_ImpNoPagColumn() As DataColumn
			Get
				Return Me.dcR_ImpNoPag
			End Get
		End Property
		
		Public ReadOnly Property R_ImpCompFutColumn() As DataColumn
			Get
				Return Me.dcR_ImpCompFut
			End Get
		End Property
		
		Public ReadOnly Property R_QuiescenzaColumn() As DataColumn
			Get
				Return Me.dcR_Quiescenza
			End Get
		End Property
		
		Public ReadOnly Property R_CompNegColumn() As DataColumn
			Get
				Return Me.dcR_CompNeg
			End Get
		End Property
		
		Public ReadOnly Property R_RicGenColumn() As DataColumn
			Get
				Return Me.dcR_RicGen
			End Get
		End Property
		
		Public ReadOnly Property R_AmmAntColumn() As DataColumn
			Get
				Return Me.dcR_AmmAnt
			End Get
		End Property
		
		Public ReadOnly Property R_UtPerColumn() As DataColumn
			Get
				Return Me.dcR_UtPer
			End Get
		End Property
		
		Public ReadOnly Property R_PerdFisColumn() As DataColumn
			Get
				Return Me.dcR_PerdFis
			End Get
		End Property
		
		Public ReadOnly Property R_RiepFinColumn() As DataColumn
			Get
				Return Me.dcR_RiepFin
			End Get
		End Property
		
		Public ReadOnly Property R_SocNoOpColumn() As DataColumn
			Get
				Return Me.dcR_SocNoOp
			End Get
		End Property
		
		Public ReadOnly Property R_RivCivColumn() As DataColumn
			Get
				Return Me.dcR_RivCiv
			End Get
		End Property
		
		Public ReadOnly Property R_FGColumn() As DataColumn
			Get
				Return Me.dcR_FG
			End Get
		End Property
		
		Public ReadOnly Property R_IrapUniColumn() As DataColumn
			Get
				Return Me.dcR_IrapUni
			End Get
		End Property
		
		Public ReadOnly Property R_ACEColumn() As DataColumn
			Get
				Return Me.dcR_ACE
			End Get
		End Property
		
		''' <summary>
		''' R_AltroRSColumn is the 24th and last R_ accessor. The next getter opens the C_ block, so
		''' a positional loop over R_ must stop here.
		''' </summary>
		Public ReadOnly Property R_AltroRSColumn() As DataColumn
			Get
				Return Me.dcR_AltroRS
			End Get
		End Property
		
		''' <summary>
		''' The C_ family matches the R_ family suffix for suffix and in the same order. The later
		''' C_Old family uses a different order and a different suffix set, so pair C_ with C_Old by
		''' suffix name, not by position. For example, C_LeaseBackColumn is 2nd among the C_
		''' accessors, but C_OldLeaseBackColumn is 15th among the C_Old ones.
		''' </summary>
		Public ReadOnly Property C_PlusPatrColumn() As DataColumn
			Get
				Return Me.dcC_PlusPatr
			End Get
		End Property
		
		Public ReadOnly Property C_LeaseBackColumn() As DataColumn
			Get
				Return Me.dcC_LeaseBack
			End Get
		End Property
		
		Public ReadOnly Property C_SoprAttColumn() As DataColumn
			Get
				Return Me.dcC_SoprAtt
			End Get
		End Property
		
		Public ReadOnly Property C_SpeEsColumn() As DataColumn
			Get
				Return Me.dcC_SpeEs
			End Get
		End Property
		
		Public ReadOnly Property C_SpeStuColumn() As DataColumn
			Get
				Return Me.dcC_SpeStu
			End Get
		End Property
		
		Public ReadOnly Property C_ManutColumn() As DataColumn
			Get
				Return Me.dcC_Manut
			End Get
		End Property
		
		Public ReadOnly Property C_ContrLibColumn() As DataColumn
			Get
				Return Me.dcC_ContrLib
			End Get
		End Property
		
		Public ReadOnly Property C_CompAmmColumn() As DataColumn
			Get
				Return Me.dcC_CompAmm
			End Get
		End Property
		
		Public ReadOnly Property C_CompAmmCorrColumn() As DataColumn
			Get
				Return Me.dcC_CompAmmCorr
			End Get
		End Property
		
		Public ReadOnly Property C_ImpNoPagColumn() As DataColumn
			Get
				Return Me.dcC_ImpNoPag
			End Get
		End Property
		
		Public ReadOnly Property C_ImpCompFutColumn() As DataColumn
			Get
				Return Me.dcC_ImpCompFut
			End Get
		End Property
		
		Public ReadOnly Property C_QuiescenzaColumn() As DataColumn
			Get
				Return Me.dcC_Quiescenza
			End Get
		End Property
		
		Public ReadOnly Property C_CompNegColumn() As DataColumn
			Get
				Return Me.dcC_CompNeg
			End Get
		End Property
		
		Public ReadOnly Property C_RicGenColumn() As DataColumn
			Get
				Return Me.dcC_RicGen
			End Get
		End Property
		
		Public ReadOnly Property C_AmmAntColumn() As DataColumn
			Get
				Return Me.dcC_AmmAnt
			End Get
		End Property
		
		Public ReadOnly Property C_UtPerColumn() As DataColumn
			Get
				Return Me.dcC_UtPer
			End Get
		End Property
		
		Public ReadOnly Property C_PerdFisColumn() As DataColumn
			Get
				Return Me.dcC_PerdFis
			End Get
		End Property
		
		Public ReadOnly Property C_RiepFinColumn() As DataColumn
			Get
				Return Me.dcC_RiepFin
			End Get
		End Property
		
		Public ReadOnly Property C_SocNoOpColumn() As DataColumn
			Get
				Return Me.dcC_SocNoOp
			End Get
		End Property
		
		Public ReadOnly Property C_RivCivColumn() As DataColumn
			Get
				Return Me.dcC_RivCiv
			End Get
		End Property
		
		Public ReadOnly Property C_FGColumn() As DataColumn
			Get
				Return Me.dcC_FG
			End Get
		End Property
		
		Public ReadOnly Property C_IrapUniColumn() As DataColumn
			Get
				Return Me.dcC_IrapUni
			End Get
		End Property
		
		Public ReadOnly Property C_ACEColumn() As DataColumn
			Get
				Return Me.dcC_ACE
			End Get
		End Property
		
		''' <summary>
		''' C_AltroRSColumn ends the C_ block. The Terreni and Fabbricati suffixes join the R_, C_
		''' and C_Old families only further down, as separate accessors placed after the Filler13
		''' slot.
		''' </summary>
		Public ReadOnly Property C_AltroRSColumn() As DataColumn
			Get
				Return Me.dcC_AltroRS
			End Get
		End Property
		
		''' <summary>
		''' DataColumn.Ordinal on the returned object gives the column's real position in
		''' table.Columns. That position is what positional access such as row.ItemArray needs, and
		''' the order of these properties in the source says nothing about it.
		''' </summary>
		Public ReadOnly Property TipoStampaColumn() As DataColumn
			Get
				Return Me.dcTipoStampa
			End Get
		End Property
		
		Public ReadOnly Property DisplayStColumn() As DataColumn
			Get
				Return Me.dcDisplaySt
			End Get
		End Property
		
		''' <summary>
		''' MessaggiColumn and EseguiMesColumn are standalone accessors. Like the rest, each returns
		''' whatever its field holds at the moment of the call.
		''' </summary>
		Public ReadOnly Property MessaggiColumn() As DataColumn
			Get
				Return Me.dcMessaggi
			End Get
		End Property
		
		Public ReadOnly Property EseguiMesColumn() As DataColumn
			Get
				Return Me.dcEseguiMes
			End Get
		End Property
		
		''' <summary>
		''' CodTabRacc_IresColumn and CodTabRacc_IrapColumn share a stem. table.Select and
		''' DataView.RowFilter take strings, so build those filters from
		''' table.CodTabRacc_IresColumn.ColumnName to keep the text tied to this column object.
		''' </summary>
		Public ReadOnly Property CodTabRacc_IresColumn() As DataColumn
			Get
				Return Me.dcCodTabRacc_Ires
			End Get
		End Property
		
		Public ReadOnly Property CodTabRacc_IrapColumn() As DataColumn
			Get
				Return Me.dcCodTabRacc_Irap
			End Get
		End Property
		
		''' <summary>
		''' Check an empty cell with row.IsNull(table.BlackOutColumn) before converting it.
		''' row(table.BlackOutColumn) returns DBNull.Value for an empty cell, and a direct cast of
		''' DBNull to a value type throws InvalidCastException.
		''' </summary>
		Public ReadOnly Property BlackOutColumn() As DataColumn
			Get
				Return Me.dcBlackOut
			End Get
		End Property
		
		''' <summary>
		''' The ChkLst_ triples start here. Each stem comes as Yes, No and UnNec accessors in that
		''' order: ExpSc1N, OpzFro, SocNoOp, IntPass, ImpCorr, Perdite, SimIrap, DebCreV, VerQuaV,
		''' Conv, Anag, TraVer, TraCont, TraPaghe, TraUni and, much later, GetImmo, 16 stems in all.
		''' The three getters of a triple are unrelated, so any rule tying their values together is
		''' not kept by these properties.
		''' </summary>
		Public ReadOnly Property ChkLst_ExpSc1NYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_ExpSc1NYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_ExpSc1NNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_ExpSc1NNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_ExpSc1NUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_ExpSc1NUnNec
			End Get
		End Property
		
		''' <summary>
		''' Var_DataExpSc1N and Var_OraExpSc1N follow the ExpSc1N triple directly. The same
		''' placement repeats for TraVer with the F24 pair, TraCont with the Contab pair, TraPaghe
		''' with the Paghe pair, and TraUni with the Unico pair and then the Irap pair. OpzFro,
		''' SocNoOp, IntPass, ImpCorr, Perdite, SimIrap, DebCreV and VerQuaV have no pair after
		''' them.
		''' </summary>
		Public ReadOnly Property Var_DataExpSc1NColumn() As DataColumn
			Get
				Return Me.dcVar_DataExpSc1N
			End Get
		End Property
		
		Public ReadOnly Property Var_OraExpSc1NColumn() As DataColumn
			Get
				Return Me.dcVar_OraExpSc1N
			End Get
		End Property
		
		''' <summary>
		''' The OpzFro triple is followed straight away by the next triple, SocNoOp, with no
		''' Var_Data/Var_Ora pair in between. A loop that expects five accessors per stem would
		''' drift here.
		''' </summary>
		Public ReadOnly Property ChkLst_OpzFroYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_OpzFroYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_OpzFroNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_OpzFroNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_OpzFroUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_OpzFroUnNec
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_SocNoOpYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_SocNoOpYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_SocNoOpNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_SocNoOpNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_SocNoOpUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_SocNoOpUnNec
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_IntPassYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_IntPassYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_IntPassNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_IntPassNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_IntPassUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_IntPassUnNec
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_ImpCorrYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_ImpCorrYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_ImpCorrNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_ImpCorrNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_ImpCorrUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_ImpCorrUnNec
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_PerditeYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_PerditeYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_PerditeNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_PerditeNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_PerditeUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_PerditeUnNec
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_SimIrapYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_SimIrapYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_SimIrapNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_SimIrapNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_SimIrapUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_SimIrapUnNec
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_DebCreVYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_DebCreVYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_DebCreVNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_DebCreVNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_DebCreVUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_DebCreVUnNec
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_VerQuaVYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_VerQuaVYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_VerQuaVNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_VerQuaVNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_VerQuaVUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_VerQuaVUnNec
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_ConvYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_ConvYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_ConvNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_ConvNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_ConvUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_ConvUnNec
			End Get
		End Property
		
		''' <summary>
		''' DatVarConv and OraVarConv follow the DatVar/OraVar spelling, not the Var_Data/Var_Ora
		''' spelling used by the other pairs after a triple. Code that builds property names from
		''' stems must handle both spellings.
		''' </summary>
		Public ReadOnly Property DatVarConvColumn() As DataColumn
			Get
				Return Me.dcDatVarConv
			End Get
		End Property
		
		Public ReadOnly Property OraVarConvColumn() As DataColumn
			Get
				Return Me.dcOraVarConv
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_AnagYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_AnagYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_AnagNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_AnagNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_AnagUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_AnagUnNec
			End Get
		End Property
		
		''' <summary>
		''' DatVarOmn and OraVarOmn come right after the Anag triple. Omn matches no ChkLst stem, so
		''' linking this pair to its triple has to go by position, not by suffix.
		''' </summary>
		Public ReadOnly Property DatVarOmnColumn() As DataColumn
			Get
				Return Me.dcDatVarOmn
			End Get
		End Property
		
		Public ReadOnly Property OraVarOmnColumn() As DataColumn
			Get
				Return Me.dcOraVarOmn
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraVerYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraVerYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraVerNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraVerNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraVerUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraVerUnNec
			End Get
		End Property
		
		''' <summary>
		''' Var_DataF24 and Var_OraF24 sit after the TraVer triple. Again the suffix differs from
		''' the stem before it, so a stem-to-pair map here must be written out by hand.
		''' </summary>
		Public ReadOnly Property Var_DataF24Column() As DataColumn
			Get
				Return Me.dcVar_DataF24
			End Get
		End Property
		
		Public ReadOnly Property Var_OraF24Column() As DataColumn
			Get
				Return Me.dcVar_OraF24
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraContYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraContYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraContNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraContNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraContUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraContUnNec
			End Get
		End Property
		
		Public ReadOnly Property Var_DataContabColumn() As DataColumn
			Get
				Return Me.dcVar_DataContab
			End Get
		End Property
		
		Public ReadOnly Property Var_OraContabColumn() As DataColumn
			Get
				Return Me.dcVar_OraContab
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraPagheYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraPagheYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraPagheNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraPagheNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraPagheUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraPagheUnNec
			End Get
		End Property
		
		Public ReadOnly Property Var_DataPagheColumn() As DataColumn
			Get
				Return Me.dcVar_DataPaghe
			End Get
		End Property
		
		Public ReadOnly Property Var_OraPagheColumn() As DataColumn
			Get
				Return Me.dcVar_OraPaghe
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraUniYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraUniYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraUniNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraUniNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_TraUniUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_TraUniUnNec
			End Get
		End Property
		
		Public ReadOnly Property Var_DataUnicoColumn() As DataColumn
			Get
				Return Me.dcVar_DataUnico
			End Get
		End Property
		
		Public ReadOnly Property Var_OraUnicoColumn() As DataColumn
			Get
				Return Me.dcVar_OraUnico
			End Get
		End Property
		
		''' <summary>
		''' Var_DataIrap and Var_OraIrap follow the Unico pair, so the TraUni triple is the only one
		''' followed by two Var_Data/Var_Ora pairs. No ChkLst triple comes between those two pairs.
		''' </summary>
		Public ReadOnly Property Var_DataIrapColumn() As DataColumn
			Get
				Return Me.dcVar_DataIrap
			End Get
		End Property
		
		Public ReadOnly Property Var_OraIrapColumn() As DataColumn
			Get
				Return Me.dcVar_OraIrap
			End Get
		End Property
		
		''' <summary>
		''' ChkLst_Altro01 to ChkLst_Altro10 form ten groups of four accessors, Cod, Dex, Yes and
		''' No, with no UnNec, so code written for the triples cannot be reused as it is. The
		''' numbers are zero-padded. CallByName(table, "ChkLst_Altro" &amp; n.ToString("00") &amp;
		''' "CodColumn", CallType.Get) reaches ChkLst_Altro07CodColumn for n = 7 and
		''' ChkLst_Altro10CodColumn for n = 10. Without the "00" format, n = 7 would ask for
		''' ChkLst_Altro7CodColumn, which does not exist.
		''' </summary>
		Public ReadOnly Property ChkLst_Altro01CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro01Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro01DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro01Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro01YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro01Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro01NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro01No
			End Get
		End Property
		
		''' <summary>
		''' The Altro02 group repeats the Cod, Dex, Yes, No order of Altro01. Each of the ten groups
		''' keeps that order, so the member offset inside a group is 0 to 3 in every case.
		''' </summary>
		Public ReadOnly Property ChkLst_Altro02CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro02Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro02DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro02Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro02YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro02Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro02NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro02No
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro03CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro03Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro03DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro03Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro03YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro03Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro03NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro03No
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro04CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro04Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro04DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro04Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro04YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro04Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro04NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro04No
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro05CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro05Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro05DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro05Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro05YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro05Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro05NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro05No
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro06CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro06Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro06DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro06Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro06YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro06Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro06NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro06No
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro07CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro07Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro07DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro07Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro07YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro07Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro07NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro07No
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro08CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro08Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro08DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro08Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro08YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro08Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro08NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro08No
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro09CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro09Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro09DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro09Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro09YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro09Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro09NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro09No
			End Get
		End Property
		
		''' <summary>
		''' Altro10 is the last numbered group, so a loop over the groups runs n from 1 to 10
		''' inclusive.
		''' </summary>
		Public ReadOnly Property ChkLst_Altro10CodColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro10Cod
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro10DexColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro10Dex
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro10YesColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro10Yes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_Altro10NoColumn() As DataColumn
			Get
				Return Me.dcChkLst_Altro10No
			End Get
		End Property
		
		''' <summary>
		''' TrasfDaF24AvvenutoColumn and NoTrasfDaF24Column return two separate columns. Nothing
		''' here relates their values, so code that sets one decides for itself what the other
		''' should hold.
		''' </summary>
		Public ReadOnly Property TrasfDaF24AvvenutoColumn() As DataColumn
			Get
				Return Me.dcTrasfDaF24Avvenuto
			End Get
		End Property
		
		Public ReadOnly Property NoTrasfDaF24Column() As DataColumn
			Get
				Return Me.dcNoTrasfDaF24
			End Get
		End Property
		
		''' <summary>
		''' Twelve TRAS_ accessors follow: CONV, 740, 750, 760, F24, BIL, IVA, IMP, STS, CTB, ANA
		''' and IMM. A digit is allowed after the underscore in a VB identifier, so TRAS_740Column
		''' is an ordinary property name and can be called directly.
		''' </summary>
		Public ReadOnly Property TRAS_CONVColumn() As DataColumn
			Get
				Return Me.dcTRAS_CONV
			End Get
		End Property
		
		Public ReadOnly Property TRAS_740Column() As DataColumn
			Get
				Return Me.dcTRAS_740
			End Get
		End Property
		
		Public ReadOnly Property TRAS_750Column() As DataColumn
			Get
				Return Me.dcTRAS_750
			End Get
		End Property
		
		Public ReadOnly Property TRAS_760Column() As DataColumn
			Get
				Return Me.dcTRAS_760
			End Get
		End Property
		
		Public ReadOnly Property TRAS_F24Column() As DataColumn
			Get
				Return Me.dcTRAS_F24
			End Get
		End Property
		
		Public ReadOnly Property TRAS_BILColumn() As DataColumn
			Get
				Return Me.dcTRAS_BIL
			End Get
		End Property
		
		Public ReadOnly Property TRAS_IVAColumn() As DataColumn
			Get
				Return Me.dcTRAS_IVA
			End Get
		End Property
		
		Public ReadOnly Property TRAS_IMPColumn() As DataColumn
			Get
				Return Me.dcTRAS_IMP
			End Get
		End Property
		
		Public ReadOnly Property TRAS_STSColumn() As DataColumn
			Get
				Return Me.dcTRAS_STS
			End Get
		End Property
		
		Public ReadOnly Property TRAS_CTBColumn() As DataColumn
			Get
				Return Me.dcTRAS_CTB
			End Get
		End Property
		
		Public ReadOnly Property TRAS_ANAColumn() As DataColumn
			Get
				Return Me.dcTRAS_ANA
			End Get
		End Property
		
		Public ReadOnly Property TRAS_IMMColumn() As DataColumn
			Get
				Return Me.dcTRAS_IMM
			End Get
		End Property
		
		''' <summary>
		''' PeriodoUtDalColumn and PeriodoUtAlColumn form a pair. A comparison between the two cells
		''' in a DataColumn.Expression or RowFilter needs their ColumnName strings, because
		''' expression text cannot hold the DataColumn objects themselves.
		''' </summary>
		Public ReadOnly Property PeriodoUtDalColumn() As DataColumn
			Get
				Return Me.dcPeriodoUtDal
			End Get
		End Property
		
		Public ReadOnly Property PeriodoUtAlColumn() As DataColumn
			Get
				Return Me.dcPeriodoUtAl
			End Get
		End Property
		
		''' <summary>
		''' SoloUnicoColumn is a standalone accessor between the PeriodoUt pair and the C_Old block.
		''' It takes part in no prefix family.
		''' </summary>
		Public ReadOnly Property SoloUnicoColumn() As DataColumn
			Get
				Return Me.dcSoloUnico
			End Get
		End Property
		
		''' <summary>
		''' The C_Old family starts with Impostazioni and Anagrafica, which have no R_ or C_
		''' counterpart. From C_OldPlusPatr on, the suffixes match the C_ family, except that ACE
		''' has no C_Old entry and IntPass has one. That makes 26 accessors here, plus C_OldTerreni
		''' and C_OldFabbricati further down.
		''' </summary>
		Public ReadOnly Property C_OldImpostazioniColumn() As DataColumn
			Get
				Return Me.dcC_OldImpostazioni
			End Get
		End Property
		
		Public ReadOnly Property C_OldAnagraficaColumn() As DataColumn
			Get
				Return Me.dcC_OldAnagrafica
			End Get
		End Property
		
		Public ReadOnly Property C_OldPlusPatrColumn() As DataColumn
			Get
				Return Me.dcC_OldPlusPatr
			End Get
		End Property
		
		Public ReadOnly Property C_OldSoprAttColumn() As DataColumn
			Get
				Return Me.dcC_OldSoprAtt
			End Get
		End Property
		
		Public ReadOnly Property C_OldSpeEsColumn() As DataColumn
			Get
				Return Me.dcC_OldSpeEs
			End Get
		End Property
		
		Public ReadOnly Property C_OldSpeStuColumn() As DataColumn
			Get
				Return Me.dcC_OldSpeStu
			End Get
		End Property
		
		Public ReadOnly Property C_OldManutColumn() As DataColumn
			Get
				Return Me.dcC_OldManut
			End Get
		End Property
		
		Public ReadOnly Property C_OldContrLibColumn() As DataColumn
			Get
				Return Me.dcC_OldContrLib
			End Get
		End Property
		
		Public ReadOnly Property C_OldCompAmmColumn() As DataColumn
			Get
				Return Me.dcC_OldCompAmm
			End Get
		End Property
		
		Public ReadOnly Property C_OldCompAmmCorrColumn() As DataColumn
			Get
				Return Me.dcC_OldCompAmmCorr
			End Get
		End Property
		
		Public ReadOnly Property C_OldImpNoPagColumn() As DataColumn
			Get
				Return Me.dcC_OldImpNoPag
			End Get
		End Property
		
		Public ReadOnly Property C_OldImpCompFutColumn() As DataColumn
			Get
				Return Me.dcC_OldImpCompFut
			End Get
		End Property
		
		Public ReadOnly Property C_OldQuiescenzaColumn() As DataColumn
			Get
				Return Me.dcC_OldQuiescenza
			End Get
		End Property
		
		Public ReadOnly Property C_OldCompNegColumn() As DataColumn
			Get
				Return Me.dcC_OldCompNeg
			End Get
		End Property
		
		''' <summary>
		''' C_OldLeaseBack comes after C_OldCompNeg, while C_LeaseBack is second in the C_ block.
		''' The C_Old accessors keep their own order throughout: C_OldUtPer comes before
		''' C_OldAmmAnt, whereas C_AmmAnt comes before C_UtPer.
		''' </summary>
		Public ReadOnly Property C_OldLeaseBackColumn() As DataColumn
			Get
				Return Me.dcC_OldLeaseBack
			End Get
		End Property
		
		Public ReadOnly Property C_OldRicGenColumn() As DataColumn
			Get
				Return Me.dcC_OldRicGen
			End Get
		End Property
		
		Public ReadOnly Property C_OldUtPerColumn() As DataColumn
			Get
				Return Me.dcC_OldUtPer
			End Get
		End Property
		
		Public ReadOnly Property C_OldAmmAntColumn() As DataColumn
			Get
				Return Me.dcC_OldAmmAnt
			End Get
		End Property
		
		Public ReadOnly Property C_OldPerdFisColumn() As DataColumn
			Get
				Return Me.dcC_OldPerdFis
			End Get
		End Property
		
		Public ReadOnly Property C_OldRivCivColumn() As DataColumn
			Get
				Return Me.dcC_OldRivCiv
			End Get
		End Property
		
		Public ReadOnly Property C_OldSocNoOpColumn() As DataColumn
			Get
				Return Me.dcC_OldSocNoOp
			End Get
		End Property
		
		''' <summary>
		''' IntPass appears as a ChkLst_ triple and as this C_Old accessor, but among neither the R_
		''' nor the C_ accessors. A suffix map spanning the three families gets no R_ or C_ entry
		''' for it.
		''' </summary>
		Public ReadOnly Property C_OldIntPassColumn() As DataColumn
			Get
				Return Me.dcC_OldIntPass
			End Get
		End Property
		
		Public ReadOnly Property C_OldFGColumn() As DataColumn
			Get
				Return Me.dcC_OldFG
			End Get
		End Property
		
		''' <summary>
		''' C_OldAltroRS comes before C_OldIrapUni and C_OldRiepFin here. In the C_ block, RiepFin
		''' comes well before IrapUni and AltroRS is last, which is one more reason to match by
		''' name.
		''' </summary>
		Public ReadOnly Property C_OldAltroRSColumn() As DataColumn
			Get
				Return Me.dcC_OldAltroRS
			End Get
		End Property
		
		Public ReadOnly Property C_OldIrapUniColumn() As DataColumn
			Get
				Return Me.dcC_OldIrapUni
			End Get
		End Property
		
		Public ReadOnly Property C_OldRiepFinColumn() As DataColumn
			Get
				Return Me.dcC_OldRiepFin
			End Get
		End Property
		
		''' <summary>
		''' Filler01 to Filler12 run in sequence. RiepStp and UnicoStp then break the run before
		''' Filler13, and Filler14 to Filler17 come after the GetImmo triple. Because the numbering
		''' is zero-padded, CallByName with "Filler" &amp; n.ToString("00") &amp; "Column" reaches
		''' all 17 for n = 1 to 17, wherever each sits in the source.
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
		
		Public ReadOnly Property Filler03Column() As DataColumn
			Get
				Return Me.dcFiller03
			End Get
		End Property
		
		Public ReadOnly Property Filler04Column() As DataColumn
			Get
				Return Me.dcFiller04
			End Get
		End Property
		
		Public ReadOnly Property Filler05Column() As DataColumn
			Get
				Return Me.dcFiller05
			End Get
		End Property
		
		Public ReadOnly Property Filler06Column() As DataColumn
			Get
				Return Me.dcFiller06
			End Get
		End Property
		
		Public ReadOnly Property Filler07Column() As DataColumn
			Get
				Return Me.dcFiller07
			End Get
		End Property
		
		Public ReadOnly Property Filler08Column() As DataColumn
			Get
				Return Me.dcFiller08
			End Get
		End Property
		
		Public ReadOnly Property Filler09Column() As DataColumn
			Get
				Return Me.dcFiller09
			End Get
		End Property
		
		Public ReadOnly Property Filler10Column() As DataColumn
			Get
				Return Me.dcFiller10
			End Get
		End Property
		
		Public ReadOnly Property Filler11Column() As DataColumn
			Get
				Return Me.dcFiller11
			End Get
		End Property
		
		Public ReadOnly Property Filler12Column() As DataColumn
			Get
				Return Me.dcFiller12
			End Get
		End Property
		
		''' <summary>
		''' RiepStpColumn and UnicoStpColumn sit between Filler12 and Filler13. Their place in the
		''' source has no effect on their Ordinal in the table.
		''' </summary>
		Public ReadOnly Property RiepStpColumn() As DataColumn
			Get
				Return Me.dcRiepStp
			End Get
		End Property
		
		Public ReadOnly Property UnicoStpColumn() As DataColumn
			Get
				Return Me.dcUnicoStp
			End Get
		End Property
		
		Public ReadOnly Property Filler13Column() As DataColumn
			Get
				Return Me.dcFiller13
			End Get
		End Property
		
		''' <summary>
		''' The Terreni and Fabbricati suffixes appear in all three families, R_, C_ and C_Old, each
		''' as a separate accessor and in that order. A suffix-keyed map built from the earlier R_,
		''' C_ and C_Old blocks needs these six added to be complete.
		''' </summary>
		Public ReadOnly Property R_TerreniColumn() As DataColumn
			Get
				Return Me.dcR_Terreni
			End Get
		End Property
		
		Public ReadOnly Property R_FabbricatiColumn() As DataColumn
			Get
				Return Me.dcR_Fabbricati
			End Get
		End Property
		
		Public ReadOnly Property C_TerreniColumn() As DataColumn
			Get
				Return Me.dcC_Terreni
			End Get
		End Property
		
		Public ReadOnly Property C_FabbricatiColumn() As DataColumn
			Get
				Return Me.dcC_Fabbricati
			End Get
		End Property
		
		Public ReadOnly Property C_OldTerreniColumn() As DataColumn
			Get
				Return Me.dcC_OldTerreni
			End Get
		End Property
		
		Public ReadOnly Property C_OldFabbricatiColumn() As DataColumn
			Get
				Return Me.dcC_OldFabbricati
			End Get
		End Property
		
		''' <summary>
		''' GetImmo is the last Yes/No/UnNec triple, and it stands apart from the others. It is
		''' followed by Filler14 rather than by a Var_Data/Var_Ora pair, so code that walks the
		''' triples in source order must include it separately.
		''' </summary>
		Public ReadOnly Property ChkLst_GetImmoYesColumn() As DataColumn
			Get
				Return Me.dcChkLst_GetImmoYes
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_GetImmoNoColumn() As DataColumn
			Get
				Return Me.dcChkLst_GetImmoNo
			End Get
		End Property
		
		Public ReadOnly Property ChkLst_GetImmoUnNecColumn() As DataColumn
			Get
				Return Me.dcChkLst_GetImmoUnNec
			End Get
		End Property
		
		Public ReadOnly Property Filler14Column() As DataColumn
			Get
				Return Me.dcFiller14
			End Get
		End Property
		
		Public ReadOnly Property Filler15Column() As DataColumn
			Get
				Return Me.dcFiller15
			End Get
		End Property
		
		Public ReadOnly Property Filler16Column() As DataColumn
			Get
				Return Me.dcFiller16
			End Get
		End Property
		
		Public ReadOnly Property Filler17Column() As DataColumn
			Get
				Return Me.dcFiller17
			End Get
		End Property
		
		''' <summary>
		''' Eight R_Qua accessors follow, with two-letter suffixes TR, RK, RU, CE, RH, RL, RT and
		''' RJ. The C_Qua accessors after them cover TR, RK, RU and CE in the same order as the
		''' first four here, so pairing by index works for indices 0 to 3.
		''' </summary>
		Public ReadOnly Property R_QuaTRColumn() As DataColumn
			Get
				Return Me.dcR_QuaTR
			End Get
		End Property
		
		Public ReadOnly Property R_QuaRKColumn() As DataColumn
			Get
				Return Me.dcR_QuaRK
			End Get
		End Property
		
		Public ReadOnly Property R_QuaRUColumn() As DataColumn
			Get
				Return Me.dcR_QuaRU
			End Get
		End Property
		
		Public ReadOnly Property R_QuaCEColumn() As DataColumn
			Get
				Return Me.dcR_QuaCE
			End Get
		End Property
		
		Public ReadOnly Property R_QuaRHColumn() As DataColumn
			Get
				Return Me.dcR_QuaRH
			End Get
		End Property
		
		Public ReadOnly Property R_QuaRLColumn() As DataColumn
			Get
				Return Me.dcR_QuaRL
			End Get
		End Property
		
		Public ReadOnly Property R_QuaRTColumn() As DataColumn
			Get
				Return Me.dcR_QuaRT
			End Get
		End Property
		
		Public ReadOnly Property R_QuaRJColumn() As DataColumn
			Get
				Return Me.dcR_QuaRJ
			End Get
		End Property
		
		''' <summary>
		''' C_QuaTRColumn pairs with R_QuaTRColumn by suffix, and likewise RK, RU and CE. For RH,
		''' RL, RT and RJ there is no C_Qua accessor to pair with.
		''' </summary>
		Public ReadOnly Property C_QuaTRColumn() As DataColumn
			Get
				Return Me.dcC_QuaTR
			End Get
		End Property
		
		Public ReadOnly Property C_QuaRKColumn() As DataColumn
			Get
				Return Me.dcC_QuaRK
			End Get
		End Property
		
		Public ReadOnly Property C_QuaRUColumn() As DataColumn
			Get
				Return Me.dcC_QuaRU
			End Get
		End Property
		
		''' <summary>
		''' C_QuaCEColumn is the last accessor. Like every property here it is read-only and just
		''' returns its field, so adding a column means adding both its dc field and a matching
		''' getter of this shape.
		''' </summary>
		Public ReadOnly Property C_QuaCEColumn() As DataColumn
			Get
				Return Me.dcC_QuaCE
			End Get
		End Property
		
	End Class
	
End Class

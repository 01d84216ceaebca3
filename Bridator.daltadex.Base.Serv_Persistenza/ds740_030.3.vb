' Defines a strongly typed ADO.NET table and row pair over the framework's DataTableBase and
' DataRowBase, with rows identified by a three-part key. The table exposes each column through a
' read-only property, lets callers count, index, enumerate, create, add and remove rows, and look
' up a row by ChiavePadre, ChiaveCustom and Sys_NumArc. Each row stores a reference to its owning
' table when it is built. Its properties fetch columns through that reference and route every read
' through the base helpers GetFieldString, GetFieldShort, GetFieldlong or GetFieldDec, and every
' write through SetField. Rows are created with New_740_030Row and become part of the table only
' after Add_740_030Row.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_030
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _740_030DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Each ...Column property returns the DataColumn object held in a field of this table. The
		''' row class reads and writes through these properties, so the cell it looks up and the
		''' column name it passes to the base helpers always come from the same column object.
		''' </summary>
		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				return (dcFLAG)
			End Get
		End Property
		
		''' <summary>
		''' The DatVar and OraVar row properties read these columns as strings through
		''' GetFieldString, so any formatting of their contents is left to that helper.
		''' </summary>
		Public ReadOnly Property DatVarColumn() As DataColumn
			Get
				return (dcDatVar)
			End Get
		End Property
		
		Public ReadOnly Property OraVarColumn() As DataColumn
			Get
				return (dcOraVar)
			End Get
		End Property
		
		''' <summary>
		''' FlagEdit follows the same string pattern as FLAG; the row class handles it with
		''' GetFieldString and SetField.
		''' </summary>
		Public ReadOnly Property FlagEditColumn() As DataColumn
			Get
				return (dcFlagEdit)
			End Get
		End Property
		
		''' <summary>
		''' ChiavePadre is the first value FindByKey passes to Rows.Find, so this column must be the
		''' first column of the table's primary key for lookups to match.
		''' </summary>
		Public ReadOnly Property ChiavePadreColumn() As DataColumn
			Get
				return (dcChiavePadre)
			End Get
		End Property
		
		''' <summary>
		''' ChiaveCustom is the second value in the FindByKey lookup, so it must sit second in the
		''' primary key.
		''' </summary>
		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				return (dcChiaveCustom)
			End Get
		End Property
		
		''' <summary>
		''' The Calcolo row property reads this column through GetFieldShort and exposes it as
		''' Short, so stored values must fit the Short range.
		''' </summary>
		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				return (dcCalcolo)
			End Get
		End Property
		
		Public ReadOnly Property ForzaQuadroColumn() As DataColumn
			Get
				return (dcForzaQuadro)
			End Get
		End Property
		
		''' <summary>
		''' N36 and N37 back Long row properties, each paired with a read-only overload that
		''' forwards a caller-supplied bolNegative flag to GetFieldlong.
		''' </summary>
		Public ReadOnly Property N36Column() As DataColumn
			Get
				return (dcN36)
			End Get
		End Property
		
		Public ReadOnly Property N37Column() As DataColumn
			Get
				return (dcN37)
			End Get
		End Property
		
		''' <summary>
		''' IAcc backs a Decimal row property read through GetFieldDec, also paired with a
		''' bolNegative overload.
		''' </summary>
		Public ReadOnly Property IAccColumn() As DataColumn
			Get
				return (dcIAcc)
			End Get
		End Property
		
		Public ReadOnly Property IIAccColumn() As DataColumn
			Get
				return (dcIIAcc)
			End Get
		End Property
		
		Public ReadOnly Property IAccF24Column() As DataColumn
			Get
				return (dcIAccF24)
			End Get
		End Property
		
		Public ReadOnly Property IIAccF24Column() As DataColumn
			Get
				return (dcIIAccF24)
			End Get
		End Property
		
		Public ReadOnly Property N38_CUColumn() As DataColumn
			Get
				return (dcN38_CU)
			End Get
		End Property
		
		Public ReadOnly Property V4CodRegColumn() As DataColumn
			Get
				return (dcV4CodReg)
			End Get
		End Property
		
		Public ReadOnly Property V4EccColumn() As DataColumn
			Get
				return (dcV4Ecc)
			End Get
		End Property
		
		Public ReadOnly Property V5Column() As DataColumn
			Get
				return (dcV5)
			End Get
		End Property
		
		Public ReadOnly Property V11DovutoDaPFColumn() As DataColumn
			Get
				return (dcV11DovutoDaPF)
			End Get
		End Property
		
		Public ReadOnly Property V11VersatodaF24Column() As DataColumn
			Get
				return (dcV11VersatodaF24)
			End Get
		End Property
		
		Public ReadOnly Property V11_CUColumn() As DataColumn
			Get
				return (dcV11_CU)
			End Get
		End Property
		
		Public ReadOnly Property V12CodComColumn() As DataColumn
			Get
				return (dcV12CodCom)
			End Get
		End Property
		
		Public ReadOnly Property V12EccColumn() As DataColumn
			Get
				return (dcV12Ecc)
			End Get
		End Property
		
		Public ReadOnly Property V13Column() As DataColumn
			Get
				return (dcV13)
			End Get
		End Property
		
		Public ReadOnly Property LC1_c4Column() As DataColumn
			Get
				return (dcLC1_c4)
			End Get
		End Property
		
		Public ReadOnly Property LC1_c5Column() As DataColumn
			Get
				return (dcLC1_c5)
			End Get
		End Property
		
		Public ReadOnly Property LC1_IAccColumn() As DataColumn
			Get
				return (dcLC1_IAcc)
			End Get
		End Property
		
		Public ReadOnly Property LC1_IAccF24Column() As DataColumn
			Get
				return (dcLC1_IAccF24)
			End Get
		End Property
		
		Public ReadOnly Property LC1_IIAccColumn() As DataColumn
			Get
				return (dcLC1_IIAcc)
			End Get
		End Property
		
		Public ReadOnly Property LC1_IIAccF24Column() As DataColumn
			Get
				return (dcLC1_IIAccF24)
			End Get
		End Property
		
		Public ReadOnly Property LC1_CUColumn() As DataColumn
			Get
				return (dcLC1_CU)
			End Get
		End Property
		
		Public ReadOnly Property LM43Column() As DataColumn
			Get
				return (dcLM43)
			End Get
		End Property
		
		Public ReadOnly Property LM44Column() As DataColumn
			Get
				return (dcLM44)
			End Get
		End Property
		
		Public ReadOnly Property IAcc_LM45Column() As DataColumn
			Get
				return (dcIAcc_LM45)
			End Get
		End Property
		
		Public ReadOnly Property IIAcc_LM45Column() As DataColumn
			Get
				return (dcIIAcc_LM45)
			End Get
		End Property
		
		Public ReadOnly Property IAccF24_LM45Column() As DataColumn
			Get
				return (dcIAccF24_LM45)
			End Get
		End Property
		
		Public ReadOnly Property IIAccF24_LM45Column() As DataColumn
			Get
				return (dcIIAccF24_LM45)
			End Get
		End Property
		
		Public ReadOnly Property Q49EccPrecColumn() As DataColumn
			Get
				return (dcQ49EccPrec)
			End Get
		End Property
		
		Public ReadOnly Property Q49EccF24Column() As DataColumn
			Get
				return (dcQ49EccF24)
			End Get
		End Property
		
		Public ReadOnly Property Q49IAccdovutoColumn() As DataColumn
			Get
				return (dcQ49IAccdovuto)
			End Get
		End Property
		
		Public ReadOnly Property Q49IAccverColumn() As DataColumn
			Get
				return (dcQ49IAccver)
			End Get
		End Property
		
		Public ReadOnly Property Q49IIAccdovutoColumn() As DataColumn
			Get
				return (dcQ49IIAccdovuto)
			End Get
		End Property
		
		Public ReadOnly Property Q49IIAccverColumn() As DataColumn
			Get
				return (dcQ49IIAccver)
			End Get
		End Property
		
		Public ReadOnly Property M18c2Column() As DataColumn
			Get
				return (dcM18c2)
			End Get
		End Property
		
		Public ReadOnly Property M18c3Column() As DataColumn
			Get
				return (dcM18c3)
			End Get
		End Property
		
		Public ReadOnly Property M18IAccDovColumn() As DataColumn
			Get
				return (dcM18IAccDov)
			End Get
		End Property
		
		Public ReadOnly Property M18IAccVerF24Column() As DataColumn
			Get
				return (dcM18IAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property M18IIAccDovColumn() As DataColumn
			Get
				return (dcM18IIAccDov)
			End Get
		End Property
		
		Public ReadOnly Property M18IIAccVerF24Column() As DataColumn
			Get
				return (dcM18IIAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property M32c3Column() As DataColumn
			Get
				return (dcM32c3)
			End Get
		End Property
		
		Public ReadOnly Property M32c4Column() As DataColumn
			Get
				return (dcM32c4)
			End Get
		End Property
		
		Public ReadOnly Property M32IAccDovColumn() As DataColumn
			Get
				return (dcM32IAccDov)
			End Get
		End Property
		
		Public ReadOnly Property M32IAccVerF24Column() As DataColumn
			Get
				return (dcM32IAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property M32IIAccDovColumn() As DataColumn
			Get
				return (dcM32IIAccDov)
			End Get
		End Property
		
		Public ReadOnly Property M32IIAccVerF24Column() As DataColumn
			Get
				return (dcM32IIAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property W6EccDicPreColumn() As DataColumn
			Get
				return (dcW6EccDicPre)
			End Get
		End Property
		
		Public ReadOnly Property W6EccComF24Column() As DataColumn
			Get
				return (dcW6EccComF24)
			End Get
		End Property
		
		Public ReadOnly Property W6IAccDovColumn() As DataColumn
			Get
				return (dcW6IAccDov)
			End Get
		End Property
		
		Public ReadOnly Property W6IAccVerF24Column() As DataColumn
			Get
				return (dcW6IAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property W6IIAccDovColumn() As DataColumn
			Get
				return (dcW6IIAccDov)
			End Get
		End Property
		
		Public ReadOnly Property W6IIAccVerF24Column() As DataColumn
			Get
				return (dcW6IIAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property W7EccDicPreColumn() As DataColumn
			Get
				return (dcW7EccDicPre)
			End Get
		End Property
		
		Public ReadOnly Property W7EccComF24Column() As DataColumn
			Get
				return (dcW7EccComF24)
			End Get
		End Property
		
		Public ReadOnly Property W7IAccDovColumn() As DataColumn
			Get
				return (dcW7IAccDov)
			End Get
		End Property
		
		Public ReadOnly Property W7IAccVerF24Column() As DataColumn
			Get
				return (dcW7IAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property W7IIAccDovColumn() As DataColumn
			Get
				return (dcW7IIAccDov)
			End Get
		End Property
		
		Public ReadOnly Property W7IIAccVerF24Column() As DataColumn
			Get
				return (dcW7IIAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property W8EccDicPreColumn() As DataColumn
			Get
				return (dcW8EccDicPre)
			End Get
		End Property
		
		Public ReadOnly Property W8EccComF24Column() As DataColumn
			Get
				return (dcW8EccComF24)
			End Get
		End Property
		
		Public ReadOnly Property W8IAccDovColumn() As DataColumn
			Get
				return (dcW8IAccDov)
			End Get
		End Property
		
		Public ReadOnly Property W8IAccVerF24Column() As DataColumn
			Get
				return (dcW8IAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property W8IIAccDovColumn() As DataColumn
			Get
				return (dcW8IIAccDov)
			End Get
		End Property
		
		Public ReadOnly Property W8IIAccVerF24Column() As DataColumn
			Get
				return (dcW8IIAccVerF24)
			End Get
		End Property
		
		Public ReadOnly Property X58EccDicPreColumn() As DataColumn
			Get
				return (dcX58EccDicPre)
			End Get
		End Property
		
		Public ReadOnly Property X58CreImpF24Column() As DataColumn
			Get
				return (dcX58CreImpF24)
			End Get
		End Property
		
		Public ReadOnly Property LibProf_CrePrecRRColumn() As DataColumn
			Get
				return (dcLibProf_CrePrecRR)
			End Get
		End Property
		
		Public ReadOnly Property LibProf_CrePrecF24Column() As DataColumn
			Get
				return (dcLibProf_CrePrecF24)
			End Get
		End Property
		
		Public ReadOnly Property LibProf_IAccColumn() As DataColumn
			Get
				return (dcLibProf_IAcc)
			End Get
		End Property
		
		Public ReadOnly Property LibProf_IIAccColumn() As DataColumn
			Get
				return (dcLibProf_IIAcc)
			End Get
		End Property
		
		Public ReadOnly Property LibProf_IAccF24Column() As DataColumn
			Get
				return (dcLibProf_IAccF24)
			End Get
		End Property
		
		Public ReadOnly Property LibProf_IIAccF24Column() As DataColumn
			Get
				return (dcLibProf_IIAccF24)
			End Get
		End Property
		
		Public ReadOnly Property LavAut_CrePrecRRColumn() As DataColumn
			Get
				return (dcLavAut_CrePrecRR)
			End Get
		End Property
		
		Public ReadOnly Property LavAut_CrePrecF24Column() As DataColumn
			Get
				return (dcLavAut_CrePrecF24)
			End Get
		End Property
		
		Public ReadOnly Property LavAut_IAccColumn() As DataColumn
			Get
				return (dcLavAut_IAcc)
			End Get
		End Property
		
		Public ReadOnly Property LavAut_IIAccColumn() As DataColumn
			Get
				return (dcLavAut_IIAcc)
			End Get
		End Property
		
		Public ReadOnly Property LavAut_IAccF24Column() As DataColumn
			Get
				return (dcLavAut_IAccF24)
			End Get
		End Property
		
		Public ReadOnly Property LavAut_IIAccF24Column() As DataColumn
			Get
				return (dcLavAut_IIAccF24)
			End Get
		End Property
		
		Public ReadOnly Property ContrIVSMinColumn() As DataColumn
			Get
				return (dcContrIVSMin)
			End Get
		End Property
		
		Public ReadOnly Property ContrIVSEccColumn() As DataColumn
			Get
				return (dcContrIVSEcc)
			End Get
		End Property
		
		Public ReadOnly Property Contr10Column() As DataColumn
			Get
				return (dcContr10)
			End Get
		End Property
		
		Public ReadOnly Property RivalsaColumn() As DataColumn
			Get
				return (dcRivalsa)
			End Get
		End Property
		
		Public ReadOnly Property RiportoUti_RMRPColumn() As DataColumn
			Get
				return (dcRiportoUti_RMRP)
			End Get
		End Property
		
		Public ReadOnly Property CreIvsUtiColumn() As DataColumn
			Get
				return (dcCreIvsUti)
			End Get
		End Property
		
		Public ReadOnly Property Riporto_RMRPColumn() As DataColumn
			Get
				return (dcRiporto_RMRP)
			End Get
		End Property
		
		Public ReadOnly Property CreIvsF24Column() As DataColumn
			Get
				return (dcCreIvsF24)
			End Get
		End Property
		
		Public ReadOnly Property SalIRAPRavvColumn() As DataColumn
			Get
				return (dcSalIRAPRavv)
			End Get
		End Property
		
		Public ReadOnly Property AccVerRavvColumn() As DataColumn
			Get
				return (dcAccVerRavv)
			End Get
		End Property
		
		Public ReadOnly Property OpzDedIRAPColumn() As DataColumn
			Get
				return (dcOpzDedIRAP)
			End Get
		End Property
		
		Public ReadOnly Property CR7ResColumn() As DataColumn
			Get
				return (dcCR7Res)
			End Get
		End Property
		
		Public ReadOnly Property CR7DiCuiColumn() As DataColumn
			Get
				return (dcCR7DiCui)
			End Get
		End Property
		
		Public ReadOnly Property CR9ResColumn() As DataColumn
			Get
				return (dcCR9Res)
			End Get
		End Property
		
		Public ReadOnly Property CR9DiCuiColumn() As DataColumn
			Get
				return (dcCR9DiCui)
			End Get
		End Property
		
		Public ReadOnly Property CR10ResPrecDichColumn() As DataColumn
			Get
				return (dcCR10ResPrecDich)
			End Get
		End Property
		
		Public ReadOnly Property CR12ResPrecColumn() As DataColumn
			Get
				return (dcCR12ResPrec)
			End Get
		End Property
		
		Public ReadOnly Property CR12DiCuiF24Column() As DataColumn
			Get
				return (dcCR12DiCuiF24)
			End Get
		End Property
		
		Public ReadOnly Property CR13ResPrecColumn() As DataColumn
			Get
				return (dcCR13ResPrec)
			End Get
		End Property
		
		Public ReadOnly Property CR13DiCuiF24Column() As DataColumn
			Get
				return (dcCR13DiCuiF24)
			End Get
		End Property
		
		Public ReadOnly Property CR14ResiduoColumn() As DataColumn
			Get
				return (dcCR14Residuo)
			End Get
		End Property
		
		Public ReadOnly Property CR14IIRataColumn() As DataColumn
			Get
				return (dcCR14IIRata)
			End Get
		End Property
		
		Public ReadOnly Property CR14RataCreditoColumn() As DataColumn
			Get
				return (dcCR14RataCredito)
			End Get
		End Property
		
		Public ReadOnly Property CR15ResiduoColumn() As DataColumn
			Get
				return (dcCR15Residuo)
			End Get
		End Property
		
		Public ReadOnly Property CR16DiCuiColumn() As DataColumn
			Get
				return (dcCR16DiCui)
			End Get
		End Property
		
		Public ReadOnly Property CR17CreditoColumn() As DataColumn
			Get
				return (dcCR17Credito)
			End Get
		End Property
		
		Public ReadOnly Property CR17DiCuiColumn() As DataColumn
			Get
				return (dcCR17DiCui)
			End Get
		End Property
		
		Public ReadOnly Property CR30PrecColumn() As DataColumn
			Get
				return (dcCR30Prec)
			End Get
		End Property
		
		Public ReadOnly Property CR30DiCuiColumn() As DataColumn
			Get
				return (dcCR30DiCui)
			End Get
		End Property
		
		Public ReadOnly Property CR31PrecColumn() As DataColumn
			Get
				return (dcCR31Prec)
			End Get
		End Property
		
		Public ReadOnly Property CR31DiCuiColumn() As DataColumn
			Get
				return (dcCR31DiCui)
			End Get
		End Property
		
		Public ReadOnly Property CR31DiCuiCod10Column() As DataColumn
			Get
				return (dcCR31DiCuiCod10)
			End Get
		End Property
		
		Public ReadOnly Property CR31AllSocColumn() As DataColumn
			Get
				return (dcCR31AllSoc)
			End Get
		End Property
		
		Public ReadOnly Property CR31DiCuiCod14Column() As DataColumn
			Get
				return (dcCR31DiCuiCod14)
			End Get
		End Property
		
		Public ReadOnly Property CR31SanificazioneColumn() As DataColumn
			Get
				return (dcCR31Sanificazione)
			End Get
		End Property
		
		Public ReadOnly Property CR31DepuratoriColumn() As DataColumn
			Get
				return (dcCR31Depuratori)
			End Get
		End Property
		
		Public ReadOnly Property CR31BonificaResColumn() As DataColumn
			Get
				return (dcCR31BonificaRes)
			End Get
		End Property
		
		Public ReadOnly Property CR31AttFisAdatColumn() As DataColumn
			Get
				return (dcCR31AttFisAdat)
			End Get
		End Property
		
		Public ReadOnly Property CR31SisAccColumn() As DataColumn
			Get
				return (dcCR31SisAcc)
			End Get
		End Property
		
		Public ReadOnly Property CR31AcademyResColumn() As DataColumn
			Get
				return (dcCR31AcademyRes)
			End Get
		End Property
		
		Public ReadOnly Property CR31AcademyAltaResColumn() As DataColumn
			Get
				return (dcCR31AcademyAltaRes)
			End Get
		End Property
		
		Public ReadOnly Property CR31BonificaRataColumn() As DataColumn
			Get
				return (dcCR31BonificaRata)
			End Get
		End Property
		
		Public ReadOnly Property CR31AcademyRataColumn() As DataColumn
			Get
				return (dcCR31AcademyRata)
			End Get
		End Property
		
		Public ReadOnly Property CR31AcademyAltaRataColumn() As DataColumn
			Get
				return (dcCR31AcademyAltaRata)
			End Get
		End Property
		
		Public ReadOnly Property CR31CrImpNegColumn() As DataColumn
			Get
				return (dcCR31CrImpNeg)
			End Get
		End Property
		
		Public ReadOnly Property CR31CrImpNegDiCuiColumn() As DataColumn
			Get
				return (dcCR31CrImpNegDiCui)
			End Get
		End Property
		
		Public ReadOnly Property CR31CredImpConcilColumn() As DataColumn
			Get
				return (dcCR31CredImpConcil)
			End Get
		End Property
		
		Public ReadOnly Property CR31CompenzazCod16Column() As DataColumn
			Get
				return (dcCR31CompenzazCod16)
			End Get
		End Property
		
		Public ReadOnly Property CR31CredImpContUniColumn() As DataColumn
			Get
				return (dcCR31CredImpContUni)
			End Get
		End Property
		
		Public ReadOnly Property CR31CompensazCod18Column() As DataColumn
			Get
				return (dcCR31CompensazCod18)
			End Get
		End Property
		
		Public ReadOnly Property EccPrecRTColumn() As DataColumn
			Get
				return (dcEccPrecRT)
			End Get
		End Property
		
		Public ReadOnly Property EccPrecVARTColumn() As DataColumn
			Get
				return (dcEccPrecVART)
			End Get
		End Property
		
		Public ReadOnly Property CompF24RTColumn() As DataColumn
			Get
				return (dcCompF24RT)
			End Get
		End Property
		
		Public ReadOnly Property TipoCalcoloColumn() As DataColumn
			Get
				return (dcTipoCalcolo)
			End Get
		End Property
		
		Public ReadOnly Property Calc_RavvAccColumn() As DataColumn
			Get
				return (dcCalc_RavvAcc)
			End Get
		End Property
		
		Public ReadOnly Property IAccIrpef_DovColumn() As DataColumn
			Get
				return (dcIAccIrpef_Dov)
			End Get
		End Property
		
		Public ReadOnly Property IIAccIrpef_DovColumn() As DataColumn
			Get
				return (dcIIAccIrpef_Dov)
			End Get
		End Property
		
		Public ReadOnly Property IAccIrpef_PrecColumn() As DataColumn
			Get
				return (dcIAccIrpef_Prec)
			End Get
		End Property
		
		Public ReadOnly Property IIAccIrpef_PrecColumn() As DataColumn
			Get
				return (dcIIAccIrpef_Prec)
			End Get
		End Property
		
		Public ReadOnly Property IAccIrpef_RicColumn() As DataColumn
			Get
				return (dcIAccIrpef_Ric)
			End Get
		End Property
		
		Public ReadOnly Property IIAccIrpef_RicColumn() As DataColumn
			Get
				return (dcIIAccIrpef_Ric)
			End Get
		End Property
		
		Public ReadOnly Property R_IAccIrpef_PrecColumn() As DataColumn
			Get
				return (dcR_IAccIrpef_Prec)
			End Get
		End Property
		
		Public ReadOnly Property R_IIAccIrpef_PrecColumn() As DataColumn
			Get
				return (dcR_IIAccIrpef_Prec)
			End Get
		End Property
		
		Public ReadOnly Property LM63_PFAnnoPrecColumn() As DataColumn
			Get
				return (dcLM63_PFAnnoPrec)
			End Get
		End Property
		
		Public ReadOnly Property LM34_PFAnnoPrecColumn() As DataColumn
			Get
				return (dcLM34_PFAnnoPrec)
			End Get
		End Property
		
		Public ReadOnly Property ApplicaTass_PFPrecColumn() As DataColumn
			Get
				return (dcApplicaTass_PFPrec)
			End Get
		End Property
		
		Public ReadOnly Property N38MaggAccCPB_DovColumn() As DataColumn
			Get
				return (dcN38MaggAccCPB_Dov)
			End Get
		End Property
		
		Public ReadOnly Property N38MaggAccCPB_VerColumn() As DataColumn
			Get
				return (dcN38MaggAccCPB_Ver)
			End Get
		End Property
		
		Public ReadOnly Property LM45MaggAccCPB_DovColumn() As DataColumn
			Get
				return (dcLM45MaggAccCPB_Dov)
			End Get
		End Property
		
		Public ReadOnly Property LM45MaggAccCPB_VerColumn() As DataColumn
			Get
				return (dcLM45MaggAccCPB_Ver)
			End Get
		End Property
		
		''' <summary>
		''' Sys_NumArc is the third and last value in the FindByKey lookup, so it must be the third
		''' column of the primary key.
		''' </summary>
		Public ReadOnly Property Sys_NumArcColumn() As DataColumn
			Get
				return (dcSys_NumArc)
			End Get
		End Property
		
		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				return (dcSys_Identity)
			End Get
		End Property
		
		Public ReadOnly Property Sys_NumDicColumn() As DataColumn
			Get
				return (dcSys_NumDic)
			End Get
		End Property
		
		''' <summary>
		''' Rows.Count includes rows marked Deleted that have not yet been accepted. For example,
		''' with three rows where one was deleted through DataRow.Delete, this still returns 3 until
		''' AcceptChanges runs.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		''' <summary>
		''' The index is zero-based and an out-of-range value throws from the Rows collection. The
		''' cast succeeds because NewRowFromBuilder makes every row this table creates a
		''' _740_030Row.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_030Row
			Get
				Return CType(Me.Rows(index),_740_030Row)
			End Get
		End Property
		
		''' <summary>
		''' The base Clone must return an instance of this same class, otherwise the CType throws
		''' InvalidCastException. InitVars is run on the copy before it is returned, so callers
		''' never receive a clone that skipped it.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _740_030DataTable = CType(MyBase.Clone,_740_030DataTable)
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' NewRow builds the row through NewRowFromBuilder, so the cast always succeeds. The row
		''' starts detached: it is not in Rows, not counted by Count and not found by FindByKey
		''' until it is passed to Add_740_030Row, so fields can be filled first.
		''' </summary>
		Public Function New_740_030Row() As _740_030Row
			Return CType(Me.NewRow,_740_030Row)
		End Function
		
		''' <summary>
		''' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete, which
		''' only marks it Deleted. After Remove, the row no longer appears in the table's pending
		''' changes.
		''' </summary>
		Public Sub Remove_740_030Row(ByVal row As _740_030Row)
			Me.Rows.Remove(row)
		End Sub
		
		''' <summary>
		''' The row must be detached and created by this table, normally through New_740_030Row.
		''' Adding a row that belongs to another table or is already in this one throws
		''' ArgumentException. When the primary key is enforced, a repeated ChiavePadre,
		''' ChiaveCustom and Sys_NumArc combination raises ConstraintException.
		''' </summary>
		Public Sub Add_740_030Row(ByVal row As _740_030Row)
			Me.Rows.Add(row)
		End Sub
		
		''' <summary>
		''' Enumerates the Rows collection, so For Each over the table yields each row as Object in
		''' collection order. Callers must cast to _740_030Row, and rows marked Deleted are
		''' included.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' DataTable calls this whenever it constructs a row, through NewRow or while loading data.
		''' That is why every row owned by this table is a _740_030Row and the casts in Item and
		''' New_740_030Row hold.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_030Row(builder)
		End Function
		
		''' <summary>
		''' DataTable uses this type when it builds row arrays, for example the results of Select,
		''' so those arrays can be cast to _740_030Row arrays.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_030Row)
		End Function
		
		''' <summary>
		''' Rows.Find with an object array needs a primary key of exactly three columns in this
		''' order; with no primary key it throws MissingPrimaryKeyException. When no row matches,
		''' Find returns Nothing and the CType passes Nothing through, so callers must test the
		''' result before use.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_030Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_030Row)
		End Function
	End Class
	
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_030Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		''' <summary>
		''' MyBase.New must run first, because Me.Table is only set once the base row is bound to
		''' its table through the builder. The cast relies on the builder coming from a
		''' _740_030DataTable, which NewRowFromBuilder ensures. The stored table reference is what
		''' every property below uses to reach its column.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.dt740_030 = CType(Me.Table,_740_030DataTable)
		End Sub
		
		''' <summary>
		''' The getter passes the raw cell value and the column name to GetFieldString, leaving
		''' conversion to the base helper. Reading through Me.Item on a row marked Deleted throws
		''' DeletedRowInaccessibleException, and the same holds for every property below.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt740_030.FLAGColumn), Me.dt740_030.FLAGColumn.ColumnName)
			End Get
			Set
				' SetField receives the current cell value, the new value and the column name, so
				' the base class decides how to store the change. Every setter in this class
				' follows this three-argument pattern.
				Me.SetField(Me.Item(Me.dt740_030.FLAGColumn), value, Me.dt740_030.FLAGColumn.ColumnName)
			End Set
		End Property
		
		Public Property DatVar() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt740_030.DatVarColumn), Me.dt740_030.DatVarColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.DatVarColumn), value, Me.dt740_030.DatVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property OraVar() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt740_030.OraVarColumn), Me.dt740_030.OraVarColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.OraVarColumn), value, Me.dt740_030.OraVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt740_030.FlagEditColumn), Me.dt740_030.FlagEditColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.FlagEditColumn), value, Me.dt740_030.FlagEditColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' ChiavePadre is part of the lookup key, so changing it on a row already in the table
		''' changes which FindByKey call finds that row. It can also clash with an existing key
		''' combination when the primary key is enforced.
		''' </summary>
		Public Property ChiavePadre() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt740_030.ChiavePadreColumn), Me.dt740_030.ChiavePadreColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.ChiavePadreColumn), value, Me.dt740_030.ChiavePadreColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' ChiaveCustom is the second key part; the same rules as ChiavePadre apply when it is
		''' changed.
		''' </summary>
		Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt740_030.ChiaveCustomColumn), Me.dt740_030.ChiaveCustomColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.ChiaveCustomColumn), value, Me.dt740_030.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The only Short property here; GetFieldShort converts the cell and the setter hands
		''' SetField a Short value.
		''' </summary>
		Public Property Calcolo() As Short
			Get
				Return Me.GetFieldShort(Me.Item(Me.dt740_030.CalcoloColumn), Me.dt740_030.CalcoloColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.CalcoloColumn), value, Me.dt740_030.CalcoloColumn.ColumnName)
			End Set
		End Property
		
		Public Property ForzaQuadro() As String
			Get
				Return Me.GetFieldString(Me.Item(Me.dt740_030.ForzaQuadroColumn), Me.dt740_030.ForzaQuadroColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.ForzaQuadroColumn), value, Me.dt740_030.ForzaQuadroColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' The parameterless getter always passes False as bolNegative. The overload below lets
		''' callers pass True instead, while the setter stores the value unchanged.
		''' </summary>
		Public Property N36() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_030.N36Column), Me.dt740_030.N36Column.ColumnName,  false)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.N36Column), value, Me.dt740_030.N36Column.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Declared ReadOnly because it exists only to forward bolNegative to GetFieldlong;
		''' assignments go through the parameterless N36 property.
		''' </summary>
		Public ReadOnly Property N36(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_030.N36Column), Me.dt740_030.N36Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' N37 repeats the N36 pattern: a Long read with bolNegative set to False, plus a read-only
		''' overload that takes the flag.
		''' </summary>
		Public Property N37() As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_030.N37Column), Me.dt740_030.N37Column.ColumnName,  false)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.N37Column), value, Me.dt740_030.N37Column.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property N37(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me.Item(Me.dt740_030.N37Column), Me.dt740_030.N37Column.ColumnName, bolNegative)
			End Get
		End Property
		
		''' <summary>
		''' Reads through GetFieldDec with bolNegative fixed to False; FALSE is the same literal as
		''' False because Visual Basic keywords are case-insensitive.
		''' </summary>
		Public Property IAcc() As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(Me.dt740_030.IAccColumn), Me.dt740_030.IAccColumn.ColumnName,  FALSE)
			End Get
			Set
				Me.SetField(Me.Item(Me.dt740_030.IAccColumn), value, Me.dt740_030.IAccColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Same column and helper as IAcc, but the caller chooses the bolNegative value passed to
		''' GetFieldDec.
		''' </summary>
		Public ReadOnly Property IAcc(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me.Item(Me.dt740_030.IAccColumn), Me.dt740_030.IAccColumn.ColumnName, bolNegative)
			End Get
		End Property
		
    End Class
	
End Class

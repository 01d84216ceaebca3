' Builds the column schema of a row table nested inside a partial dataset class. InitClass creates
' each DataColumn, stores it in a field of the table class, sets its type and, for strings, its
' maximum length, and adds it to the table's Columns collection in a fixed order. Most columns
' hold nullable values: Int16 flags, Int64 whole-number amounts, Decimal values, or short strings.
' Two system columns are non-null, and one of them is numbered automatically. The routine ends by
' registering a three-column unique constraint that becomes the table's primary key, so every key
' column must already be added when it runs.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Collections.Generic
Partial Public Class ds740_015 
	Inherits DataSetBase
	#Region " TABELLA _740_015 "

	
	''' <summary>
	''' Represents the strongly named DataTable class.
	''' </summary>
	Partial Public Class _740_015DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		''' <summary>
		''' Builds the full schema in one pass. Each block creates a column with a null expression
		''' and MappingType.Element, so the column stores its own value rather than computing one,
		''' and it is written as an XML element when the dataset is serialized. Column ordinals
		''' follow the order of Add, so inserting a new column mid-list shifts every later ordinal,
		''' and code that reads rows by index or copies them by position would need updating.
		''' Running this twice on one table would fail, because Columns.Add rejects a second column
		''' with an existing name.
		''' </summary>
		Private Sub InitClass()
			' String columns get an explicit MaxLength. With a length of 1, a value of two or more
			' characters such as "AB" raises an exception when the row value is set, while "A" or
			' an empty string is accepted. Null stays allowed because AllowDBNull keeps its
			' default of True.
			dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcFLAG.MaxLength = 1
			Me.Columns.Add(dcFLAG)
			' Length limits are set per column and not shared: 6 characters here, 4 in the next
			' block. A value such as "1234567" fails only when it is assigned, so stored data that
			' exceeds these limits shows up as an error at load time rather than being truncated.
			dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcDatVar.MaxLength = 6
			Me.Columns.Add(dcDatVar)
			dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcOraVar.MaxLength = 4
			Me.Columns.Add(dcOraVar)
			dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcFlagEdit.MaxLength = 1
			Me.Columns.Add(dcFlagEdit)
			' ChiavePadre and ChiaveCustom carry a "PK" entry in ExtendedProperties, a free-form
			' collection that ADO.NET itself does not interpret; only code that reads that entry
			' sees it. Their key role is enforced separately by the constraint added at the end of
			' this method, which also includes Sys_NumArc even though that column has no such
			' entry. Adding the same key twice to one column's ExtendedProperties throws, which is
			' another reason this setup runs only once per table.
			dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcChiavePadre.MaxLength = 4
			dcChiavePadre.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiavePadre)
			' The maximum length is 3 here against 4 for ChiavePadre. Because both columns are
			' part of the primary key, longer values can never become valid keys, and a null in
			' either is refused once the key constraint is in place.
			dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiaveCustom)
			' Int16 columns such as this one accept whole numbers from -32768 to 32767, so a value
			' of 40000 cannot be stored and raises an error when assigned. No default is set, so a
			' new row holds DBNull here until a value is written, and readers must test for DBNull
			' before converting.
			dcCalc_E = New System.Data.DataColumn("Calc_E", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalc_E)
			dcForzaQuadro = New System.Data.DataColumn("ForzaQuadro", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcForzaQuadro.MaxLength = 1
			Me.Columns.Add(dcForzaQuadro)
			dcQuadroChiuso = New System.Data.DataColumn("QuadroChiuso", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcQuadroChiuso.MaxLength = 1
			Me.Columns.Add(dcQuadroChiuso)
			' E1Codif holds up to 6 characters and E1DesAt up to 46. Neither is part of the key,
			' so duplicates and nulls are allowed in both.
			dcE1Codif = New System.Data.DataColumn("E1Codif", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcE1Codif.MaxLength = 6
			Me.Columns.Add(dcE1Codif)
			dcE1DesAt = New System.Data.DataColumn("E1DesAt", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcE1DesAt.MaxLength = 46
			Me.Columns.Add(dcE1DesAt)
			dcE1CauseStu = New System.Data.DataColumn("E1CauseStu", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE1CauseStu)
			dcBarNonAplli = New System.Data.DataColumn("BarNonAplli", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcBarNonAplli.MaxLength = 1
			Me.Columns.Add(dcBarNonAplli)
			dcContrMin = New System.Data.DataColumn("ContrMin", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcContrMin.MaxLength = 1
			Me.Columns.Add(dcContrMin)
			dcSoggIVS = New System.Data.DataColumn("SoggIVS", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcSoggIVS)
			dcRiformaSport = New System.Data.DataColumn("RiformaSport", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcRiformaSport)
			' Int64 columns keep whole numbers only. Values that need a fractional part belong in
			' the Decimal columns declared further down.
			dcReddCassaPrev = New System.Data.DataColumn("ReddCassaPrev", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcReddCassaPrev)
			dcImpatriati = New System.Data.DataColumn("Impatriati", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcImpatriati)
			' Five string columns follow with different limits: 4, 28, 2, 30 and then 5. Text
			' copied in from elsewhere must already fit, because an over-length string, for
			' example a 31-character value for IndAt, is refused rather than cut.
			dcCodComAt = New System.Data.DataColumn("CodComAt", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcCodComAt.MaxLength = 4
			Me.Columns.Add(dcCodComAt)
			dcComAt = New System.Data.DataColumn("ComAt", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcComAt.MaxLength = 28
			Me.Columns.Add(dcComAt)
			dcProAt = New System.Data.DataColumn("ProAt", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcProAt.MaxLength = 2
			Me.Columns.Add(dcProAt)
			dcIndAt = New System.Data.DataColumn("IndAt", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcIndAt.MaxLength = 30
			Me.Columns.Add(dcIndAt)
			dcCapAt = New System.Data.DataColumn("CapAt", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcCapAt.MaxLength = 5
			Me.Columns.Add(dcCapAt)
			' DatCessAtt is stored as an 8-character string, not as a DateTime, so the table does
			' no date validation. Any text of up to 8 characters is accepted, and comparisons on
			' it are string comparisons.
			dcDatCessAtt = New System.Data.DataColumn("DatCessAtt", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcDatCessAtt.MaxLength = 8
			Me.Columns.Add(dcDatCessAtt)
			' CodAteco takes up to 6 characters and DesAteco up to 46, the same limits as E1Codif
			' and E1DesAt above. The schema does not link the two pairs in any way.
			dcCodAteco = New System.Data.DataColumn("CodAteco", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcCodAteco.MaxLength = 6
			Me.Columns.Add(dcCodAteco)
			dcDesAteco = New System.Data.DataColumn("DesAteco", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcDesAteco.MaxLength = 46
			Me.Columns.Add(dcDesAteco)
			' A long run of Int64 columns begins here, many grouped by a shared prefix. A bare
			' prefix column, for example E2 after E2CUCausale, E2AltriComp and E2Red, sits next to
			' its more detailed siblings. No expression links them, so any relationship between a
			' bare column and its siblings is kept only by the code that writes these rows;
			' nothing in the schema recomputes one from the others.
			dcQ80c1 = New System.Data.DataColumn("Q80c1", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcQ80c1)
			dcQ80c2 = New System.Data.DataColumn("Q80c2", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcQ80c2)
			' E2CUCausale is Int64, while E2CUCausaleFlag is an Int16 declared much later. They
			' are independent columns with no constraint or expression between them.
			dcE2CUCausale = New System.Data.DataColumn("E2CUCausale", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE2CUCausale)
			dcE2AltriComp = New System.Data.DataColumn("E2AltriComp", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE2AltriComp)
			dcE2Red = New System.Data.DataColumn("E2Red", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE2Red)
			dcE2 = New System.Data.DataColumn("E2", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE2)
			dcE3AltreSpe = New System.Data.DataColumn("E3AltreSpe", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE3AltreSpe)
			dcE3Corr = New System.Data.DataColumn("E3Corr", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE3Corr)
			dcE3 = New System.Data.DataColumn("E3", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE3)
			dcE4 = New System.Data.DataColumn("E4", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE4)
			dcE5Altro = New System.Data.DataColumn("E5Altro", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE5Altro)
			dcE5DiCuiPar = New System.Data.DataColumn("E5DiCuiPar", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE5DiCuiPar)
			dcE5 = New System.Data.DataColumn("E5", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE5)
			dcE6 = New System.Data.DataColumn("E6", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE6)
			dcE7QuoteAmm = New System.Data.DataColumn("E7QuoteAmm", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE7QuoteAmm)
			dcE7c1 = New System.Data.DataColumn("E7c1", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE7c1)
			dcE7 = New System.Data.DataColumn("E7", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE7)
			dcE8Oneri = New System.Data.DataColumn("E8Oneri", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE8Oneri)
			dcE8c1 = New System.Data.DataColumn("E8c1", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE8c1)
			dcE8 = New System.Data.DataColumn("E8", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE8)
			dcE9 = New System.Data.DataColumn("E9", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE9)
			dcE10AltreSpe = New System.Data.DataColumn("E10AltreSpe", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE10AltreSpe)
			dcE10SpManDed = New System.Data.DataColumn("E10SpManDed", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE10SpManDed)
			dcE10DiCuiBeni = New System.Data.DataColumn("E10DiCuiBeni", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE10DiCuiBeni)
			dcE10 = New System.Data.DataColumn("E10", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE10)
			dcE10AQuoAmm1 = New System.Data.DataColumn("E10AQuoAmm1", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE10AQuoAmm1)
			dcE10AQuoAmm2 = New System.Data.DataColumn("E10AQuoAmm2", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE10AQuoAmm2)
			dcE10A = New System.Data.DataColumn("E10A", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE10A)
			dcE11AltreSpese = New System.Data.DataColumn("E11AltreSpese", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE11AltreSpese)
			dcE11CoCoCo = New System.Data.DataColumn("E11CoCoCo", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE11CoCoCo)
			dcE11MaggPers = New System.Data.DataColumn("E11MaggPers", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE11MaggPers)
			dcE11SpeseDip = New System.Data.DataColumn("E11SpeseDip", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE11SpeseDip)
			dcE11 = New System.Data.DataColumn("E11", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE11)
			dcE12 = New System.Data.DataColumn("E12", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE12)
			dcE13 = New System.Data.DataColumn("E13", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE13)
			dcE14 = New System.Data.DataColumn("E14", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE14)
			dcE15Altre = New System.Data.DataColumn("E15Altre", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE15Altre)
			' E15Altre, E15Altre75 and E15AltreCalc are three separate Int64 columns. None is
			' defined as an expression of another, so writing to one leaves the others untouched.
			dcE15Altre75 = New System.Data.DataColumn("E15Altre75", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE15Altre75)
			dcE15AltreCalc = New System.Data.DataColumn("E15AltreCalc", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE15AltreCalc)
			dcE15SpeseAdd = New System.Data.DataColumn("E15SpeseAdd", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE15SpeseAdd)
			dcE15 = New System.Data.DataColumn("E15", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE15)
			dcE16Man = New System.Data.DataColumn("E16Man", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE16Man)
			dcE16DiCui = New System.Data.DataColumn("E16DiCui", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE16DiCui)
			dcE16Altre = New System.Data.DataColumn("E16Altre", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE16Altre)
			dcE16_Ded = New System.Data.DataColumn("E16_Ded", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE16_Ded)
			dcE17DiCui = New System.Data.DataColumn("E17DiCui", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE17DiCui)
			dcE17AltreSpeForm = New System.Data.DataColumn("E17AltreSpeForm", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE17AltreSpeForm)
			dcE17Altre = New System.Data.DataColumn("E17Altre", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE17Altre)
			dcE17Man = New System.Data.DataColumn("E17Man", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE17Man)
			dcE17SpFormazione = New System.Data.DataColumn("E17SpFormazione", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE17SpFormazione)
			dcE17CertComp = New System.Data.DataColumn("E17CertComp", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE17CertComp)
			dcE17_Ded = New System.Data.DataColumn("E17_Ded", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE17_Ded)
			dcE18 = New System.Data.DataColumn("E18", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE18)
			dcE19Costi = New System.Data.DataColumn("E19Costi", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE19Costi)
			dcE19Div = New System.Data.DataColumn("E19Div", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE19Div)
			' This Int16 column sits among Int64 amounts with the same prefix, so it has the
			' narrower range of -32768 to 32767. Copying a large amount from a neighbouring Int64
			' column into it can overflow.
			dcE19Flag = New System.Data.DataColumn("E19Flag", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE19Flag)
			dcE19c1 = New System.Data.DataColumn("E19c1", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE19c1)
			dcE19c2 = New System.Data.DataColumn("E19c2", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE19c2)
			dcE19c3 = New System.Data.DataColumn("E19c3", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE19c3)
			dcE19c4 = New System.Data.DataColumn("E19c4", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE19c4)
			dcDocRic = New System.Data.DataColumn("DocRic", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcDocRic)
			dcE20 = New System.Data.DataColumn("E20", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE20)
			dcE21Estero = New System.Data.DataColumn("E21Estero", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE21Estero)
			dcE21DiCui = New System.Data.DataColumn("E21DiCui", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE21DiCui)
			dcE21Esodati = New System.Data.DataColumn("E21Esodati", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE21Esodati)
			dcE21Agev = New System.Data.DataColumn("E21Agev", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE21Agev)
			dcE21 = New System.Data.DataColumn("E21", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE21)
			dcE23 = New System.Data.DataColumn("E23", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE23)
			dcE24 = New System.Data.DataColumn("E24", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE24)
			dcE25_Flag = New System.Data.DataColumn("E25_Flag", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE25_Flag)
			dcE25 = New System.Data.DataColumn("E25", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE25)
			dcE26CUCausale = New System.Data.DataColumn("E26CUCausale", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE26CUCausale)
			dcE26AltreRit = New System.Data.DataColumn("E26AltreRit", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE26AltreRit)
			dcE26 = New System.Data.DataColumn("E26", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE26)
			' Twelve Int16 columns follow in pairs suffixed _1 to _6, one pair per index. The same
			' six-way suffix recurs in the Decimal and Int16 groups below, so index 3, for
			' example, appears in C_GGPeriodo_3, C_GGAnnoSol_3, C_Cos5_3, C_Spe5_3, C_Ded5_3,
			' C_Res5_3, C_Plus_3, Calc_C_3 and C_Tot_3.
			dcC_GGPeriodo_1 = New System.Data.DataColumn("C_GGPeriodo_1", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGPeriodo_1)
			dcC_GGAnnoSol_1 = New System.Data.DataColumn("C_GGAnnoSol_1", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGAnnoSol_1)
			dcC_GGPeriodo_2 = New System.Data.DataColumn("C_GGPeriodo_2", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGPeriodo_2)
			dcC_GGAnnoSol_2 = New System.Data.DataColumn("C_GGAnnoSol_2", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGAnnoSol_2)
			dcC_GGPeriodo_3 = New System.Data.DataColumn("C_GGPeriodo_3", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGPeriodo_3)
			dcC_GGAnnoSol_3 = New System.Data.DataColumn("C_GGAnnoSol_3", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGAnnoSol_3)
			dcC_GGPeriodo_4 = New System.Data.DataColumn("C_GGPeriodo_4", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGPeriodo_4)
			dcC_GGAnnoSol_4 = New System.Data.DataColumn("C_GGAnnoSol_4", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGAnnoSol_4)
			dcC_GGPeriodo_5 = New System.Data.DataColumn("C_GGPeriodo_5", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGPeriodo_5)
			dcC_GGAnnoSol_5 = New System.Data.DataColumn("C_GGAnnoSol_5", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGAnnoSol_5)
			dcC_GGPeriodo_6 = New System.Data.DataColumn("C_GGPeriodo_6", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGPeriodo_6)
			dcC_GGAnnoSol_6 = New System.Data.DataColumn("C_GGAnnoSol_6", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_GGAnnoSol_6)
			' Decimal columns keep exact base-10 values, so 1234.56 is stored without the binary
			' rounding a floating-point type would introduce. Each of the six indexes gets four
			' consecutive Decimal columns (Cos5, Spe5, Ded5, Res5), which makes 6 × 4 = 24 columns
			' ending at C_Res5_6.
			dcC_Cos5_1 = New System.Data.DataColumn("C_Cos5_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Cos5_1)
			dcC_Spe5_1 = New System.Data.DataColumn("C_Spe5_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Spe5_1)
			dcC_Ded5_1 = New System.Data.DataColumn("C_Ded5_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Ded5_1)
			dcC_Res5_1 = New System.Data.DataColumn("C_Res5_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Res5_1)
			dcC_Cos5_2 = New System.Data.DataColumn("C_Cos5_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Cos5_2)
			dcC_Spe5_2 = New System.Data.DataColumn("C_Spe5_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Spe5_2)
			dcC_Ded5_2 = New System.Data.DataColumn("C_Ded5_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Ded5_2)
			dcC_Res5_2 = New System.Data.DataColumn("C_Res5_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Res5_2)
			dcC_Cos5_3 = New System.Data.DataColumn("C_Cos5_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Cos5_3)
			dcC_Spe5_3 = New System.Data.DataColumn("C_Spe5_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Spe5_3)
			dcC_Ded5_3 = New System.Data.DataColumn("C_Ded5_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Ded5_3)
			dcC_Res5_3 = New System.Data.DataColumn("C_Res5_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Res5_3)
			dcC_Cos5_4 = New System.Data.DataColumn("C_Cos5_4", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Cos5_4)
			dcC_Spe5_4 = New System.Data.DataColumn("C_Spe5_4", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Spe5_4)
			dcC_Ded5_4 = New System.Data.DataColumn("C_Ded5_4", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Ded5_4)
			dcC_Res5_4 = New System.Data.DataColumn("C_Res5_4", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Res5_4)
			dcC_Cos5_5 = New System.Data.DataColumn("C_Cos5_5", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Cos5_5)
			dcC_Spe5_5 = New System.Data.DataColumn("C_Spe5_5", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Spe5_5)
			dcC_Ded5_5 = New System.Data.DataColumn("C_Ded5_5", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Ded5_5)
			dcC_Res5_5 = New System.Data.DataColumn("C_Res5_5", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Res5_5)
			dcC_Cos5_6 = New System.Data.DataColumn("C_Cos5_6", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Cos5_6)
			dcC_Spe5_6 = New System.Data.DataColumn("C_Spe5_6", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Spe5_6)
			dcC_Ded5_6 = New System.Data.DataColumn("C_Ded5_6", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Ded5_6)
			dcC_Res5_6 = New System.Data.DataColumn("C_Res5_6", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Res5_6)
			' Six more Decimal columns follow, one per index from _1 to _6. They come after all
			' the four-column sets rather than being interleaved with them, so their ordinals run
			' in one block after C_Res5_6.
			dcC_Plus_1 = New System.Data.DataColumn("C_Plus_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Plus_1)
			dcC_Plus_2 = New System.Data.DataColumn("C_Plus_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Plus_2)
			dcC_Plus_3 = New System.Data.DataColumn("C_Plus_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Plus_3)
			dcC_Plus_4 = New System.Data.DataColumn("C_Plus_4", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Plus_4)
			dcC_Plus_5 = New System.Data.DataColumn("C_Plus_5", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Plus_5)
			dcC_Plus_6 = New System.Data.DataColumn("C_Plus_6", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Plus_6)
			' These are per-index Int16 columns, one for each of _1 to _6. Like the other Int16
			' columns, they start as DBNull in a new row.
			dcCalc_C_1 = New System.Data.DataColumn("Calc_C_1", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalc_C_1)
			dcCalc_C_2 = New System.Data.DataColumn("Calc_C_2", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalc_C_2)
			dcCalc_C_3 = New System.Data.DataColumn("Calc_C_3", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalc_C_3)
			dcCalc_C_4 = New System.Data.DataColumn("Calc_C_4", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalc_C_4)
			dcCalc_C_5 = New System.Data.DataColumn("Calc_C_5", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalc_C_5)
			dcCalc_C_6 = New System.Data.DataColumn("Calc_C_6", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalc_C_6)
			' The C_r_c columns form a triangular block. Row r has r columns for r from 1 to 5
			' (C_1_1; C_2_1 and C_2_2; up to C_5_1 through C_5_5), while row 6 stops at C_6_5,
			' giving 1+2+3+4+5+5 = 20 Decimal columns. Code that loops over this block by row and
			' column must follow that shape: names such as C_6_6 or C_2_3 do not exist, and
			' looking them up in Columns returns Nothing.
			dcC_1_1 = New System.Data.DataColumn("C_1_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_1_1)
			dcC_2_1 = New System.Data.DataColumn("C_2_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_2_1)
			dcC_2_2 = New System.Data.DataColumn("C_2_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_2_2)
			dcC_3_1 = New System.Data.DataColumn("C_3_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_3_1)
			dcC_3_2 = New System.Data.DataColumn("C_3_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_3_2)
			dcC_3_3 = New System.Data.DataColumn("C_3_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_3_3)
			dcC_4_1 = New System.Data.DataColumn("C_4_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_4_1)
			dcC_4_2 = New System.Data.DataColumn("C_4_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_4_2)
			dcC_4_3 = New System.Data.DataColumn("C_4_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_4_3)
			dcC_4_4 = New System.Data.DataColumn("C_4_4", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_4_4)
			dcC_5_1 = New System.Data.DataColumn("C_5_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_5_1)
			dcC_5_2 = New System.Data.DataColumn("C_5_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_5_2)
			dcC_5_3 = New System.Data.DataColumn("C_5_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_5_3)
			dcC_5_4 = New System.Data.DataColumn("C_5_4", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_5_4)
			dcC_5_5 = New System.Data.DataColumn("C_5_5", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_5_5)
			dcC_6_1 = New System.Data.DataColumn("C_6_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_6_1)
			dcC_6_2 = New System.Data.DataColumn("C_6_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_6_2)
			dcC_6_3 = New System.Data.DataColumn("C_6_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_6_3)
			dcC_6_4 = New System.Data.DataColumn("C_6_4", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_6_4)
			dcC_6_5 = New System.Data.DataColumn("C_6_5", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_6_5)
			' These are six Decimal totals, one per index. They are plain stored values with no
			' Expression, so they do not update when other columns of the same index change.
			dcC_Tot_1 = New System.Data.DataColumn("C_Tot_1", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Tot_1)
			dcC_Tot_2 = New System.Data.DataColumn("C_Tot_2", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Tot_2)
			dcC_Tot_3 = New System.Data.DataColumn("C_Tot_3", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Tot_3)
			dcC_Tot_4 = New System.Data.DataColumn("C_Tot_4", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Tot_4)
			dcC_Tot_5 = New System.Data.DataColumn("C_Tot_5", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Tot_5)
			dcC_Tot_6 = New System.Data.DataColumn("C_Tot_6", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcC_Tot_6)
			' Two 60-character text columns follow. A 61-character value is refused on assignment
			' rather than cut down.
			dcC_Annota1 = New System.Data.DataColumn("C_Annota1", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcC_Annota1.MaxLength = 60
			Me.Columns.Add(dcC_Annota1)
			dcC_Annota2 = New System.Data.DataColumn("C_Annota2", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcC_Annota2.MaxLength = 60
			Me.Columns.Add(dcC_Annota2)
			' The schema returns to Int64 whole-number columns after the Decimal block. Several
			' names here reuse earlier prefixes (E24_Ires, E25_Ires, E7Magg, E8Magg), but they are
			' independent columns with their own storage, not aliases of E24, E25, E7 or E8.
			dcRipE23 = New System.Data.DataColumn("RipE23", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcRipE23)
			dcMaggDedNuoAss_Ires = New System.Data.DataColumn("MaggDedNuoAss_Ires", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcMaggDedNuoAss_Ires)
			dcRedditRideterm_Ires = New System.Data.DataColumn("RedditRideterm_Ires", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcRedditRideterm_Ires)
			dcE24_Ires = New System.Data.DataColumn("E24_Ires", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE24_Ires)
			dcE25_Ires = New System.Data.DataColumn("E25_Ires", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE25_Ires)
			dcE7Magg = New System.Data.DataColumn("E7Magg", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE7Magg)
			dcE7Magg_29 = New System.Data.DataColumn("E7Magg_29", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE7Magg_29)
			dcE8Magg = New System.Data.DataColumn("E8Magg", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE8Magg)
			dcE8Magg_29 = New System.Data.DataColumn("E8Magg_29", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE8Magg_29)
			dcH_ValBeniStr = New System.Data.DataColumn("H_ValBeniStr", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcH_ValBeniStr)
			' This is a single-character string column among numeric ones. It accepts only DBNull,
			' an empty string or exactly one character.
			dcEsenteIva = New System.Data.DataColumn("EsenteIva", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcEsenteIva.MaxLength = 1
			Me.Columns.Add(dcEsenteIva)
			dcVolAff = New System.Data.DataColumn("VolAff", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcVolAff)
			dcAltreOp = New System.Data.DataColumn("AltreOp", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcAltreOp)
			dcG17_StudiB = New System.Data.DataColumn("G17_StudiB", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcG17_StudiB)
			dcIva = New System.Data.DataColumn("Iva", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcIva)
			dcSplitPayment = New System.Data.DataColumn("SplitPayment", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcSplitPayment)
			dcIvaDiCuiAnniPrec = New System.Data.DataColumn("IvaDiCuiAnniPrec", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcIvaDiCuiAnniPrec)
			dcIvaDiCuiAnnoCorr = New System.Data.DataColumn("IvaDiCuiAnnoCorr", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcIvaDiCuiAnnoCorr)
			dcG19_StudiC = New System.Data.DataColumn("G19_StudiC", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcG19_StudiC)
			dcAltraIva = New System.Data.DataColumn("AltraIva", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcAltraIva)
			' These Int16 columns are added near the end, so their ordinals are high. Any reader
			' that works by position must account for them, and adding columns before them shifts
			' those ordinals.
			dcE2CUCausaleFlag = New System.Data.DataColumn("E2CUCausaleFlag", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE2CUCausaleFlag)
			dcE_Tipologia = New System.Data.DataColumn("E_Tipologia", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcE_Tipologia)
			' RedditoCPB_25 is a string of up to 18 characters rather than a number, so what it
			' holds is text, and arithmetic on it needs explicit parsing. RedditoCPB25 and
			' RedditoCPB_26, declared later, have the same type and length but are distinct
			' columns, and RedditoCPB_25 and RedditoCPB25 differ only by the underscore, so name
			' lookups must match that character exactly.
			dcRedditoCPB_25 = New System.Data.DataColumn("RedditoCPB_25", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcRedditoCPB_25.MaxLength = 18
			Me.Columns.Add(dcRedditoCPB_25)
			dcFlagE21 = New System.Data.DataColumn("FlagE21", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcFlagE21)
			dcAccettProposta = New System.Data.DataColumn("AccettProposta", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcAccettProposta.MaxLength = 1
			Me.Columns.Add(dcAccettProposta)
			' TassReddConc_Calc and TassReddConc_Combo are both Int16 and independent. The schema
			' derives neither from the other.
			dcTassReddConc_Calc = New System.Data.DataColumn("TassReddConc_Calc", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcTassReddConc_Calc)
			dcTassReddConc_Combo = New System.Data.DataColumn("TassReddConc_Combo", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcTassReddConc_Combo)
			dcP04Reddito = New System.Data.DataColumn("P04Reddito", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcP04Reddito)
			dcCP2ReddConcNM = New System.Data.DataColumn("CP2ReddConcNM", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2ReddConcNM)
			dcCP2ReddCPBNM = New System.Data.DataColumn("CP2ReddCPBNM", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2ReddCPBNM)
			dcCP2TassazioneNM = New System.Data.DataColumn("CP2TassazioneNM", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2TassazioneNM)
			dcSoggOutRegimeF = New System.Data.DataColumn("SoggOutRegimeF", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcSoggOutRegimeF.MaxLength = 1
			Me.Columns.Add(dcSoggOutRegimeF)
			dcCP2ReddConc = New System.Data.DataColumn("CP2ReddConc", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2ReddConc)
			dcCP2ReddCPB = New System.Data.DataColumn("CP2ReddCPB", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2ReddCPB)
			dcCP2Imponibile = New System.Data.DataColumn("CP2Imponibile", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2Imponibile)
			' CP2IndiceISA is the only Decimal column declared after the C_Tot group. Among its
			' Int16 and Int64 neighbours, it alone can hold a fractional value such as 8.75.
			dcCP2IndiceISA = New System.Data.DataColumn("CP2IndiceISA", GetType(System.Decimal), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2IndiceISA)
			' CP2Aliquota_Flag and CP2Aliquota are both Int16. The value column therefore keeps
			' whole numbers only, in the range -32768 to 32767.
			dcCP2Aliquota_Flag = New System.Data.DataColumn("CP2Aliquota_Flag", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2Aliquota_Flag)
			dcCP2Aliquota = New System.Data.DataColumn("CP2Aliquota", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2Aliquota)
			dcCP2Imposta = New System.Data.DataColumn("CP2Imposta", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2Imposta)
			dcCP2Imposta31 = New System.Data.DataColumn("CP2Imposta31", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP2Imposta31)
			dcCP3NumMod = New System.Data.DataColumn("CP3NumMod", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP3NumMod)
			dcCP3TotImp = New System.Data.DataColumn("CP3TotImp", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP3TotImp)
			' The CP8 group alternates Int16 columns prefixed Calc with Int64 amounts, such as
			' CalcCP8Plusvalenze before CP8Plusvalenze. The exception is CP8RedditiPartec, which
			' has no Calc partner in this schema.
			dcCalcCP8Plusvalenze = New System.Data.DataColumn("CalcCP8Plusvalenze", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalcCP8Plusvalenze)
			dcCP8Plusvalenze = New System.Data.DataColumn("CP8Plusvalenze", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP8Plusvalenze)
			dcCP8RedditiPartec = New System.Data.DataColumn("CP8RedditiPartec", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP8RedditiPartec)
			dcCalcCP8CessClie = New System.Data.DataColumn("CalcCP8CessClie", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalcCP8CessClie)
			dcCP8CessClie = New System.Data.DataColumn("CP8CessClie", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP8CessClie)
			dcCalcCP8Minusvalenze = New System.Data.DataColumn("CalcCP8Minusvalenze", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCalcCP8Minusvalenze)
			dcCP8Minusvalenze = New System.Data.DataColumn("CP8Minusvalenze", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP8Minusvalenze)
			dcCP9RedditConc = New System.Data.DataColumn("CP9RedditConc", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP9RedditConc)
			dcCP9Variazioni = New System.Data.DataColumn("CP9Variazioni", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP9Variazioni)
			dcCP9RedditoConcVar = New System.Data.DataColumn("CP9RedditoConcVar", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP9RedditoConcVar)
			dcCP9PerdNonComp = New System.Data.DataColumn("CP9PerdNonComp", GetType(System.Int64), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP9PerdNonComp)
			' Two Int16 columns are followed by a 4-character string. A value such as "12345" is
			' refused by the MaxLength of CP12Anno.
			dcCP12Cessazione = New System.Data.DataColumn("CP12Cessazione", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP12Cessazione)
			dcCP12Decadenza = New System.Data.DataColumn("CP12Decadenza", GetType(System.Int16), Nothing,System.Data.MappingType.Element )
			Me.Columns.Add(dcCP12Decadenza)
			dcCP12Anno = New System.Data.DataColumn("CP12Anno", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcCP12Anno.MaxLength = 4
			Me.Columns.Add(dcCP12Anno)
			dcRedditoCPB25 = New System.Data.DataColumn("RedditoCPB25", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcRedditoCPB25.MaxLength = 18
			Me.Columns.Add(dcRedditoCPB25)
			dcRedditoCPB_26 = New System.Data.DataColumn("RedditoCPB_26", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcRedditoCPB_26.MaxLength = 18
			Me.Columns.Add(dcRedditoCPB_26)
			' Sys_NumArc is a 3-character string that, unlike the two key columns above, has no
			' "PK" extended property, yet it is the third column of the constraint below. Its
			' nullability is therefore set by that constraint rather than by anything here.
			dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing,System.Data.MappingType.Element )
			dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(dcSys_NumArc)
			' Sys_Identity is generated by the table. AutoIncrement with seed 1 and step 1 gives
			' the first added row 1, the second 2 and the third 3, without the caller assigning a
			' value. AllowDBNull False keeps it from being cleared. The counter belongs to this
			' DataTable instance, so a fresh table starts again at 1.
			dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing,System.Data.MappingType.Element )
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(dcSys_Identity)
			' Sys_NumDic is non-null but has neither a default nor auto-increment, so every row
			' must receive an Int32 value before it is added to the table. Adding a row that
			' leaves it DBNull raises a NoNullAllowedException.
			dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing,System.Data.MappingType.Element )
			dcSys_NumDic.AllowDBNull = False
			Me.Columns.Add(dcSys_NumDic)

			' The final True passed to UniqueConstraint makes this constraint the table's primary
			' key over ChiavePadre, ChiaveCustom and Sys_NumArc together. It can reference the
			' three columns only because they were added first; placing it before any of their Add
			' calls would fail. Setting the primary key makes all three columns non-null, and with
			' constraints enforced a row repeating an existing triple is rejected. For example,
			' ("A1","01","001") and ("A1","01","002") can coexist, but a second ("A1","01","001")
			' cannot, and neither can a row whose Sys_NumArc is null.
			Constraints.Add(
			New System.Data.UniqueConstraint(
			"Uqc740_015", New DataColumn() {
				dcChiavePadre,
				dcChiaveCustom,
				dcSys_NumArc}, True))
		End Sub		
	End Class


#End Region

End Class

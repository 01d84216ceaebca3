' Defines the column schema of one table in a typed data set. InitClass creates 142 columns in a
' fixed order, assigns each one to its own dc-prefixed field, and then installs a primary-key
' constraint over three of them. The layout is 18 header columns, then four identical 30-column
' groups prefixed N1_ to N4_, then four trailing columns. String columns carry length limits that
' ADO.NET checks whenever a value is stored, numeric columns rely on the range of their type, and
' two Sys_ columns refuse nulls. All of this is set up by name on an empty table, so InitClass has
' to run once per table instance, before any row exists.
Option Strict Off
Option Explicit On

Partial Public Class ds740_187
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_187DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable



		''' <summary>
		''' Builds the whole schema in one pass: each column is created, configured and then added,
		''' and the unique constraint comes last because it can only refer to columns the table
		''' already owns. A second call on the same instance would fail, because Columns.Add raises
		''' DuplicateNameException for a name that is already present. Ordinals follow the order of
		''' the calls. FLAG is 0, ChiavePadre is 4, the N1_ group starts at 18, N2_ at 48, N3_ at 78
		''' and N4_ at 108, ForzaQuadro is 138 and Sys_NumDic is 141.
		''' </summary>
		Private Sub InitClass()

		  ' Every column is built with no expression (Nothing) and MappingType.Element, so it is a
		  ' plain stored value that is written as a child element when the data set is serialized
		  ' to XML.
		  Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  ' MaxLength only applies to string columns. Storing a longer string raises an
		  ' ArgumentException instead of truncating it, so here "AB" is rejected and "A" is
		  ' accepted.
		  Me.dcFLAG.MaxLength = 1
		  Me.Columns.Add(Me.dcFLAG)

		  ' DatVar allows 6 characters, while the N*_DatVarAna and N*_DatVarCar columns further
		  ' down allow 8. Values copied between them are not checked against each other here.
		  Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcDatVar.MaxLength = 6
		  Me.Columns.Add(Me.dcDatVar)

		  ' OraVar allows 4 characters, while the N*_OraVar* columns allow 6. Each column enforces
		  ' only its own limit.
		  Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcOraVar.MaxLength = 4
		  Me.Columns.Add(Me.dcOraVar)

		  ' FlagEdit has the same one-character limit as FLAG, but it is a separate column at
		  ' ordinal 3, and ADO.NET does not link the two.
		  Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcFlagEdit.MaxLength = 1
		  Me.Columns.Add(Me.dcFlagEdit)

		  ' ChiavePadre (ordinal 4) is the first of the three columns in the primary-key
		  ' constraint added at the end of this method. That constraint, not the extended
		  ' property, is what makes the column refuse nulls.
		  Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcChiavePadre.MaxLength = 4
		  ' The "PK" entry is only metadata in the column's ExtendedProperties and ADO.NET does
		  ' not enforce it. It marks ChiavePadre and ChiaveCustom, but not Sys_NumArc, which is
		  ' also part of the constraint below. Code that reads this property sees only those two
		  ' columns.
		  Me.dcChiavePadre.ExtendedProperties.Add( "PK" , True )
		  Me.Columns.Add(Me.dcChiavePadre)

		  ' ChiaveCustom (ordinal 5) is the second key column and is limited to 3 characters.
		  Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcChiaveCustom.MaxLength = 3
		  ' This is the same metadata marker as on ChiavePadre. ExtendedProperties.Add would throw
		  ' on a duplicate key, but each column here is freshly created, so each Add runs on an
		  ' empty collection.
		  Me.dcChiaveCustom.ExtendedProperties.Add( "PK" , True )
		  Me.Columns.Add(Me.dcChiaveCustom)

		  ' Calcolo is the only Int16 column, so it holds whole numbers from -32768 to 32767. A
		  ' value such as 40000 fails conversion and is rejected when stored.
		  Me.dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcCalcolo)

		  ' PassaH is another one-character string. Like every column without AllowDBNull set to
		  ' false, it accepts DBNull, so rows may leave it empty.
		  Me.dcPassaH = New System.Data.DataColumn("PassaH", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcPassaH.MaxLength = 1
		  Me.Columns.Add(Me.dcPassaH)

		  ' Codif allows 6 characters and DesAt allows 46. These are the two longest header
		  ' strings before the N1_ group.
		  Me.dcCodif = New System.Data.DataColumn("Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcCodif.MaxLength = 6
		  Me.Columns.Add(Me.dcCodif)

		  ' With 46 characters, DesAt is the longest column in the table. The next longest are the
		  ' IndRes and IndDom columns of each group, at 30.
		  Me.dcDesAt = New System.Data.DataColumn("DesAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcDesAt.MaxLength = 46
		  Me.Columns.Add(Me.dcDesAt)

		  ' RedImp and the other amount columns are Int64 and have no MaxLength, which has no
		  ' effect on numeric columns. Fractional values are converted to whole numbers when
		  ' stored.
		  Me.dcRedImp = New System.Data.DataColumn("RedImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcRedImp)

		  ' QuoAgev continues the Int64 columns. None of these header amounts has a default value
		  ' or an expression, so a new row holds DBNull until it is assigned.
		  Me.dcQuoAgev = New System.Data.DataColumn("QuoAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcQuoAgev)

		  ' PercTit is Decimal, with no precision or scale set here, so values keep whatever scale
		  ' they are given. 12.5 and 12.50 both store without rounding.
		  Me.dcPercTit = New System.Data.DataColumn("PercTit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcPercTit)

		  ' The five Tot* columns (ordinals 13 to 17) have the same suffixes as the five last
		  ' columns of each N*_ group: QuoImp, QuoDIT, QuoRit, QuoCre and DiCuiNoUti. ADO.NET
		  ' keeps no link between them, so nothing here makes a total equal the sum of the group
		  ' values.
		  Me.dcTotQuoImp = New System.Data.DataColumn("TotQuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcTotQuoImp)

		  Me.dcTotQuoDIT = New System.Data.DataColumn("TotQuoDIT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcTotQuoDIT)

		  Me.dcTotQuoRit = New System.Data.DataColumn("TotQuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcTotQuoRit)

		  Me.dcTotQuoCre = New System.Data.DataColumn("TotQuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcTotQuoCre)

		  Me.dcTotDiCuiNoUti = New System.Data.DataColumn("TotDiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcTotDiCuiNoUti)

		  ' The N1_ group starts here at ordinal 18 and runs for 30 columns to ordinal 47. The
		  ' N2_, N3_ and N4_ groups below repeat the same names, types, lengths and order, so the
		  ' same field in group k is at ordinal 18 + 30·(k−1) + offset. For example, N3_CodFis is
		  ' at 18 + 60 + 5 = 83.
		  Me.dcN1_CodAna = New System.Data.DataColumn("N1_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_CodAna.MaxLength = 12
		  Me.Columns.Add(Me.dcN1_CodAna)

		  ' Each group's variation stamps are two date/time string pairs of 8 and 6 characters:
		  ' DatVarAna/OraVarAna, then DatVarCar/OraVarCar. They are stored as text, so any
		  ' ordering among them is string ordering.
		  Me.dcN1_DatVarAna = New System.Data.DataColumn("N1_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_DatVarAna.MaxLength = 8
		  Me.Columns.Add(Me.dcN1_DatVarAna)

		  Me.dcN1_OraVarAna = New System.Data.DataColumn("N1_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_OraVarAna.MaxLength = 6
		  Me.Columns.Add(Me.dcN1_OraVarAna)

		  Me.dcN1_DatVarCar = New System.Data.DataColumn("N1_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_DatVarCar.MaxLength = 8
		  Me.Columns.Add(Me.dcN1_DatVarCar)

		  Me.dcN1_OraVarCar = New System.Data.DataColumn("N1_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_OraVarCar.MaxLength = 6
		  Me.Columns.Add(Me.dcN1_OraVarCar)

		  ' N1_CodFis allows 16 characters. Longer input raises an ArgumentException when assigned
		  ' rather than being cut short.
		  Me.dcN1_CodFis = New System.Data.DataColumn("N1_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_CodFis.MaxLength = 16
		  Me.Columns.Add(Me.dcN1_CodFis)

		  ' The name fields are capped at 20 characters for Cognome and 15 for Nome. Callers must
		  ' shorten longer values themselves, or the assignment throws.
		  Me.dcN1_Cognome = New System.Data.DataColumn("N1_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_Cognome.MaxLength = 20
		  Me.Columns.Add(Me.dcN1_Cognome)

		  Me.dcN1_Nome = New System.Data.DataColumn("N1_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_Nome.MaxLength = 15
		  Me.Columns.Add(Me.dcN1_Nome)

		  Me.dcN1_Telefono = New System.Data.DataColumn("N1_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_Telefono.MaxLength = 14
		  Me.Columns.Add(Me.dcN1_Telefono)

		  ' The birth, residence and domicile blocks each follow the same pattern: a 4-character
		  ' code, a 20-character name and a 2-character field. Residence and domicile then add a
		  ' 30-character and a 5-character field.
		  Me.dcN1_CodComN = New System.Data.DataColumn("N1_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_CodComN.MaxLength = 4
		  Me.Columns.Add(Me.dcN1_CodComN)

		  Me.dcN1_ComNas = New System.Data.DataColumn("N1_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_ComNas.MaxLength = 20
		  Me.Columns.Add(Me.dcN1_ComNas)

		  Me.dcN1_ProNas = New System.Data.DataColumn("N1_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_ProNas.MaxLength = 2
		  Me.Columns.Add(Me.dcN1_ProNas)

		  Me.dcN1_DatNas = New System.Data.DataColumn("N1_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_DatNas.MaxLength = 8
		  Me.Columns.Add(Me.dcN1_DatNas)

		  Me.dcN1_Sesso = New System.Data.DataColumn("N1_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_Sesso.MaxLength = 1
		  Me.Columns.Add(Me.dcN1_Sesso)

		  Me.dcN1_CodComR = New System.Data.DataColumn("N1_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_CodComR.MaxLength = 4
		  Me.Columns.Add(Me.dcN1_CodComR)

		  Me.dcN1_ComRes = New System.Data.DataColumn("N1_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_ComRes.MaxLength = 20
		  Me.Columns.Add(Me.dcN1_ComRes)

		  Me.dcN1_ProRes = New System.Data.DataColumn("N1_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_ProRes.MaxLength = 2
		  Me.Columns.Add(Me.dcN1_ProRes)

		  Me.dcN1_IndRes = New System.Data.DataColumn("N1_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_IndRes.MaxLength = 30
		  Me.Columns.Add(Me.dcN1_IndRes)

		  Me.dcN1_CapRes = New System.Data.DataColumn("N1_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_CapRes.MaxLength = 5
		  Me.Columns.Add(Me.dcN1_CapRes)

		  Me.dcN1_CodComD = New System.Data.DataColumn("N1_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_CodComD.MaxLength = 4
		  Me.Columns.Add(Me.dcN1_CodComD)

		  Me.dcN1_ComDom = New System.Data.DataColumn("N1_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_ComDom.MaxLength = 20
		  Me.Columns.Add(Me.dcN1_ComDom)

		  Me.dcN1_ProDom = New System.Data.DataColumn("N1_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_ProDom.MaxLength = 2
		  Me.Columns.Add(Me.dcN1_ProDom)

		  Me.dcN1_IndDom = New System.Data.DataColumn("N1_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_IndDom.MaxLength = 30
		  Me.Columns.Add(Me.dcN1_IndDom)

		  Me.dcN1_CapDom = New System.Data.DataColumn("N1_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN1_CapDom.MaxLength = 5
		  Me.Columns.Add(Me.dcN1_CapDom)

		  ' N1_Quota is Decimal, like PercTit, while the five amounts that follow are Int64. A
		  ' fractional share is therefore kept as is, and the amounts are whole numbers.
		  Me.dcN1_Quota = New System.Data.DataColumn("N1_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN1_Quota)

		  ' These five Int64 columns are the per-group counterparts of the Tot* header columns, in
		  ' the same suffix order.
		  Me.dcN1_QuoImp = New System.Data.DataColumn("N1_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN1_QuoImp)

		  Me.dcN1_QuoDIT = New System.Data.DataColumn("N1_QuoDIT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN1_QuoDIT)

		  Me.dcN1_QuoRit = New System.Data.DataColumn("N1_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN1_QuoRit)

		  Me.dcN1_QuoCre = New System.Data.DataColumn("N1_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN1_QuoCre)

		  Me.dcN1_DiCuiNoUti = New System.Data.DataColumn("N1_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN1_DiCuiNoUti)

		  ' The N2_ group starts at ordinal 48 and mirrors N1_ column for column, so a change to
		  ' one group's layout has to be repeated in all four to keep the ordinal arithmetic
		  ' valid.
		  Me.dcN2_CodAna = New System.Data.DataColumn("N2_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_CodAna.MaxLength = 12
		  Me.Columns.Add(Me.dcN2_CodAna)

		  Me.dcN2_DatVarAna = New System.Data.DataColumn("N2_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_DatVarAna.MaxLength = 8
		  Me.Columns.Add(Me.dcN2_DatVarAna)

		  Me.dcN2_OraVarAna = New System.Data.DataColumn("N2_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_OraVarAna.MaxLength = 6
		  Me.Columns.Add(Me.dcN2_OraVarAna)

		  Me.dcN2_DatVarCar = New System.Data.DataColumn("N2_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_DatVarCar.MaxLength = 8
		  Me.Columns.Add(Me.dcN2_DatVarCar)

		  Me.dcN2_OraVarCar = New System.Data.DataColumn("N2_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_OraVarCar.MaxLength = 6
		  Me.Columns.Add(Me.dcN2_OraVarCar)

		  Me.dcN2_CodFis = New System.Data.DataColumn("N2_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_CodFis.MaxLength = 16
		  Me.Columns.Add(Me.dcN2_CodFis)

		  Me.dcN2_Cognome = New System.Data.DataColumn("N2_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_Cognome.MaxLength = 20
		  Me.Columns.Add(Me.dcN2_Cognome)

		  Me.dcN2_Nome = New System.Data.DataColumn("N2_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_Nome.MaxLength = 15
		  Me.Columns.Add(Me.dcN2_Nome)

		  Me.dcN2_Telefono = New System.Data.DataColumn("N2_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_Telefono.MaxLength = 14
		  Me.Columns.Add(Me.dcN2_Telefono)

		  Me.dcN2_CodComN = New System.Data.DataColumn("N2_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_CodComN.MaxLength = 4
		  Me.Columns.Add(Me.dcN2_CodComN)

		  Me.dcN2_ComNas = New System.Data.DataColumn("N2_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_ComNas.MaxLength = 20
		  Me.Columns.Add(Me.dcN2_ComNas)

		  Me.dcN2_ProNas = New System.Data.DataColumn("N2_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_ProNas.MaxLength = 2
		  Me.Columns.Add(Me.dcN2_ProNas)

		  Me.dcN2_DatNas = New System.Data.DataColumn("N2_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_DatNas.MaxLength = 8
		  Me.Columns.Add(Me.dcN2_DatNas)

		  Me.dcN2_Sesso = New System.Data.DataColumn("N2_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_Sesso.MaxLength = 1
		  Me.Columns.Add(Me.dcN2_Sesso)

		  Me.dcN2_CodComR = New System.Data.DataColumn("N2_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_CodComR.MaxLength = 4
		  Me.Columns.Add(Me.dcN2_CodComR)

		  Me.dcN2_ComRes = New System.Data.DataColumn("N2_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_ComRes.MaxLength = 20
		  Me.Columns.Add(Me.dcN2_ComRes)

		  Me.dcN2_ProRes = New System.Data.DataColumn("N2_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_ProRes.MaxLength = 2
		  Me.Columns.Add(Me.dcN2_ProRes)

		  Me.dcN2_IndRes = New System.Data.DataColumn("N2_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_IndRes.MaxLength = 30
		  Me.Columns.Add(Me.dcN2_IndRes)

		  Me.dcN2_CapRes = New System.Data.DataColumn("N2_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_CapRes.MaxLength = 5
		  Me.Columns.Add(Me.dcN2_CapRes)

		  Me.dcN2_CodComD = New System.Data.DataColumn("N2_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_CodComD.MaxLength = 4
		  Me.Columns.Add(Me.dcN2_CodComD)

		  Me.dcN2_ComDom = New System.Data.DataColumn("N2_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_ComDom.MaxLength = 20
		  Me.Columns.Add(Me.dcN2_ComDom)

		  Me.dcN2_ProDom = New System.Data.DataColumn("N2_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_ProDom.MaxLength = 2
		  Me.Columns.Add(Me.dcN2_ProDom)

		  Me.dcN2_IndDom = New System.Data.DataColumn("N2_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_IndDom.MaxLength = 30
		  Me.Columns.Add(Me.dcN2_IndDom)

		  Me.dcN2_CapDom = New System.Data.DataColumn("N2_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN2_CapDom.MaxLength = 5
		  Me.Columns.Add(Me.dcN2_CapDom)

		  Me.dcN2_Quota = New System.Data.DataColumn("N2_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN2_Quota)

		  Me.dcN2_QuoImp = New System.Data.DataColumn("N2_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN2_QuoImp)

		  Me.dcN2_QuoDIT = New System.Data.DataColumn("N2_QuoDIT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN2_QuoDIT)

		  Me.dcN2_QuoRit = New System.Data.DataColumn("N2_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN2_QuoRit)

		  Me.dcN2_QuoCre = New System.Data.DataColumn("N2_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN2_QuoCre)

		  Me.dcN2_DiCuiNoUti = New System.Data.DataColumn("N2_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN2_DiCuiNoUti)

		  ' The N3_ group starts at ordinal 78, with the same 30-column layout.
		  Me.dcN3_CodAna = New System.Data.DataColumn("N3_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_CodAna.MaxLength = 12
		  Me.Columns.Add(Me.dcN3_CodAna)

		  Me.dcN3_DatVarAna = New System.Data.DataColumn("N3_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_DatVarAna.MaxLength = 8
		  Me.Columns.Add(Me.dcN3_DatVarAna)

		  Me.dcN3_OraVarAna = New System.Data.DataColumn("N3_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_OraVarAna.MaxLength = 6
		  Me.Columns.Add(Me.dcN3_OraVarAna)

		  Me.dcN3_DatVarCar = New System.Data.DataColumn("N3_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_DatVarCar.MaxLength = 8
		  Me.Columns.Add(Me.dcN3_DatVarCar)

		  Me.dcN3_OraVarCar = New System.Data.DataColumn("N3_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_OraVarCar.MaxLength = 6
		  Me.Columns.Add(Me.dcN3_OraVarCar)

		  Me.dcN3_CodFis = New System.Data.DataColumn("N3_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_CodFis.MaxLength = 16
		  Me.Columns.Add(Me.dcN3_CodFis)

		  Me.dcN3_Cognome = New System.Data.DataColumn("N3_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_Cognome.MaxLength = 20
		  Me.Columns.Add(Me.dcN3_Cognome)

		  Me.dcN3_Nome = New System.Data.DataColumn("N3_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_Nome.MaxLength = 15
		  Me.Columns.Add(Me.dcN3_Nome)

		  Me.dcN3_Telefono = New System.Data.DataColumn("N3_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_Telefono.MaxLength = 14
		  Me.Columns.Add(Me.dcN3_Telefono)

		  Me.dcN3_CodComN = New System.Data.DataColumn("N3_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_CodComN.MaxLength = 4
		  Me.Columns.Add(Me.dcN3_CodComN)

		  Me.dcN3_ComNas = New System.Data.DataColumn("N3_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_ComNas.MaxLength = 20
		  Me.Columns.Add(Me.dcN3_ComNas)

		  Me.dcN3_ProNas = New System.Data.DataColumn("N3_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_ProNas.MaxLength = 2
		  Me.Columns.Add(Me.dcN3_ProNas)

		  Me.dcN3_DatNas = New System.Data.DataColumn("N3_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_DatNas.MaxLength = 8
		  Me.Columns.Add(Me.dcN3_DatNas)

		  Me.dcN3_Sesso = New System.Data.DataColumn("N3_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_Sesso.MaxLength = 1
		  Me.Columns.Add(Me.dcN3_Sesso)

		  Me.dcN3_CodComR = New System.Data.DataColumn("N3_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_CodComR.MaxLength = 4
		  Me.Columns.Add(Me.dcN3_CodComR)

		  Me.dcN3_ComRes = New System.Data.DataColumn("N3_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_ComRes.MaxLength = 20
		  Me.Columns.Add(Me.dcN3_ComRes)

		  Me.dcN3_ProRes = New System.Data.DataColumn("N3_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_ProRes.MaxLength = 2
		  Me.Columns.Add(Me.dcN3_ProRes)

		  Me.dcN3_IndRes = New System.Data.DataColumn("N3_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_IndRes.MaxLength = 30
		  Me.Columns.Add(Me.dcN3_IndRes)

		  Me.dcN3_CapRes = New System.Data.DataColumn("N3_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_CapRes.MaxLength = 5
		  Me.Columns.Add(Me.dcN3_CapRes)

		  Me.dcN3_CodComD = New System.Data.DataColumn("N3_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_CodComD.MaxLength = 4
		  Me.Columns.Add(Me.dcN3_CodComD)

		  Me.dcN3_ComDom = New System.Data.DataColumn("N3_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_ComDom.MaxLength = 20
		  Me.Columns.Add(Me.dcN3_ComDom)

		  Me.dcN3_ProDom = New System.Data.DataColumn("N3_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_ProDom.MaxLength = 2
		  Me.Columns.Add(Me.dcN3_ProDom)

		  Me.dcN3_IndDom = New System.Data.DataColumn("N3_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_IndDom.MaxLength = 30
		  Me.Columns.Add(Me.dcN3_IndDom)

		  Me.dcN3_CapDom = New System.Data.DataColumn("N3_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN3_CapDom.MaxLength = 5
		  Me.Columns.Add(Me.dcN3_CapDom)

		  Me.dcN3_Quota = New System.Data.DataColumn("N3_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN3_Quota)

		  Me.dcN3_QuoImp = New System.Data.DataColumn("N3_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN3_QuoImp)

		  Me.dcN3_QuoDIT = New System.Data.DataColumn("N3_QuoDIT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN3_QuoDIT)

		  Me.dcN3_QuoRit = New System.Data.DataColumn("N3_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN3_QuoRit)

		  Me.dcN3_QuoCre = New System.Data.DataColumn("N3_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN3_QuoCre)

		  Me.dcN3_DiCuiNoUti = New System.Data.DataColumn("N3_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN3_DiCuiNoUti)

		  ' The N4_ group starts at ordinal 108 and ends at ordinal 137 with N4_DiCuiNoUti. It is
		  ' the last repeated group.
		  Me.dcN4_CodAna = New System.Data.DataColumn("N4_CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_CodAna.MaxLength = 12
		  Me.Columns.Add(Me.dcN4_CodAna)

		  Me.dcN4_DatVarAna = New System.Data.DataColumn("N4_DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_DatVarAna.MaxLength = 8
		  Me.Columns.Add(Me.dcN4_DatVarAna)

		  Me.dcN4_OraVarAna = New System.Data.DataColumn("N4_OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_OraVarAna.MaxLength = 6
		  Me.Columns.Add(Me.dcN4_OraVarAna)

		  Me.dcN4_DatVarCar = New System.Data.DataColumn("N4_DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_DatVarCar.MaxLength = 8
		  Me.Columns.Add(Me.dcN4_DatVarCar)

		  Me.dcN4_OraVarCar = New System.Data.DataColumn("N4_OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_OraVarCar.MaxLength = 6
		  Me.Columns.Add(Me.dcN4_OraVarCar)

		  Me.dcN4_CodFis = New System.Data.DataColumn("N4_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_CodFis.MaxLength = 16
		  Me.Columns.Add(Me.dcN4_CodFis)

		  Me.dcN4_Cognome = New System.Data.DataColumn("N4_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_Cognome.MaxLength = 20
		  Me.Columns.Add(Me.dcN4_Cognome)

		  Me.dcN4_Nome = New System.Data.DataColumn("N4_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_Nome.MaxLength = 15
		  Me.Columns.Add(Me.dcN4_Nome)

		  Me.dcN4_Telefono = New System.Data.DataColumn("N4_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_Telefono.MaxLength = 14
		  Me.Columns.Add(Me.dcN4_Telefono)

		  Me.dcN4_CodComN = New System.Data.DataColumn("N4_CodComN", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_CodComN.MaxLength = 4
		  Me.Columns.Add(Me.dcN4_CodComN)

		  Me.dcN4_ComNas = New System.Data.DataColumn("N4_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_ComNas.MaxLength = 20
		  Me.Columns.Add(Me.dcN4_ComNas)

		  Me.dcN4_ProNas = New System.Data.DataColumn("N4_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_ProNas.MaxLength = 2
		  Me.Columns.Add(Me.dcN4_ProNas)

		  Me.dcN4_DatNas = New System.Data.DataColumn("N4_DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_DatNas.MaxLength = 8
		  Me.Columns.Add(Me.dcN4_DatNas)

		  Me.dcN4_Sesso = New System.Data.DataColumn("N4_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_Sesso.MaxLength = 1
		  Me.Columns.Add(Me.dcN4_Sesso)

		  Me.dcN4_CodComR = New System.Data.DataColumn("N4_CodComR", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_CodComR.MaxLength = 4
		  Me.Columns.Add(Me.dcN4_CodComR)

		  Me.dcN4_ComRes = New System.Data.DataColumn("N4_ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_ComRes.MaxLength = 20
		  Me.Columns.Add(Me.dcN4_ComRes)

		  Me.dcN4_ProRes = New System.Data.DataColumn("N4_ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_ProRes.MaxLength = 2
		  Me.Columns.Add(Me.dcN4_ProRes)

		  Me.dcN4_IndRes = New System.Data.DataColumn("N4_IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_IndRes.MaxLength = 30
		  Me.Columns.Add(Me.dcN4_IndRes)

		  Me.dcN4_CapRes = New System.Data.DataColumn("N4_CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_CapRes.MaxLength = 5
		  Me.Columns.Add(Me.dcN4_CapRes)

		  Me.dcN4_CodComD = New System.Data.DataColumn("N4_CodComD", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_CodComD.MaxLength = 4
		  Me.Columns.Add(Me.dcN4_CodComD)

		  Me.dcN4_ComDom = New System.Data.DataColumn("N4_ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_ComDom.MaxLength = 20
		  Me.Columns.Add(Me.dcN4_ComDom)

		  Me.dcN4_ProDom = New System.Data.DataColumn("N4_ProDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_ProDom.MaxLength = 2
		  Me.Columns.Add(Me.dcN4_ProDom)

		  Me.dcN4_IndDom = New System.Data.DataColumn("N4_IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_IndDom.MaxLength = 30
		  Me.Columns.Add(Me.dcN4_IndDom)

		  Me.dcN4_CapDom = New System.Data.DataColumn("N4_CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcN4_CapDom.MaxLength = 5
		  Me.Columns.Add(Me.dcN4_CapDom)

		  ' N4_Quota is at ordinal 108 + 24 = 132, the same offset of 24 that each Quota column
		  ' has within its group.
		  Me.dcN4_Quota = New System.Data.DataColumn("N4_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN4_Quota)

		  Me.dcN4_QuoImp = New System.Data.DataColumn("N4_QuoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN4_QuoImp)

		  Me.dcN4_QuoDIT = New System.Data.DataColumn("N4_QuoDIT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN4_QuoDIT)

		  Me.dcN4_QuoRit = New System.Data.DataColumn("N4_QuoRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN4_QuoRit)

		  Me.dcN4_QuoCre = New System.Data.DataColumn("N4_QuoCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN4_QuoCre)

		  Me.dcN4_DiCuiNoUti = New System.Data.DataColumn("N4_DiCuiNoUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
		  Me.Columns.Add(Me.dcN4_DiCuiNoUti)

		  ' ForzaQuadro (ordinal 138) is the first of the four trailing columns and is a
		  ' one-character string that may be null.
		  Me.dcForzaQuadro = New System.Data.DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcForzaQuadro.MaxLength = 1
		  Me.Columns.Add(Me.dcForzaQuadro)

		  ' Sys_NumArc (ordinal 139, 3 characters) is the third column of the primary key. It has
		  ' no PK extended property, but the constraint below still makes it non-nullable and part
		  ' of the uniqueness check.
		  Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
		  Me.dcSys_NumArc.MaxLength = 3
		  Me.Columns.Add(Me.dcSys_NumArc)

		  ' Sys_Identity (ordinal 140) is an Int32 that the table fills in itself for rows added
		  ' without a value.
		  Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
		  ' A row cannot be accepted with Sys_Identity set to DBNull. Auto-increment normally
		  ' supplies a value before that check.
		  Me.dcSys_Identity.AllowDBNull = false
		  ' With seed 1 and step 1, rows added to a fresh table without an explicit value receive
		  ' 1, 2, 3 and so on, in the order they are created.
		  Me.dcSys_Identity.AutoIncrement = true
		  ' The seed and step only matter while AutoIncrement is true. A step of 1 means values go
		  ' up and never repeat among generated rows.
		  Me.dcSys_Identity.AutoIncrementSeed = 1
		  Me.dcSys_Identity.AutoIncrementStep = 1
		  Me.Columns.Add(Me.dcSys_Identity)

		  ' Sys_NumDic (ordinal 141), the last column, is an Int32 with no default and no
		  ' auto-increment.
		  Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
		  ' Because Sys_NumDic has no default, a row added without setting it raises
		  ' NoNullAllowedException. Every caller that creates rows must assign it explicitly.
		  Me.dcSys_NumDic.AllowDBNull = false
		  Me.Columns.Add(Me.dcSys_NumDic)


        ' The final True marks this constraint as the primary key. Adding it makes ChiavePadre,
        ' ChiaveCustom and Sys_NumArc the table's PrimaryKey and forces all three to refuse nulls.
        ' Uniqueness applies to the combination, so ("A","1","1") and ("A","1","2") can coexist,
        ' but a second ("A","1","1") raises ConstraintException. String comparison follows the
        ' table's CaseSensitive setting. The constraint is added last, because it can only refer
        ' to columns already in the table.
        Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_187", new System.Data.DataColumn() {Me.dcChiavePadre,Me.dcChiaveCustom,Me.dcSys_NumArc} , True))
		End Sub


	End Class

End Class

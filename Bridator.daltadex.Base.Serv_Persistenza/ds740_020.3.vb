Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
	Inherits DataSetBase

	Partial Public Class _740_020DataTable
		Inherits DataTableBase


		''' <summary>
		''' Builds every column and then the key constraint. Columns.Add assigns ordinals in call
		''' order, so the order here fixes each column's index in the table. Inserting a column in
		''' the middle shifts the index of every column after it, and any caller that reads columns
		''' by position will then read the wrong one.
		''' </summary>
		Private Sub InitClass()
			'FLAG
			Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
			' A one-character limit. Assigning a longer string to this column throws an
			' ArgumentException instead of truncating the value.
			Me.dcFLAG.MaxLength = 1
			' FLAG is the first column InitClass adds. Positions in these comments count from zero
			' over the columns added here, which matches the table ordinal if the table had no
			' columns before, so FLAG is position 0. Every column in this method is built with
			' MappingType.Element and a Nothing expression. Each value is therefore stored, not
			' computed, and WriteXml writes it as a child element named after the column, leaving
			' the element out when the value is DBNull.
			Me.Columns.Add(Me.dcFLAG)
			'DatVar
			Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
			' Assigning a string longer than six characters throws. The limit is checked on
			' assignment, not on save.
			Me.dcDatVar.MaxLength = 6
			' DatVar is position 1. A value such as "ABCDEF" fits exactly, and a seventh character
			' is rejected. An empty string has length zero and is accepted. It stays distinct from
			' DBNull, which is what DatVar holds in a row made by NewRow until something is
			' assigned, because no DefaultValue is set.
			Me.Columns.Add(Me.dcDatVar)
			'OraVar
			Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
			' Limited to four characters, enforced the same way as DatVar.
			Me.dcOraVar.MaxLength = 4
			' OraVar is position 2. No column in this method is given a DefaultValue, so reading
			' any of them from a fresh row returns DBNull.Value rather than an empty string or
			' zero. Sys_Identity is the one exception, because it is numbered automatically. Code
			' that turns the value into a String or a number has to handle DBNull first.
			Me.Columns.Add(Me.dcOraVar)
			'FlagEdit
			Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
			' FlagEdit is position 3. With MaxLength 1 the column takes one character or an empty
			' string. A source value of two or more characters has to be shortened by the caller,
			' because the table rejects it instead of cutting it down.
			Me.dcFlagEdit.MaxLength = 1
			' Columns.Add throws DuplicateNameException when the table already holds a column with
			' the same name. InitClass can therefore run only once on a table instance. A second
			' call would stop at the first Columns.Add, for FLAG, after dcFLAG had already been
			' pointed at a new column that never joins the table.
			Me.Columns.Add(Me.dcFlagEdit)
			'ChiavePadre
			Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
			' Key column. The four-character limit is enforced on assignment, and after the
			' constraint below it may no longer be null.
			Me.dcChiavePadre.MaxLength = 4
			' The "PK" entry is metadata only, and ADO.NET itself does not act on it. Uniqueness
			' comes from the UniqueConstraint added at the end of InitClass.
			Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
			' ChiavePadre is position 4. The object held in dcChiavePadre is passed to the
			' UniqueConstraint at the end, so the field must still refer to the column added here
			' when that line runs. A DataColumn that is not in this table's Columns cannot be part
			' of this table's constraint.
			Me.Columns.Add(Me.dcChiavePadre)
			'ChiaveCustom
			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
			' Key column limited to three characters. After the constraint below it may no longer
			' be null.
			Me.dcChiaveCustom.MaxLength = 3
			' Same "PK" marker as ChiavePadre. It is metadata only and has no effect on how the
			' table enforces keys.
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			' ChiaveCustom is position 5. With the four-character ChiavePadre and the
			' three-character Sys_NumArc it makes up the key, so the widest key is four, three and
			' three characters, for example ("AB12", "X01", "001"). A longer part throws on
			' assignment, before the key is compared with other rows.
			Me.Columns.Add(Me.dcChiaveCustom)
			'Provenienza
			Me.dcProvenienza = New DataColumn("Provenienza", GetType(Short), Nothing, MappingType.Element)
			' Short columns accept values from -32768 to 32767. A larger value fails conversion
			' when assigned.
			Me.Columns.Add(Me.dcProvenienza)
			'Provenienza2
			Me.dcProvenienza2 = New DataColumn("Provenienza2", GetType(Short), Nothing, MappingType.Element)
			' Provenienza2 is position 7 and has the same Short type as Provenienza. Values read
			' back are boxed Int16, so DirectCast to Integer or Long fails at run time, while
			' CShort, CInt or CType convert them. A DBNull in either column makes all of these
			' conversions fail.
			Me.Columns.Add(Me.dcProvenienza2)
			'ForzaQuadro
			Me.dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(String), Nothing, MappingType.Element)
			Me.dcForzaQuadro.MaxLength = 1
			' ForzaQuadro is position 8. It is the third one-character string column after FLAG
			' and FlagEdit, and the same rule holds: one character or an empty string is accepted,
			' and anything longer throws when assigned.
			Me.Columns.Add(Me.dcForzaQuadro)
			'DatiModCU
			Me.dcDatiModCU = New DataColumn("DatiModCU", GetType(Short), Nothing, MappingType.Element)
			' DatiModCU is position 9. DatiModCU_II is added much later, at position 300, so code
			' that walks the columns by ordinal reaches the two 291 positions apart.
			Me.Columns.Add(Me.dcDatiModCU)
			'Calc_C
			Me.dcCalc_C = New DataColumn("Calc_C", GetType(Short), Nothing, MappingType.Element)
			' Calc_C is position 10. Short columns, like the string columns, start as DBNull in a
			' new row and not as 0, so arithmetic on an unassigned Calc_C must first decide what
			' DBNull stands for.
			Me.Columns.Add(Me.dcCalc_C)
			'C_RienIT
			Me.dcC_RienIT = New DataColumn("C_RienIT", GetType(Short), Nothing, MappingType.Element)
			' C_RienIT is position 11. It closes the twelve header columns, positions 0 to 11,
			' that come before the first repeating group.
			Me.Columns.Add(Me.dcC_RienIT)
			'C1_CodPen
			Me.dcC1_CodPen = New DataColumn("C1_CodPen", GetType(Short), Nothing, MappingType.Element)
			' Start of the C1 group. The next twenty columns, through C1_DaCU, set the layout that
			' C2, C3 and R4 to R30 repeat.
			Me.Columns.Add(Me.dcC1_CodPen)
			'C1_TfrAssente
			Me.dcC1_TfrAssente = New DataColumn("C1_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			' TfrAssente is offset 1 inside a group, which is position 13 in C1. C1 to C3 and R4
			' to R30 all repeat the same twenty names in the same order, so any group column sits
			' at its group's CodPen position plus a fixed offset, from 0 for CodPen to 19 for
			' DaCU.
			Me.Columns.Add(Me.dcC1_TfrAssente)
			'C1_AzzGG
			Me.dcC1_AzzGG = New DataColumn("C1_AzzGG", GetType(String), Nothing, MappingType.Element)
			' Stored as a one-character string rather than a number, unlike the GGTot day count
			' that follows it.
			Me.dcC1_AzzGG.MaxLength = 1
			' AzzGG is offset 2, position 14 in C1. AzzGG and DaCU at offset 19 are the only
			' String columns in a group. The other eighteen are six Short columns and twelve Long
			' columns.
			Me.Columns.Add(Me.dcC1_AzzGG)
			'C1_GGTot
			Me.dcC1_GGTot = New DataColumn("C1_GGTot", GetType(Short), Nothing, MappingType.Element)
			' GGTot is offset 3, position 15 in C1. The table enforces only the Short range here,
			' so a count of 400 or a negative count is stored without complaint. Any narrower
			' limit has to be checked by the code that writes the value.
			Me.Columns.Add(Me.dcC1_GGTot)
			'C1_Redd
			Me.dcC1_Redd = New DataColumn("C1_Redd", GetType(Long), Nothing, MappingType.Element)
			' Amounts use Long columns, while codes and day counts use Short. Moving an amount to
			' Short would cap it at 32767.
			Me.Columns.Add(Me.dcC1_Redd)
			'C1_ReddEsteri
			Me.dcC1_ReddEsteri = New DataColumn("C1_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			' ReddEsteri is offset 5, position 17 in C1. It is Short, while Redd before it and
			' Riten after it are Long, so the value here must lie between -32768 and 32767, and
			' assigning a larger number fails.
			Me.Columns.Add(Me.dcC1_ReddEsteri)
			'C1_Riten
			Me.dcC1_Riten = New DataColumn("C1_Riten", GetType(Long), Nothing, MappingType.Element)
			' Riten is offset 6, position 18 in C1. It opens a run of six adjacent Long columns,
			' offsets 6 to 11, from Riten through AccCor. A Long holds whole numbers up to
			' 9223372036854775807.
			Me.Columns.Add(Me.dcC1_Riten)
			'C1_RITA
			Me.dcC1_RITA = New DataColumn("C1_RITA", GetType(Long), Nothing, MappingType.Element)
			' RITA is offset 7, position 19 in C1. Unassigned amounts are DBNull, and
			' DataTable.Compute("Sum(C1_RITA)", "") skips those rows. A loop that adds up row
			' values by hand has to deal with DBNull itself.
			Me.Columns.Add(Me.dcC1_RITA)
			'C1_AddReg
			Me.dcC1_AddReg = New DataColumn("C1_AddReg", GetType(Long), Nothing, MappingType.Element)
			' AddReg is offset 8, position 20 in C1. No column in this table has an Expression, so
			' no value is computed from another. The C5 columns TotRiten, TotAddReg, TotAcc,
			' TotSaldoAddCom and TotAccCor share name parts with the group columns, but the schema
			' creates no link between them.
			Me.Columns.Add(Me.dcC1_AddReg)
			'C1_Acc
			Me.dcC1_Acc = New DataColumn("C1_Acc", GetType(Long), Nothing, MappingType.Element)
			' Acc is offset 9, position 21 in C1. C7, C8, C8B and C8C use the longer names Acconto
			' and AccontoCor for Long columns in the same place, so a name lookup built from the
			' group suffixes Acc and AccCor does not match them.
			Me.Columns.Add(Me.dcC1_Acc)
			'C1_SaldoAddCom
			Me.dcC1_SaldoAddCom = New DataColumn("C1_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			' SaldoAddCom is offset 10, position 22 in C1. The same suffix appears in C7, C8, C8B
			' and C8C, and as TotSaldoAddCom in C5 and C9. Each of these is a separate column.
			Me.Columns.Add(Me.dcC1_SaldoAddCom)
			'C1_AccCor
			Me.dcC1_AccCor = New DataColumn("C1_AccCor", GetType(Long), Nothing, MappingType.Element)
			' AccCor is offset 11, position 23 in C1. It closes the run of Long columns that began
			' with Riten at offset 6.
			Me.Columns.Add(Me.dcC1_AccCor)
			'C1_CodTra390
			Me.dcC1_CodTra390 = New DataColumn("C1_CodTra390", GetType(Short), Nothing, MappingType.Element)
			' CodTra390 is offset 12, position 24 in C1. It is Short and holds values within the
			' Short range, while Tra391, which follows, is Long.
			Me.Columns.Add(Me.dcC1_CodTra390)
			'C1_Tra391
			Me.dcC1_Tra391 = New DataColumn("C1_Tra391", GetType(Long), Nothing, MappingType.Element)
			' Tra391 is offset 13, position 25 in C1. The suffix also appears in C5_Tra391 and
			' C14_Tra391, each a separate Long column with its own value.
			Me.Columns.Add(Me.dcC1_Tra391)
			'C1_QuoReddEse
			Me.dcC1_QuoReddEse = New DataColumn("C1_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			' QuoReddEse is offset 14, position 26 in C1. C5 names its counterpart
			' C5_TotQuoReddEse, and C14 names it C14QuoReddEse with no underscore.
			Me.Columns.Add(Me.dcC1_QuoReddEse)
			'C1_Ese463
			Me.dcC1_Ese463 = New DataColumn("C1_Ese463", GetType(Long), Nothing, MappingType.Element)
			' Ese463 is offset 15, position 27 in C1. Ese463, RedLav721 and Bonus723 are the
			' group's last three Long columns, at offsets 15 to 17.
			Me.Columns.Add(Me.dcC1_Ese463)
			'C1_RedLav721
			Me.dcC1_RedLav721 = New DataColumn("C1_RedLav721", GetType(Long), Nothing, MappingType.Element)
			' RedLav721 is offset 16, position 28 in C1. The same suffix appears in C5_RedLav721
			' and C14_RedLav721.
			Me.Columns.Add(Me.dcC1_RedLav721)
			'C1_Bonus723
			Me.dcC1_Bonus723 = New DataColumn("C1_Bonus723", GetType(Long), Nothing, MappingType.Element)
			' Bonus723 is offset 17, position 29 in C1, the last Long column in the group.
			Me.Columns.Add(Me.dcC1_Bonus723)
			'C1_GGBonus726
			Me.dcC1_GGBonus726 = New DataColumn("C1_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			' GGBonus726 is offset 18, position 30 in C1. It is Short like GGTot, and only DaCU
			' comes after it in the group.
			Me.Columns.Add(Me.dcC1_GGBonus726)
			'C1_DaCU
			Me.dcC1_DaCU = New DataColumn("C1_DaCU", GetType(String), Nothing, MappingType.Element)
			' One-character string. It is the last column of the C1 group, so C2_CodPen follows it
			' directly.
			Me.dcC1_DaCU.MaxLength = 1
			' C1_DaCU is offset 19, position 31. C1 therefore covers positions 12 to 31, twenty
			' ordinals, which is the width every later group keeps.
			Me.Columns.Add(Me.dcC1_DaCU)
			'C2_CodPen
			Me.dcC2_CodPen = New DataColumn("C2_CodPen", GetType(Short), Nothing, MappingType.Element)
			' C2 starts at position 32, which is 12 plus the group width of 20. From the fixed
			' offsets, C2_Redd at offset 4 sits at 36, and C2_DaCU at offset 19 sits at 51.
			Me.Columns.Add(Me.dcC2_CodPen)
			'C2_TfrAssente
			Me.dcC2_TfrAssente = New DataColumn("C2_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_TfrAssente)
			'C2_AzzGG
			Me.dcC2_AzzGG = New DataColumn("C2_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcC2_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcC2_AzzGG)
			'C2_GGTot
			Me.dcC2_GGTot = New DataColumn("C2_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_GGTot)
			'C2_Redd
			Me.dcC2_Redd = New DataColumn("C2_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_Redd)
			'C2_ReddEsteri
			Me.dcC2_ReddEsteri = New DataColumn("C2_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			' C2_ReddEsteri is position 37, which is 32 + 5. As in C1 it is Short between two Long
			' amounts.
			Me.Columns.Add(Me.dcC2_ReddEsteri)
			'C2_Riten
			Me.dcC2_Riten = New DataColumn("C2_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_Riten)
			'C2_RITA
			Me.dcC2_RITA = New DataColumn("C2_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_RITA)
			'C2_AddReg
			Me.dcC2_AddReg = New DataColumn("C2_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_AddReg)
			'C2_Acc
			Me.dcC2_Acc = New DataColumn("C2_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_Acc)
			'C2_SaldoAddCom
			Me.dcC2_SaldoAddCom = New DataColumn("C2_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_SaldoAddCom)
			'C2_AccCor
			Me.dcC2_AccCor = New DataColumn("C2_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_AccCor)
			'C2_CodTra390
			Me.dcC2_CodTra390 = New DataColumn("C2_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_CodTra390)
			'C2_Tra391
			Me.dcC2_Tra391 = New DataColumn("C2_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_Tra391)
			'C2_QuoReddEse
			Me.dcC2_QuoReddEse = New DataColumn("C2_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_QuoReddEse)
			'C2_Ese463
			Me.dcC2_Ese463 = New DataColumn("C2_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_Ese463)
			'C2_RedLav721
			Me.dcC2_RedLav721 = New DataColumn("C2_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_RedLav721)
			'C2_Bonus723
			Me.dcC2_Bonus723 = New DataColumn("C2_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_Bonus723)
			'C2_GGBonus726
			Me.dcC2_GGBonus726 = New DataColumn("C2_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC2_GGBonus726)
			'C2_DaCU
			Me.dcC2_DaCU = New DataColumn("C2_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcC2_DaCU.MaxLength = 1
			' C2_DaCU closes C2 at position 51. C3 starts at the next position, 52.
			Me.Columns.Add(Me.dcC2_DaCU)
			'C3_CodPen
			Me.dcC3_CodPen = New DataColumn("C3_CodPen", GetType(Short), Nothing, MappingType.Element)
			' C3 starts at position 52, which is 32 + 20, and keeps the same layout. For example,
			' C3_Riten at offset 6 is 52 + 6 = 58.
			Me.Columns.Add(Me.dcC3_CodPen)
			'C3_TfrAssente
			Me.dcC3_TfrAssente = New DataColumn("C3_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_TfrAssente)
			'C3_AzzGG
			Me.dcC3_AzzGG = New DataColumn("C3_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcC3_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcC3_AzzGG)
			'C3_GGTot
			Me.dcC3_GGTot = New DataColumn("C3_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_GGTot)
			'C3_Redd
			Me.dcC3_Redd = New DataColumn("C3_Redd", GetType(Long), Nothing, MappingType.Element)
			' C3_Redd is position 56. Offset 4 gives C1_Redd at 16, C2_Redd at 36 and C3_Redd at
			' 56.
			Me.Columns.Add(Me.dcC3_Redd)
			'C3_ReddEsteri
			Me.dcC3_ReddEsteri = New DataColumn("C3_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_ReddEsteri)
			'C3_Riten
			Me.dcC3_Riten = New DataColumn("C3_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_Riten)
			'C3_RITA
			Me.dcC3_RITA = New DataColumn("C3_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_RITA)
			'C3_AddReg
			Me.dcC3_AddReg = New DataColumn("C3_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_AddReg)
			'C3_Acc
			Me.dcC3_Acc = New DataColumn("C3_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_Acc)
			'C3_SaldoAddCom
			Me.dcC3_SaldoAddCom = New DataColumn("C3_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_SaldoAddCom)
			'C3_AccCor
			Me.dcC3_AccCor = New DataColumn("C3_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_AccCor)
			'C3_CodTra390
			Me.dcC3_CodTra390 = New DataColumn("C3_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_CodTra390)
			'C3_Tra391
			Me.dcC3_Tra391 = New DataColumn("C3_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_Tra391)
			'C3_QuoReddEse
			Me.dcC3_QuoReddEse = New DataColumn("C3_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_QuoReddEse)
			'C3_Ese463
			Me.dcC3_Ese463 = New DataColumn("C3_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_Ese463)
			'C3_RedLav721
			Me.dcC3_RedLav721 = New DataColumn("C3_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_RedLav721)
			'C3_Bonus723
			Me.dcC3_Bonus723 = New DataColumn("C3_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_Bonus723)
			'C3_GGBonus726
			Me.dcC3_GGBonus726 = New DataColumn("C3_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC3_GGBonus726)
			'C3_DaCU
			Me.dcC3_DaCU = New DataColumn("C3_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcC3_DaCU.MaxLength = 1
			' C3_DaCU closes C3 at position 71. The 20-column pattern pauses here, because
			' NumInsUltRighiSezI and the C4 block come next.
			Me.Columns.Add(Me.dcC3_DaCU)
			'NumInsUltRighiSezI
			Me.dcNumInsUltRighiSezI = New DataColumn("NumInsUltRighiSezI", GetType(Short), Nothing, MappingType.Element)
			' Short counter stored after the C3 group, which fixes its position in the column
			' order.
			Me.Columns.Add(Me.dcNumInsUltRighiSezI)
			'C4_CodPremio
			Me.dcC4_CodPremio = New DataColumn("C4_CodPremio", GetType(Short), Nothing, MappingType.Element)
			' C4_CodPremio opens the C4 block at position 73. C4 does not follow the group layout:
			' it has 22 columns with their own names, running to C4_TotPremio at position 94, with
			' three one-character Bar flags in the middle.
			Me.Columns.Add(Me.dcC4_CodPremio)
			'C4_TassazOrd
			Me.dcC4_TassazOrd = New DataColumn("C4_TassazOrd", GetType(Long), Nothing, MappingType.Element)
			' C4_TassazOrd is position 74, the first C4 amount. Like every Long column here it
			' starts as DBNull, not 0.
			Me.Columns.Add(Me.dcC4_TassazOrd)
			'C4_ImpostaSost
			Me.dcC4_ImpostaSost = New DataColumn("C4_ImpostaSost", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_ImpostaSost)
			'C4_Ritenute
			Me.dcC4_Ritenute = New DataColumn("C4_Ritenute", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_Ritenute)
			'C4_Benefit
			Me.dcC4_Benefit = New DataColumn("C4_Benefit", GetType(Long), Nothing, MappingType.Element)
			' C4_Benefit is position 77 and C4_BenefitTassOrd is 78. They are two separate Long
			' columns, and no value ties the second to the first.
			Me.Columns.Add(Me.dcC4_Benefit)
			'C4_BenefitTassOrd
			Me.dcC4_BenefitTassOrd = New DataColumn("C4_BenefitTassOrd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_BenefitTassOrd)
			'C4_BarTassord
			Me.dcC4_BarTassord = New DataColumn("C4_BarTassord", GetType(String), Nothing, MappingType.Element)
			Me.dcC4_BarTassord.MaxLength = 1
			' C4_BarTassord is position 79. It begins three adjacent one-character string flags at
			' positions 79 to 81, and each takes one character or an empty string.
			Me.Columns.Add(Me.dcC4_BarTassord)
			'C4_BarImpostaSost
			Me.dcC4_BarImpostaSost = New DataColumn("C4_BarImpostaSost", GetType(String), Nothing, MappingType.Element)
			Me.dcC4_BarImpostaSost.MaxLength = 1
			Me.Columns.Add(Me.dcC4_BarImpostaSost)
			'C4_BarAssRequisiti
			Me.dcC4_BarAssRequisiti = New DataColumn("C4_BarAssRequisiti", GetType(String), Nothing, MappingType.Element)
			Me.dcC4_BarAssRequisiti.MaxLength = 1
			' C4_BarAssRequisiti is position 81, the last of the three flags. The Long amounts
			' resume at 82 with C4_SommeTassazOrd.
			Me.Columns.Add(Me.dcC4_BarAssRequisiti)
			'C4_SommeTassazOrd
			Me.dcC4_SommeTassazOrd = New DataColumn("C4_SommeTassazOrd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_SommeTassazOrd)
			'C4_SommeImpostaSost
			Me.dcC4_SommeImpostaSost = New DataColumn("C4_SommeImpostaSost", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_SommeImpostaSost)
			'C4_Debito
			Me.dcC4_Debito = New DataColumn("C4_Debito", GetType(Long), Nothing, MappingType.Element)
			' C4_Debito and C4_Eccedenza are positions 84 and 85, two separate Long columns. The
			' schema places no rule between them, so both can hold values in the same row.
			Me.Columns.Add(Me.dcC4_Debito)
			'C4_Eccedenza
			Me.dcC4_Eccedenza = New DataColumn("C4_Eccedenza", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_Eccedenza)
			'C4_TotTassazOrd
			Me.dcC4_TotTassazOrd = New DataColumn("C4_TotTassazOrd", GetType(Long), Nothing, MappingType.Element)
			' C4_TotTassazOrd, C4_TotImpostaSost and C4_TotRitenute are positions 86 to 88. They
			' are ordinary stored columns that change only when code writes them.
			Me.Columns.Add(Me.dcC4_TotTassazOrd)
			'C4_TotImpostaSost
			Me.dcC4_TotImpostaSost = New DataColumn("C4_TotImpostaSost", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_TotImpostaSost)
			'C4_TotRitenute
			Me.dcC4_TotRitenute = New DataColumn("C4_TotRitenute", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_TotRitenute)
			'C4_SomImpSost
			Me.dcC4_SomImpSost = New DataColumn("C4_SomImpSost", GetType(Long), Nothing, MappingType.Element)
			' C4_SomImpSost is position 89. It is a different column from C4_SommeImpostaSost at
			' 83 and C4_TotImpostaSost at 87, so a lookup by name has to use the exact spelling.
			Me.Columns.Add(Me.dcC4_SomImpSost)
			'C4_TotBenefitCod1
			Me.dcC4_TotBenefitCod1 = New DataColumn("C4_TotBenefitCod1", GetType(Long), Nothing, MappingType.Element)
			' C4_TotBenefitCod1 and C4_TotBenefitCod2 are positions 90 and 91, followed by
			' C4_BenefitOrdCod1 and C4_BenefitOrdCod2 at 92 and 93. They form two pairs ending in
			' 1 and 2.
			Me.Columns.Add(Me.dcC4_TotBenefitCod1)
			'C4_TotBenefitCod2
			Me.dcC4_TotBenefitCod2 = New DataColumn("C4_TotBenefitCod2", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_TotBenefitCod2)
			'C4_BenefitOrdCod1
			Me.dcC4_BenefitOrdCod1 = New DataColumn("C4_BenefitOrdCod1", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_BenefitOrdCod1)
			'C4_BenefitOrdCod2
			Me.dcC4_BenefitOrdCod2 = New DataColumn("C4_BenefitOrdCod2", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC4_BenefitOrdCod2)
			'C4_TotPremio
			Me.dcC4_TotPremio = New DataColumn("C4_TotPremio", GetType(Long), Nothing, MappingType.Element)
			' C4_TotPremio closes C4 at position 94. NumInsUltRighiC4 follows at 95.
			Me.Columns.Add(Me.dcC4_TotPremio)
			'NumInsUltRighiC4
			Me.dcNumInsUltRighiC4 = New DataColumn("NumInsUltRighiC4", GetType(Short), Nothing, MappingType.Element)
			' Counter for the C4 block. It sits after C4_TotPremio and before R4_CodPen in the
			' column order.
			Me.Columns.Add(Me.dcNumInsUltRighiC4)
			'R4_CodPen
			Me.dcR4_CodPen = New DataColumn("R4_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R4_CodPen opens R4 at position 96. R4 to R12 are nine adjacent groups with the C1
			' offsets, so group Rn for n from 4 to 12 starts at 96 + 20 × (n − 4). For R12 that is
			' 96 + 160 = 256.
			Me.Columns.Add(Me.dcR4_CodPen)
			'R4_TfrAssente
			Me.dcR4_TfrAssente = New DataColumn("R4_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_TfrAssente)
			'R4_AzzGG
			Me.dcR4_AzzGG = New DataColumn("R4_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR4_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR4_AzzGG)
			'R4_GGTot
			Me.dcR4_GGTot = New DataColumn("R4_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_GGTot)
			'R4_Redd
			Me.dcR4_Redd = New DataColumn("R4_Redd", GetType(Long), Nothing, MappingType.Element)
			' R4_Redd is position 100, at offset 4 from R4_CodPen, just as C1_Redd is offset 4
			' from C1_CodPen.
			Me.Columns.Add(Me.dcR4_Redd)
			'R4_ReddEsteri
			Me.dcR4_ReddEsteri = New DataColumn("R4_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_ReddEsteri)
			'R4_Riten
			Me.dcR4_Riten = New DataColumn("R4_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_Riten)
			'R4_RITA
			Me.dcR4_RITA = New DataColumn("R4_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_RITA)
			'R4_AddReg
			Me.dcR4_AddReg = New DataColumn("R4_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_AddReg)
			'R4_Acc
			Me.dcR4_Acc = New DataColumn("R4_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_Acc)
			'R4_SaldoAddCom
			Me.dcR4_SaldoAddCom = New DataColumn("R4_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_SaldoAddCom)
			'R4_AccCor
			Me.dcR4_AccCor = New DataColumn("R4_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_AccCor)
			'R4_CodTra390
			Me.dcR4_CodTra390 = New DataColumn("R4_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_CodTra390)
			'R4_Tra391
			Me.dcR4_Tra391 = New DataColumn("R4_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_Tra391)
			'R4_QuoReddEse
			Me.dcR4_QuoReddEse = New DataColumn("R4_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_QuoReddEse)
			'R4_Ese463
			Me.dcR4_Ese463 = New DataColumn("R4_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_Ese463)
			'R4_RedLav721
			Me.dcR4_RedLav721 = New DataColumn("R4_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_RedLav721)
			'R4_Bonus723
			Me.dcR4_Bonus723 = New DataColumn("R4_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_Bonus723)
			'R4_GGBonus726
			Me.dcR4_GGBonus726 = New DataColumn("R4_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR4_GGBonus726)
			'R4_DaCU
			Me.dcR4_DaCU = New DataColumn("R4_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR4_DaCU.MaxLength = 1
			' R4_DaCU closes R4 at position 115. R4 covers 96 to 115.
			Me.Columns.Add(Me.dcR4_DaCU)
			'R5_CodPen
			Me.dcR5_CodPen = New DataColumn("R5_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R5 starts at 96 + 20 × 1 = 116. Every R5 column starts as DBNull, so a row that
			' fills only R4 leaves all twenty R5 columns unset.
			Me.Columns.Add(Me.dcR5_CodPen)
			'R5_TfrAssente
			Me.dcR5_TfrAssente = New DataColumn("R5_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_TfrAssente)
			'R5_AzzGG
			Me.dcR5_AzzGG = New DataColumn("R5_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR5_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR5_AzzGG)
			'R5_GGTot
			Me.dcR5_GGTot = New DataColumn("R5_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_GGTot)
			'R5_Redd
			Me.dcR5_Redd = New DataColumn("R5_Redd", GetType(Long), Nothing, MappingType.Element)
			' R5_Redd is position 120, which is 116 + 4.
			Me.Columns.Add(Me.dcR5_Redd)
			'R5_ReddEsteri
			Me.dcR5_ReddEsteri = New DataColumn("R5_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_ReddEsteri)
			'R5_Riten
			Me.dcR5_Riten = New DataColumn("R5_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_Riten)
			'R5_RITA
			Me.dcR5_RITA = New DataColumn("R5_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_RITA)
			'R5_AddReg
			Me.dcR5_AddReg = New DataColumn("R5_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_AddReg)
			'R5_Acc
			Me.dcR5_Acc = New DataColumn("R5_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_Acc)
			'R5_SaldoAddCom
			Me.dcR5_SaldoAddCom = New DataColumn("R5_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_SaldoAddCom)
			'R5_AccCor
			Me.dcR5_AccCor = New DataColumn("R5_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_AccCor)
			'R5_CodTra390
			Me.dcR5_CodTra390 = New DataColumn("R5_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_CodTra390)
			'R5_Tra391
			Me.dcR5_Tra391 = New DataColumn("R5_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_Tra391)
			'R5_QuoReddEse
			Me.dcR5_QuoReddEse = New DataColumn("R5_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_QuoReddEse)
			'R5_Ese463
			Me.dcR5_Ese463 = New DataColumn("R5_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_Ese463)
			'R5_RedLav721
			Me.dcR5_RedLav721 = New DataColumn("R5_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_RedLav721)
			'R5_Bonus723
			Me.dcR5_Bonus723 = New DataColumn("R5_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_Bonus723)
			'R5_GGBonus726
			Me.dcR5_GGBonus726 = New DataColumn("R5_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR5_GGBonus726)
			'R5_DaCU
			Me.dcR5_DaCU = New DataColumn("R5_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR5_DaCU.MaxLength = 1
			' R5_DaCU closes R5 at position 135. It is a one-character string like every DaCU
			' column.
			Me.Columns.Add(Me.dcR5_DaCU)
			'R6_CodPen
			Me.dcR6_CodPen = New DataColumn("R6_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R6 starts at 96 + 20 × 2 = 136.
			Me.Columns.Add(Me.dcR6_CodPen)
			'R6_TfrAssente
			Me.dcR6_TfrAssente = New DataColumn("R6_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_TfrAssente)
			'R6_AzzGG
			Me.dcR6_AzzGG = New DataColumn("R6_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR6_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR6_AzzGG)
			'R6_GGTot
			Me.dcR6_GGTot = New DataColumn("R6_GGTot", GetType(Short), Nothing, MappingType.Element)
			' R6_GGTot is position 139, which is 136 + 3. Like every GGTot it is Short and limited
			' to the Short range.
			Me.Columns.Add(Me.dcR6_GGTot)
			'R6_Redd
			Me.dcR6_Redd = New DataColumn("R6_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_Redd)
			'R6_ReddEsteri
			Me.dcR6_ReddEsteri = New DataColumn("R6_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_ReddEsteri)
			'R6_Riten
			Me.dcR6_Riten = New DataColumn("R6_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_Riten)
			'R6_RITA
			Me.dcR6_RITA = New DataColumn("R6_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_RITA)
			'R6_AddReg
			Me.dcR6_AddReg = New DataColumn("R6_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_AddReg)
			'R6_Acc
			Me.dcR6_Acc = New DataColumn("R6_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_Acc)
			'R6_SaldoAddCom
			Me.dcR6_SaldoAddCom = New DataColumn("R6_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_SaldoAddCom)
			'R6_AccCor
			Me.dcR6_AccCor = New DataColumn("R6_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_AccCor)
			'R6_CodTra390
			Me.dcR6_CodTra390 = New DataColumn("R6_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_CodTra390)
			'R6_Tra391
			Me.dcR6_Tra391 = New DataColumn("R6_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_Tra391)
			'R6_QuoReddEse
			Me.dcR6_QuoReddEse = New DataColumn("R6_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_QuoReddEse)
			'R6_Ese463
			Me.dcR6_Ese463 = New DataColumn("R6_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_Ese463)
			'R6_RedLav721
			Me.dcR6_RedLav721 = New DataColumn("R6_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_RedLav721)
			'R6_Bonus723
			Me.dcR6_Bonus723 = New DataColumn("R6_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_Bonus723)
			'R6_GGBonus726
			Me.dcR6_GGBonus726 = New DataColumn("R6_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR6_GGBonus726)
			'R6_DaCU
			Me.dcR6_DaCU = New DataColumn("R6_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR6_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR6_DaCU)
			'R7_CodPen
			Me.dcR7_CodPen = New DataColumn("R7_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R7 starts at 96 + 20 × 3 = 156.
			Me.Columns.Add(Me.dcR7_CodPen)
			'R7_TfrAssente
			Me.dcR7_TfrAssente = New DataColumn("R7_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_TfrAssente)
			'R7_AzzGG
			Me.dcR7_AzzGG = New DataColumn("R7_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR7_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR7_AzzGG)
			'R7_GGTot
			Me.dcR7_GGTot = New DataColumn("R7_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_GGTot)
			'R7_Redd
			Me.dcR7_Redd = New DataColumn("R7_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_Redd)
			'R7_ReddEsteri
			Me.dcR7_ReddEsteri = New DataColumn("R7_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_ReddEsteri)
			'R7_Riten
			Me.dcR7_Riten = New DataColumn("R7_Riten", GetType(Long), Nothing, MappingType.Element)
			' R7_Riten is position 162, which is 156 + 6. It opens R7's run of six Long columns.
			Me.Columns.Add(Me.dcR7_Riten)
			'R7_RITA
			Me.dcR7_RITA = New DataColumn("R7_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_RITA)
			'R7_AddReg
			Me.dcR7_AddReg = New DataColumn("R7_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_AddReg)
			'R7_Acc
			Me.dcR7_Acc = New DataColumn("R7_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_Acc)
			'R7_SaldoAddCom
			Me.dcR7_SaldoAddCom = New DataColumn("R7_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_SaldoAddCom)
			'R7_AccCor
			Me.dcR7_AccCor = New DataColumn("R7_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_AccCor)
			'R7_CodTra390
			Me.dcR7_CodTra390 = New DataColumn("R7_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_CodTra390)
			'R7_Tra391
			Me.dcR7_Tra391 = New DataColumn("R7_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_Tra391)
			'R7_QuoReddEse
			Me.dcR7_QuoReddEse = New DataColumn("R7_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_QuoReddEse)
			'R7_Ese463
			Me.dcR7_Ese463 = New DataColumn("R7_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_Ese463)
			'R7_RedLav721
			Me.dcR7_RedLav721 = New DataColumn("R7_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_RedLav721)
			'R7_Bonus723
			Me.dcR7_Bonus723 = New DataColumn("R7_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_Bonus723)
			'R7_GGBonus726
			Me.dcR7_GGBonus726 = New DataColumn("R7_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR7_GGBonus726)
			'R7_DaCU
			Me.dcR7_DaCU = New DataColumn("R7_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR7_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR7_DaCU)
			'R8_CodPen
			Me.dcR8_CodPen = New DataColumn("R8_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R8 starts at 96 + 20 × 4 = 176.
			Me.Columns.Add(Me.dcR8_CodPen)
			'R8_TfrAssente
			Me.dcR8_TfrAssente = New DataColumn("R8_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_TfrAssente)
			'R8_AzzGG
			Me.dcR8_AzzGG = New DataColumn("R8_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR8_AzzGG.MaxLength = 1
			' R8_AzzGG is position 178, which is 176 + 2. It takes one character or an empty
			' string.
			Me.Columns.Add(Me.dcR8_AzzGG)
			'R8_GGTot
			Me.dcR8_GGTot = New DataColumn("R8_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_GGTot)
			'R8_Redd
			Me.dcR8_Redd = New DataColumn("R8_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_Redd)
			'R8_ReddEsteri
			Me.dcR8_ReddEsteri = New DataColumn("R8_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_ReddEsteri)
			'R8_Riten
			Me.dcR8_Riten = New DataColumn("R8_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_Riten)
			'R8_RITA
			Me.dcR8_RITA = New DataColumn("R8_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_RITA)
			'R8_AddReg
			Me.dcR8_AddReg = New DataColumn("R8_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_AddReg)
			'R8_Acc
			Me.dcR8_Acc = New DataColumn("R8_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_Acc)
			'R8_SaldoAddCom
			Me.dcR8_SaldoAddCom = New DataColumn("R8_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_SaldoAddCom)
			'R8_AccCor
			Me.dcR8_AccCor = New DataColumn("R8_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_AccCor)
			'R8_CodTra390
			Me.dcR8_CodTra390 = New DataColumn("R8_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_CodTra390)
			'R8_Tra391
			Me.dcR8_Tra391 = New DataColumn("R8_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_Tra391)
			'R8_QuoReddEse
			Me.dcR8_QuoReddEse = New DataColumn("R8_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_QuoReddEse)
			'R8_Ese463
			Me.dcR8_Ese463 = New DataColumn("R8_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_Ese463)
			'R8_RedLav721
			Me.dcR8_RedLav721 = New DataColumn("R8_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_RedLav721)
			'R8_Bonus723
			Me.dcR8_Bonus723 = New DataColumn("R8_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_Bonus723)
			'R8_GGBonus726
			Me.dcR8_GGBonus726 = New DataColumn("R8_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR8_GGBonus726)
			'R8_DaCU
			Me.dcR8_DaCU = New DataColumn("R8_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR8_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR8_DaCU)
			'R9_CodPen
			Me.dcR9_CodPen = New DataColumn("R9_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R9 starts at 96 + 20 × 5 = 196.
			Me.Columns.Add(Me.dcR9_CodPen)
			'R9_TfrAssente
			Me.dcR9_TfrAssente = New DataColumn("R9_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_TfrAssente)
			'R9_AzzGG
			Me.dcR9_AzzGG = New DataColumn("R9_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR9_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR9_AzzGG)
			'R9_GGTot
			Me.dcR9_GGTot = New DataColumn("R9_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_GGTot)
			'R9_Redd
			Me.dcR9_Redd = New DataColumn("R9_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_Redd)
			'R9_ReddEsteri
			Me.dcR9_ReddEsteri = New DataColumn("R9_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_ReddEsteri)
			'R9_Riten
			Me.dcR9_Riten = New DataColumn("R9_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_Riten)
			'R9_RITA
			Me.dcR9_RITA = New DataColumn("R9_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_RITA)
			'R9_AddReg
			Me.dcR9_AddReg = New DataColumn("R9_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_AddReg)
			'R9_Acc
			Me.dcR9_Acc = New DataColumn("R9_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_Acc)
			'R9_SaldoAddCom
			Me.dcR9_SaldoAddCom = New DataColumn("R9_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_SaldoAddCom)
			'R9_AccCor
			Me.dcR9_AccCor = New DataColumn("R9_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_AccCor)
			'R9_CodTra390
			Me.dcR9_CodTra390 = New DataColumn("R9_CodTra390", GetType(Short), Nothing, MappingType.Element)
			' R9_CodTra390 is position 208, which is 196 + 12, and is Short like every CodTra390.
			Me.Columns.Add(Me.dcR9_CodTra390)
			'R9_Tra391
			Me.dcR9_Tra391 = New DataColumn("R9_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_Tra391)
			'R9_QuoReddEse
			Me.dcR9_QuoReddEse = New DataColumn("R9_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_QuoReddEse)
			'R9_Ese463
			Me.dcR9_Ese463 = New DataColumn("R9_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_Ese463)
			'R9_RedLav721
			Me.dcR9_RedLav721 = New DataColumn("R9_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_RedLav721)
			'R9_Bonus723
			Me.dcR9_Bonus723 = New DataColumn("R9_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_Bonus723)
			'R9_GGBonus726
			Me.dcR9_GGBonus726 = New DataColumn("R9_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR9_GGBonus726)
			'R9_DaCU
			Me.dcR9_DaCU = New DataColumn("R9_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR9_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR9_DaCU)
			'R10_CodPen
			Me.dcR10_CodPen = New DataColumn("R10_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R10 starts at 96 + 20 × 6 = 216.
			Me.Columns.Add(Me.dcR10_CodPen)
			'R10_TfrAssente
			Me.dcR10_TfrAssente = New DataColumn("R10_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_TfrAssente)
			'R10_AzzGG
			Me.dcR10_AzzGG = New DataColumn("R10_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR10_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR10_AzzGG)
			'R10_GGTot
			Me.dcR10_GGTot = New DataColumn("R10_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_GGTot)
			'R10_Redd
			Me.dcR10_Redd = New DataColumn("R10_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_Redd)
			'R10_ReddEsteri
			Me.dcR10_ReddEsteri = New DataColumn("R10_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_ReddEsteri)
			'R10_Riten
			Me.dcR10_Riten = New DataColumn("R10_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_Riten)
			'R10_RITA
			Me.dcR10_RITA = New DataColumn("R10_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_RITA)
			'R10_AddReg
			Me.dcR10_AddReg = New DataColumn("R10_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_AddReg)
			'R10_Acc
			Me.dcR10_Acc = New DataColumn("R10_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_Acc)
			'R10_SaldoAddCom
			Me.dcR10_SaldoAddCom = New DataColumn("R10_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_SaldoAddCom)
			'R10_AccCor
			Me.dcR10_AccCor = New DataColumn("R10_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_AccCor)
			'R10_CodTra390
			Me.dcR10_CodTra390 = New DataColumn("R10_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_CodTra390)
			'R10_Tra391
			Me.dcR10_Tra391 = New DataColumn("R10_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_Tra391)
			'R10_QuoReddEse
			Me.dcR10_QuoReddEse = New DataColumn("R10_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_QuoReddEse)
			'R10_Ese463
			Me.dcR10_Ese463 = New DataColumn("R10_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_Ese463)
			'R10_RedLav721
			Me.dcR10_RedLav721 = New DataColumn("R10_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_RedLav721)
			'R10_Bonus723
			Me.dcR10_Bonus723 = New DataColumn("R10_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_Bonus723)
			'R10_GGBonus726
			Me.dcR10_GGBonus726 = New DataColumn("R10_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR10_GGBonus726)
			'R10_DaCU
			Me.dcR10_DaCU = New DataColumn("R10_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR10_DaCU.MaxLength = 1
			' R10_DaCU closes R10 at position 235, which is 216 + 19.
			Me.Columns.Add(Me.dcR10_DaCU)
			'R11_CodPen
			Me.dcR11_CodPen = New DataColumn("R11_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R11 starts at 96 + 20 × 7 = 236.
			Me.Columns.Add(Me.dcR11_CodPen)
			'R11_TfrAssente
			Me.dcR11_TfrAssente = New DataColumn("R11_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_TfrAssente)
			'R11_AzzGG
			Me.dcR11_AzzGG = New DataColumn("R11_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR11_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR11_AzzGG)
			'R11_GGTot
			Me.dcR11_GGTot = New DataColumn("R11_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_GGTot)
			'R11_Redd
			Me.dcR11_Redd = New DataColumn("R11_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_Redd)
			'R11_ReddEsteri
			Me.dcR11_ReddEsteri = New DataColumn("R11_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_ReddEsteri)
			'R11_Riten
			Me.dcR11_Riten = New DataColumn("R11_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_Riten)
			'R11_RITA
			Me.dcR11_RITA = New DataColumn("R11_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_RITA)
			'R11_AddReg
			Me.dcR11_AddReg = New DataColumn("R11_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_AddReg)
			'R11_Acc
			Me.dcR11_Acc = New DataColumn("R11_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_Acc)
			'R11_SaldoAddCom
			Me.dcR11_SaldoAddCom = New DataColumn("R11_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_SaldoAddCom)
			'R11_AccCor
			Me.dcR11_AccCor = New DataColumn("R11_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_AccCor)
			'R11_CodTra390
			Me.dcR11_CodTra390 = New DataColumn("R11_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_CodTra390)
			'R11_Tra391
			Me.dcR11_Tra391 = New DataColumn("R11_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_Tra391)
			'R11_QuoReddEse
			Me.dcR11_QuoReddEse = New DataColumn("R11_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_QuoReddEse)
			'R11_Ese463
			Me.dcR11_Ese463 = New DataColumn("R11_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_Ese463)
			'R11_RedLav721
			Me.dcR11_RedLav721 = New DataColumn("R11_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_RedLav721)
			'R11_Bonus723
			Me.dcR11_Bonus723 = New DataColumn("R11_Bonus723", GetType(Long), Nothing, MappingType.Element)
			' R11_Bonus723 is position 253, which is 236 + 17. It is the last Long column of R11.
			Me.Columns.Add(Me.dcR11_Bonus723)
			'R11_GGBonus726
			Me.dcR11_GGBonus726 = New DataColumn("R11_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR11_GGBonus726)
			'R11_DaCU
			Me.dcR11_DaCU = New DataColumn("R11_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR11_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR11_DaCU)
			'R12_CodPen
			Me.dcR12_CodPen = New DataColumn("R12_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R12 starts at 96 + 20 × 8 = 256, the last group of the first R run.
			Me.Columns.Add(Me.dcR12_CodPen)
			'R12_TfrAssente
			Me.dcR12_TfrAssente = New DataColumn("R12_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_TfrAssente)
			'R12_AzzGG
			Me.dcR12_AzzGG = New DataColumn("R12_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR12_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR12_AzzGG)
			'R12_GGTot
			Me.dcR12_GGTot = New DataColumn("R12_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_GGTot)
			'R12_Redd
			Me.dcR12_Redd = New DataColumn("R12_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_Redd)
			'R12_ReddEsteri
			Me.dcR12_ReddEsteri = New DataColumn("R12_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_ReddEsteri)
			'R12_Riten
			Me.dcR12_Riten = New DataColumn("R12_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_Riten)
			'R12_RITA
			Me.dcR12_RITA = New DataColumn("R12_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_RITA)
			'R12_AddReg
			Me.dcR12_AddReg = New DataColumn("R12_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_AddReg)
			'R12_Acc
			Me.dcR12_Acc = New DataColumn("R12_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_Acc)
			'R12_SaldoAddCom
			Me.dcR12_SaldoAddCom = New DataColumn("R12_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_SaldoAddCom)
			'R12_AccCor
			Me.dcR12_AccCor = New DataColumn("R12_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_AccCor)
			'R12_CodTra390
			Me.dcR12_CodTra390 = New DataColumn("R12_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_CodTra390)
			'R12_Tra391
			Me.dcR12_Tra391 = New DataColumn("R12_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_Tra391)
			'R12_QuoReddEse
			Me.dcR12_QuoReddEse = New DataColumn("R12_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_QuoReddEse)
			'R12_Ese463
			Me.dcR12_Ese463 = New DataColumn("R12_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_Ese463)
			'R12_RedLav721
			Me.dcR12_RedLav721 = New DataColumn("R12_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_RedLav721)
			'R12_Bonus723
			Me.dcR12_Bonus723 = New DataColumn("R12_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_Bonus723)
			'R12_GGBonus726
			Me.dcR12_GGBonus726 = New DataColumn("R12_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR12_GGBonus726)
			'R12_DaCU
			Me.dcR12_DaCU = New DataColumn("R12_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR12_DaCU.MaxLength = 1
			' R12_DaCU closes R12 at position 275. The R groups pause here and resume with R13 at
			' 360.
			Me.Columns.Add(Me.dcR12_DaCU)
			'C5_DiCui
			Me.dcC5_DiCui = New DataColumn("C5_DiCui", GetType(Long), Nothing, MappingType.Element)
			' C5_DiCui opens the C5 block at position 276. C5 has 22 columns, 276 to 297, in an
			' order of its own. It is not a 20-column group, even though it shares name parts such
			' as RITA and Tra391 with the groups.
			Me.Columns.Add(Me.dcC5_DiCui)
			'C5_ReddFront
			Me.dcC5_ReddFront = New DataColumn("C5_ReddFront", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_ReddFront)
			'C5_CampIta
			Me.dcC5_CampIta = New DataColumn("C5_CampIta", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_CampIta)
			'C5_EsePens
			Me.dcC5_EsePens = New DataColumn("C5_EsePens", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_EsePens)
			'C5_GGTot
			Me.dcC5_GGTot = New DataColumn("C5_GGTot", GetType(Short), Nothing, MappingType.Element)
			' C5_GGTot is position 280. It is Short like the group GGTot columns, while the C5
			' amounts around it are Long.
			Me.Columns.Add(Me.dcC5_GGTot)
			'C5_TotRedd
			Me.dcC5_TotRedd = New DataColumn("C5_TotRedd", GetType(Long), Nothing, MappingType.Element)
			' A stored total. The table holds whatever value was last written here and does not
			' derive it from the row columns.
			Me.Columns.Add(Me.dcC5_TotRedd)
			'C5_TotRiten
			Me.dcC5_TotRiten = New DataColumn("C5_TotRiten", GetType(Long), Nothing, MappingType.Element)
			' C5_TotRiten is position 282, right after C5_TotRedd at 281. Both are plain Long
			' columns without an expression.
			Me.Columns.Add(Me.dcC5_TotRiten)
			'C5_CItaLavInd
			Me.dcC5_CItaLavInd = New DataColumn("C5_CItaLavInd", GetType(Long), Nothing, MappingType.Element)
			' C5_CItaLavInd, C5_CItaLavDet, C5_CItaPensione and C5_CItaPensioneOrf take positions
			' 283 to 286. Each holds its own Long value.
			Me.Columns.Add(Me.dcC5_CItaLavInd)
			'C5_CItaLavDet
			Me.dcC5_CItaLavDet = New DataColumn("C5_CItaLavDet", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_CItaLavDet)
			'C5_CItaPensione
			Me.dcC5_CItaPensione = New DataColumn("C5_CItaPensione", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_CItaPensione)
			'C5_CItaPensioneOrf
			Me.dcC5_CItaPensioneOrf = New DataColumn("C5_CItaPensioneOrf", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_CItaPensioneOrf)
			'C5_TotAddReg
			Me.dcC5_TotAddReg = New DataColumn("C5_TotAddReg", GetType(Long), Nothing, MappingType.Element)
			' C5_TotAddReg, C5_TotAcc, C5_TotSaldoAddCom and C5_TotAccCor take positions 287 to
			' 290, in the same order as AddReg, Acc, SaldoAddCom and AccCor inside a group.
			Me.Columns.Add(Me.dcC5_TotAddReg)
			'C5_TotAcc
			Me.dcC5_TotAcc = New DataColumn("C5_TotAcc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_TotAcc)
			'C5_TotSaldoAddCom
			Me.dcC5_TotSaldoAddCom = New DataColumn("C5_TotSaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_TotSaldoAddCom)
			'C5_TotAccCor
			Me.dcC5_TotAccCor = New DataColumn("C5_TotAccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_TotAccCor)
			'C5_RITA
			Me.dcC5_RITA = New DataColumn("C5_RITA", GetType(Long), Nothing, MappingType.Element)
			' C5_RITA is position 291 and has no Tot prefix, unlike C5_TotRiten or C5_TotAddReg
			' nearby. Code that builds a C5 name by putting Tot before a group suffix would look
			' for C5_TotRITA and not find it.
			Me.Columns.Add(Me.dcC5_RITA)
			'C5_Tra391
			Me.dcC5_Tra391 = New DataColumn("C5_Tra391", GetType(Long), Nothing, MappingType.Element)
			' C5_Tra391 is position 292. Like C5_RITA it has no Tot prefix, while C5_TotQuoReddEse
			' and C5_TotEse463, which follow, do.
			Me.Columns.Add(Me.dcC5_Tra391)
			'C5_TotQuoReddEse
			Me.dcC5_TotQuoReddEse = New DataColumn("C5_TotQuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_TotQuoReddEse)
			'C5_TotEse463
			Me.dcC5_TotEse463 = New DataColumn("C5_TotEse463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_TotEse463)
			'C5_RedLav721
			Me.dcC5_RedLav721 = New DataColumn("C5_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_RedLav721)
			'C5_Bonus723
			Me.dcC5_Bonus723 = New DataColumn("C5_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC5_Bonus723)
			'C5_GGBonus726
			Me.dcC5_GGBonus726 = New DataColumn("C5_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			' C5_GGBonus726 closes C5 at position 297. C5_LavSport carries the same prefix but is
			' added much later, at position 732.
			Me.Columns.Add(Me.dcC5_GGBonus726)
			'C6_GiorniDip
			Me.dcC6_GiorniDip = New DataColumn("C6_GiorniDip", GetType(Short), Nothing, MappingType.Element)
			' C6_GiorniDip and C6_GiorniPens take positions 298 and 299. Both are Short, so each
			' is limited to -32768 through 32767.
			Me.Columns.Add(Me.dcC6_GiorniDip)
			'C6_GiorniPens
			Me.dcC6_GiorniPens = New DataColumn("C6_GiorniPens", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC6_GiorniPens)
			'DatiModCU_II
			Me.dcDatiModCU_II = New DataColumn("DatiModCU_II", GetType(Short), Nothing, MappingType.Element)
			' DatiModCU_II sits between the C6 and C7 columns, not next to DatiModCU near the
			' start of the table.
			Me.Columns.Add(Me.dcDatiModCU_II)
			'C7_AssCon
			Me.dcC7_AssCon = New DataColumn("C7_AssCon", GetType(String), Nothing, MappingType.Element)
			Me.dcC7_AssCon.MaxLength = 1
			' C7_AssCon opens C7 at position 301. C7, C8, C8B and C8C share one eight-column
			' layout of AssCon, Redd, AltriDati, Riten, AddReg, Acconto, SaldoAddCom and
			' AccontoCor, so they start 8 positions apart, at 301, 309, 317 and 325.
			Me.Columns.Add(Me.dcC7_AssCon)
			'C7_Redd
			Me.dcC7_Redd = New DataColumn("C7_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC7_Redd)
			'C7_AltriDati
			Me.dcC7_AltriDati = New DataColumn("C7_AltriDati", GetType(Short), Nothing, MappingType.Element)
			' C7_AltriDati is position 303 and is the only Short column in that layout. AssCon is
			' a one-character string, and the other six columns are Long.
			Me.Columns.Add(Me.dcC7_AltriDati)
			'C7_Riten
			Me.dcC7_Riten = New DataColumn("C7_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC7_Riten)
			'C7_AddReg
			Me.dcC7_AddReg = New DataColumn("C7_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC7_AddReg)
			'C7_Acconto
			Me.dcC7_Acconto = New DataColumn("C7_Acconto", GetType(Long), Nothing, MappingType.Element)
			' C7_Acconto is position 306. The name differs from the group suffix Acc, so lookups
			' that serve both have to map one name to the other.
			Me.Columns.Add(Me.dcC7_Acconto)
			'C7_SaldoAddCom
			Me.dcC7_SaldoAddCom = New DataColumn("C7_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC7_SaldoAddCom)
			'C7_AccontoCor
			Me.dcC7_AccontoCor = New DataColumn("C7_AccontoCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC7_AccontoCor)
			'C8_AssCon
			Me.dcC8_AssCon = New DataColumn("C8_AssCon", GetType(String), Nothing, MappingType.Element)
			Me.dcC8_AssCon.MaxLength = 1
			' C8_AssCon is position 309, which is 301 + 8.
			Me.Columns.Add(Me.dcC8_AssCon)
			'C8_Redd
			Me.dcC8_Redd = New DataColumn("C8_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8_Redd)
			'C8_AltriDati
			Me.dcC8_AltriDati = New DataColumn("C8_AltriDati", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8_AltriDati)
			'C8_Riten
			Me.dcC8_Riten = New DataColumn("C8_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8_Riten)
			'C8_AddReg
			Me.dcC8_AddReg = New DataColumn("C8_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8_AddReg)
			'C8_Acconto
			Me.dcC8_Acconto = New DataColumn("C8_Acconto", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8_Acconto)
			'C8_SaldoAddCom
			Me.dcC8_SaldoAddCom = New DataColumn("C8_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8_SaldoAddCom)
			'C8_AccontoCor
			Me.dcC8_AccontoCor = New DataColumn("C8_AccontoCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8_AccontoCor)
			'C8B_AssCon
			Me.dcC8B_AssCon = New DataColumn("C8B_AssCon", GetType(String), Nothing, MappingType.Element)
			Me.dcC8B_AssCon.MaxLength = 1
			' C8B_AssCon is position 317. The letter B, and C in the next block, belongs to the
			' prefix, so the names are C8B_AssCon and C8C_AssCon, not C8_B_AssCon.
			Me.Columns.Add(Me.dcC8B_AssCon)
			'C8B_Redd
			Me.dcC8B_Redd = New DataColumn("C8B_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8B_Redd)
			'C8B_AltriDati
			Me.dcC8B_AltriDati = New DataColumn("C8B_AltriDati", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8B_AltriDati)
			'C8B_Riten
			Me.dcC8B_Riten = New DataColumn("C8B_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8B_Riten)
			'C8B_AddReg
			Me.dcC8B_AddReg = New DataColumn("C8B_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8B_AddReg)
			'C8B_Acconto
			Me.dcC8B_Acconto = New DataColumn("C8B_Acconto", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8B_Acconto)
			'C8B_SaldoAddCom
			Me.dcC8B_SaldoAddCom = New DataColumn("C8B_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8B_SaldoAddCom)
			'C8B_AccontoCor
			Me.dcC8B_AccontoCor = New DataColumn("C8B_AccontoCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8B_AccontoCor)
			'C8C_AssCon
			Me.dcC8C_AssCon = New DataColumn("C8C_AssCon", GetType(String), Nothing, MappingType.Element)
			Me.dcC8C_AssCon.MaxLength = 1
			' C8C_AssCon is position 325, which is 317 + 8.
			Me.Columns.Add(Me.dcC8C_AssCon)
			'C8C_Redd
			Me.dcC8C_Redd = New DataColumn("C8C_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8C_Redd)
			'C8C_AltriDati
			Me.dcC8C_AltriDati = New DataColumn("C8C_AltriDati", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8C_AltriDati)
			'C8C_Riten
			Me.dcC8C_Riten = New DataColumn("C8C_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8C_Riten)
			'C8C_AddReg
			Me.dcC8C_AddReg = New DataColumn("C8C_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8C_AddReg)
			'C8C_Acconto
			Me.dcC8C_Acconto = New DataColumn("C8C_Acconto", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8C_Acconto)
			'C8C_SaldoAddCom
			Me.dcC8C_SaldoAddCom = New DataColumn("C8C_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC8C_SaldoAddCom)
			'C8C_AccontoCor
			Me.dcC8C_AccontoCor = New DataColumn("C8C_AccontoCor", GetType(Long), Nothing, MappingType.Element)
			' C8C_AccontoCor is position 332 and closes the last of the four eight-column blocks.
			Me.Columns.Add(Me.dcC8C_AccontoCor)
			'C9_TotRedd
			Me.dcC9_TotRedd = New DataColumn("C9_TotRedd", GetType(Long), Nothing, MappingType.Element)
			' C9_TotRedd at position 333 opens eight Long columns, 333 to 340. Their names follow
			' the C7 layout with Tot in front. AssCon and AltriDati have no counterpart, and
			' C9_TotCItaAssCon and C9_TotCItaReddLav stand in their places.
			Me.Columns.Add(Me.dcC9_TotRedd)
			'C9_TotCItaAssCon
			Me.dcC9_TotCItaAssCon = New DataColumn("C9_TotCItaAssCon", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC9_TotCItaAssCon)
			'C9_TotCItaReddLav
			Me.dcC9_TotCItaReddLav = New DataColumn("C9_TotCItaReddLav", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC9_TotCItaReddLav)
			'C9_TotRiten
			Me.dcC9_TotRiten = New DataColumn("C9_TotRiten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC9_TotRiten)
			'C9_TotAddReg
			Me.dcC9_TotAddReg = New DataColumn("C9_TotAddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC9_TotAddReg)
			'C9_TotAcconto
			Me.dcC9_TotAcconto = New DataColumn("C9_TotAcconto", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC9_TotAcconto)
			'C9_TotSaldoAddCom
			Me.dcC9_TotSaldoAddCom = New DataColumn("C9_TotSaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC9_TotSaldoAddCom)
			'C9_TotAccontoCor
			Me.dcC9_TotAccontoCor = New DataColumn("C9_TotAccontoCor", GetType(Long), Nothing, MappingType.Element)
			' C9_TotAccontoCor closes C9 at position 340.
			Me.Columns.Add(Me.dcC9_TotAccontoCor)
			'C10_RITA
			Me.dcC10_RITA = New DataColumn("C10_RITA", GetType(Long), Nothing, MappingType.Element)
			' C10_RITA is position 341 and C10 is 342. The second has no suffix, so the name C10
			' alone refers to it.
			Me.Columns.Add(Me.dcC10_RITA)
			'C10
			Me.dcC10 = New DataColumn("C10", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC10)
			'RitIrpef
			Me.dcRitIrpef = New DataColumn("RitIrpef", GetType(Long), Nothing, MappingType.Element)
			' RitIrpef, RitAccOld, RitSaldo and RitAcc take positions 343 to 346. They carry no
			' section prefix and are Long like the amounts around them.
			Me.Columns.Add(Me.dcRitIrpef)
			'RitAccOld
			Me.dcRitAccOld = New DataColumn("RitAccOld", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcRitAccOld)
			'RitSaldo
			Me.dcRitSaldo = New DataColumn("RitSaldo", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcRitSaldo)
			'RitAcc
			Me.dcRitAcc = New DataColumn("RitAcc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcRitAcc)
			'C11
			Me.dcC11 = New DataColumn("C11", GetType(Long), Nothing, MappingType.Element)
			' C11 and C12 take positions 347 and 348. Each is a single Long column named only by
			' its prefix.
			Me.Columns.Add(Me.dcC11)
			'C12
			Me.dcC12 = New DataColumn("C12", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC12)
			'C14QuoReddEse
			Me.dcC14QuoReddEse = New DataColumn("C14QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			' This name has no underscore after C14, unlike the other C14 columns. Code that
			' builds column names from a prefix and an underscore will not find it.
			Me.Columns.Add(Me.dcC14QuoReddEse)
			'C14_CodTra390
			Me.dcC14_CodTra390 = New DataColumn("C14_CodTra390", GetType(Short), Nothing, MappingType.Element)
			' C14_CodTra390 is position 350 and follows C14QuoReddEse at 349. From here on the C14
			' names use the underscore again.
			Me.Columns.Add(Me.dcC14_CodTra390)
			'C14_Tra391
			Me.dcC14_Tra391 = New DataColumn("C14_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC14_Tra391)
			'C14_Ese463
			Me.dcC14_Ese463 = New DataColumn("C14_Ese463", GetType(Long), Nothing, MappingType.Element)
			' C14_Ese463 is position 352, followed by C14_RedLav721 at 353 and C14_Bonus723 at
			' 354. All three are Long.
			Me.Columns.Add(Me.dcC14_Ese463)
			'C14_RedLav721
			Me.dcC14_RedLav721 = New DataColumn("C14_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC14_RedLav721)
			'C14_Bonus723
			Me.dcC14_Bonus723 = New DataColumn("C14_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC14_Bonus723)
			'C14_BarRestitBonus
			Me.dcC14_BarRestitBonus = New DataColumn("C14_BarRestitBonus", GetType(String), Nothing, MappingType.Element)
			Me.dcC14_BarRestitBonus.MaxLength = 1
			' C14_BarRestitBonus is position 355 and is the only String column in C14, limited to
			' one character.
			Me.Columns.Add(Me.dcC14_BarRestitBonus)
			'C14_GGBonus726
			Me.dcC14_GGBonus726 = New DataColumn("C14_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			' C14_GGBonus726 closes C14 at position 356.
			Me.Columns.Add(Me.dcC14_GGBonus726)
			'C15_TassOrd
			Me.dcC15_TassOrd = New DataColumn("C15_TassOrd", GetType(Long), Nothing, MappingType.Element)
			' C15_TassOrd, C15_NoTassOrd and C15_TassSep take positions 357 to 359. All three are
			' Long.
			Me.Columns.Add(Me.dcC15_TassOrd)
			'C15_NoTassOrd
			Me.dcC15_NoTassOrd = New DataColumn("C15_NoTassOrd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC15_NoTassOrd)
			'C15_TassSep
			Me.dcC15_TassSep = New DataColumn("C15_TassSep", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC15_TassSep)
			'R13_CodPen
			Me.dcR13_CodPen = New DataColumn("R13_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R13 opens at position 360, right after C15. R13 to R30 are eighteen groups with the
			' C1 layout, so Rn for n from 13 to 30 starts at 360 + 20 × (n − 13). The C5 to C15
			' columns lie between R12 and R13, so the R4 formula does not carry over.
			Me.Columns.Add(Me.dcR13_CodPen)
			'R13_TfrAssente
			Me.dcR13_TfrAssente = New DataColumn("R13_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_TfrAssente)
			'R13_AzzGG
			Me.dcR13_AzzGG = New DataColumn("R13_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR13_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR13_AzzGG)
			'R13_GGTot
			Me.dcR13_GGTot = New DataColumn("R13_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_GGTot)
			'R13_Redd
			Me.dcR13_Redd = New DataColumn("R13_Redd", GetType(Long), Nothing, MappingType.Element)
			' R13_Redd is position 364, which is 360 + 4.
			Me.Columns.Add(Me.dcR13_Redd)
			'R13_ReddEsteri
			Me.dcR13_ReddEsteri = New DataColumn("R13_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_ReddEsteri)
			'R13_Riten
			Me.dcR13_Riten = New DataColumn("R13_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_Riten)
			'R13_RITA
			Me.dcR13_RITA = New DataColumn("R13_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_RITA)
			'R13_AddReg
			Me.dcR13_AddReg = New DataColumn("R13_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_AddReg)
			'R13_Acc
			Me.dcR13_Acc = New DataColumn("R13_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_Acc)
			'R13_SaldoAddCom
			Me.dcR13_SaldoAddCom = New DataColumn("R13_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_SaldoAddCom)
			'R13_AccCor
			Me.dcR13_AccCor = New DataColumn("R13_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_AccCor)
			'R13_CodTra390
			Me.dcR13_CodTra390 = New DataColumn("R13_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_CodTra390)
			'R13_Tra391
			Me.dcR13_Tra391 = New DataColumn("R13_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_Tra391)
			'R13_QuoReddEse
			Me.dcR13_QuoReddEse = New DataColumn("R13_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_QuoReddEse)
			'R13_Ese463
			Me.dcR13_Ese463 = New DataColumn("R13_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_Ese463)
			'R13_RedLav721
			Me.dcR13_RedLav721 = New DataColumn("R13_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_RedLav721)
			'R13_Bonus723
			Me.dcR13_Bonus723 = New DataColumn("R13_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_Bonus723)
			'R13_GGBonus726
			Me.dcR13_GGBonus726 = New DataColumn("R13_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR13_GGBonus726)
			'R13_DaCU
			Me.dcR13_DaCU = New DataColumn("R13_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR13_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR13_DaCU)
			'R14_CodPen
			Me.dcR14_CodPen = New DataColumn("R14_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R14 starts at 360 + 20 × 1 = 380.
			Me.Columns.Add(Me.dcR14_CodPen)
			'R14_TfrAssente
			Me.dcR14_TfrAssente = New DataColumn("R14_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_TfrAssente)
			'R14_AzzGG
			Me.dcR14_AzzGG = New DataColumn("R14_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR14_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR14_AzzGG)
			'R14_GGTot
			Me.dcR14_GGTot = New DataColumn("R14_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_GGTot)
			'R14_Redd
			Me.dcR14_Redd = New DataColumn("R14_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_Redd)
			'R14_ReddEsteri
			Me.dcR14_ReddEsteri = New DataColumn("R14_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_ReddEsteri)
			'R14_Riten
			Me.dcR14_Riten = New DataColumn("R14_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_Riten)
			'R14_RITA
			Me.dcR14_RITA = New DataColumn("R14_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_RITA)
			'R14_AddReg
			Me.dcR14_AddReg = New DataColumn("R14_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_AddReg)
			'R14_Acc
			Me.dcR14_Acc = New DataColumn("R14_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_Acc)
			'R14_SaldoAddCom
			Me.dcR14_SaldoAddCom = New DataColumn("R14_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_SaldoAddCom)
			'R14_AccCor
			Me.dcR14_AccCor = New DataColumn("R14_AccCor", GetType(Long), Nothing, MappingType.Element)
			' R14_AccCor is position 391, which is 380 + 11. It closes R14's run of six Long
			' columns.
			Me.Columns.Add(Me.dcR14_AccCor)
			'R14_CodTra390
			Me.dcR14_CodTra390 = New DataColumn("R14_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_CodTra390)
			'R14_Tra391
			Me.dcR14_Tra391 = New DataColumn("R14_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_Tra391)
			'R14_QuoReddEse
			Me.dcR14_QuoReddEse = New DataColumn("R14_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_QuoReddEse)
			'R14_Ese463
			Me.dcR14_Ese463 = New DataColumn("R14_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_Ese463)
			'R14_RedLav721
			Me.dcR14_RedLav721 = New DataColumn("R14_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_RedLav721)
			'R14_Bonus723
			Me.dcR14_Bonus723 = New DataColumn("R14_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_Bonus723)
			'R14_GGBonus726
			Me.dcR14_GGBonus726 = New DataColumn("R14_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR14_GGBonus726)
			'R14_DaCU
			Me.dcR14_DaCU = New DataColumn("R14_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR14_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR14_DaCU)
			'R15_CodPen
			Me.dcR15_CodPen = New DataColumn("R15_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R15 starts at 360 + 20 × 2 = 400.
			Me.Columns.Add(Me.dcR15_CodPen)
			'R15_TfrAssente
			Me.dcR15_TfrAssente = New DataColumn("R15_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_TfrAssente)
			'R15_AzzGG
			Me.dcR15_AzzGG = New DataColumn("R15_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR15_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR15_AzzGG)
			'R15_GGTot
			Me.dcR15_GGTot = New DataColumn("R15_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_GGTot)
			'R15_Redd
			Me.dcR15_Redd = New DataColumn("R15_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_Redd)
			'R15_ReddEsteri
			Me.dcR15_ReddEsteri = New DataColumn("R15_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			' R15_ReddEsteri is position 405, which is 400 + 5. It is Short between two Long
			' amounts.
			Me.Columns.Add(Me.dcR15_ReddEsteri)
			'R15_Riten
			Me.dcR15_Riten = New DataColumn("R15_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_Riten)
			'R15_RITA
			Me.dcR15_RITA = New DataColumn("R15_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_RITA)
			'R15_AddReg
			Me.dcR15_AddReg = New DataColumn("R15_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_AddReg)
			'R15_Acc
			Me.dcR15_Acc = New DataColumn("R15_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_Acc)
			'R15_SaldoAddCom
			Me.dcR15_SaldoAddCom = New DataColumn("R15_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_SaldoAddCom)
			'R15_AccCor
			Me.dcR15_AccCor = New DataColumn("R15_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_AccCor)
			'R15_CodTra390
			Me.dcR15_CodTra390 = New DataColumn("R15_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_CodTra390)
			'R15_Tra391
			Me.dcR15_Tra391 = New DataColumn("R15_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_Tra391)
			'R15_QuoReddEse
			Me.dcR15_QuoReddEse = New DataColumn("R15_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_QuoReddEse)
			'R15_Ese463
			Me.dcR15_Ese463 = New DataColumn("R15_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_Ese463)
			'R15_RedLav721
			Me.dcR15_RedLav721 = New DataColumn("R15_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_RedLav721)
			'R15_Bonus723
			Me.dcR15_Bonus723 = New DataColumn("R15_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_Bonus723)
			'R15_GGBonus726
			Me.dcR15_GGBonus726 = New DataColumn("R15_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR15_GGBonus726)
			'R15_DaCU
			Me.dcR15_DaCU = New DataColumn("R15_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR15_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR15_DaCU)
			'R16_CodPen
			Me.dcR16_CodPen = New DataColumn("R16_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R16 starts at 360 + 20 × 3 = 420.
			Me.Columns.Add(Me.dcR16_CodPen)
			'R16_TfrAssente
			Me.dcR16_TfrAssente = New DataColumn("R16_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_TfrAssente)
			'R16_AzzGG
			Me.dcR16_AzzGG = New DataColumn("R16_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR16_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR16_AzzGG)
			'R16_GGTot
			Me.dcR16_GGTot = New DataColumn("R16_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_GGTot)
			'R16_Redd
			Me.dcR16_Redd = New DataColumn("R16_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_Redd)
			'R16_ReddEsteri
			Me.dcR16_ReddEsteri = New DataColumn("R16_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_ReddEsteri)
			'R16_Riten
			Me.dcR16_Riten = New DataColumn("R16_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_Riten)
			'R16_RITA
			Me.dcR16_RITA = New DataColumn("R16_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_RITA)
			'R16_AddReg
			Me.dcR16_AddReg = New DataColumn("R16_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_AddReg)
			'R16_Acc
			Me.dcR16_Acc = New DataColumn("R16_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_Acc)
			'R16_SaldoAddCom
			Me.dcR16_SaldoAddCom = New DataColumn("R16_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_SaldoAddCom)
			'R16_AccCor
			Me.dcR16_AccCor = New DataColumn("R16_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_AccCor)
			'R16_CodTra390
			Me.dcR16_CodTra390 = New DataColumn("R16_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_CodTra390)
			'R16_Tra391
			Me.dcR16_Tra391 = New DataColumn("R16_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_Tra391)
			'R16_QuoReddEse
			Me.dcR16_QuoReddEse = New DataColumn("R16_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_QuoReddEse)
			'R16_Ese463
			Me.dcR16_Ese463 = New DataColumn("R16_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_Ese463)
			'R16_RedLav721
			Me.dcR16_RedLav721 = New DataColumn("R16_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_RedLav721)
			'R16_Bonus723
			Me.dcR16_Bonus723 = New DataColumn("R16_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR16_Bonus723)
			'R16_GGBonus726
			Me.dcR16_GGBonus726 = New DataColumn("R16_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			' R16_GGBonus726 is position 438, which is 420 + 18.
			Me.Columns.Add(Me.dcR16_GGBonus726)
			'R16_DaCU
			Me.dcR16_DaCU = New DataColumn("R16_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR16_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR16_DaCU)
			'R17_CodPen
			Me.dcR17_CodPen = New DataColumn("R17_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R17 starts at 360 + 20 × 4 = 440.
			Me.Columns.Add(Me.dcR17_CodPen)
			'R17_TfrAssente
			Me.dcR17_TfrAssente = New DataColumn("R17_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_TfrAssente)
			'R17_AzzGG
			Me.dcR17_AzzGG = New DataColumn("R17_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR17_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR17_AzzGG)
			'R17_GGTot
			Me.dcR17_GGTot = New DataColumn("R17_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_GGTot)
			'R17_Redd
			Me.dcR17_Redd = New DataColumn("R17_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_Redd)
			'R17_ReddEsteri
			Me.dcR17_ReddEsteri = New DataColumn("R17_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_ReddEsteri)
			'R17_Riten
			Me.dcR17_Riten = New DataColumn("R17_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_Riten)
			'R17_RITA
			Me.dcR17_RITA = New DataColumn("R17_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_RITA)
			'R17_AddReg
			Me.dcR17_AddReg = New DataColumn("R17_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_AddReg)
			'R17_Acc
			Me.dcR17_Acc = New DataColumn("R17_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_Acc)
			'R17_SaldoAddCom
			Me.dcR17_SaldoAddCom = New DataColumn("R17_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_SaldoAddCom)
			'R17_AccCor
			Me.dcR17_AccCor = New DataColumn("R17_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_AccCor)
			'R17_CodTra390
			Me.dcR17_CodTra390 = New DataColumn("R17_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_CodTra390)
			'R17_Tra391
			Me.dcR17_Tra391 = New DataColumn("R17_Tra391", GetType(Long), Nothing, MappingType.Element)
			' R17_Tra391 is position 453, which is 440 + 13.
			Me.Columns.Add(Me.dcR17_Tra391)
			'R17_QuoReddEse
			Me.dcR17_QuoReddEse = New DataColumn("R17_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_QuoReddEse)
			'R17_Ese463
			Me.dcR17_Ese463 = New DataColumn("R17_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_Ese463)
			'R17_RedLav721
			Me.dcR17_RedLav721 = New DataColumn("R17_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_RedLav721)
			'R17_Bonus723
			Me.dcR17_Bonus723 = New DataColumn("R17_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_Bonus723)
			'R17_GGBonus726
			Me.dcR17_GGBonus726 = New DataColumn("R17_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR17_GGBonus726)
			'R17_DaCU
			Me.dcR17_DaCU = New DataColumn("R17_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR17_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR17_DaCU)
			'R18_CodPen
			Me.dcR18_CodPen = New DataColumn("R18_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R18 starts at 360 + 20 × 5 = 460.
			Me.Columns.Add(Me.dcR18_CodPen)
			'R18_TfrAssente
			Me.dcR18_TfrAssente = New DataColumn("R18_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_TfrAssente)
			'R18_AzzGG
			Me.dcR18_AzzGG = New DataColumn("R18_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR18_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR18_AzzGG)
			'R18_GGTot
			Me.dcR18_GGTot = New DataColumn("R18_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_GGTot)
			'R18_Redd
			Me.dcR18_Redd = New DataColumn("R18_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_Redd)
			'R18_ReddEsteri
			Me.dcR18_ReddEsteri = New DataColumn("R18_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_ReddEsteri)
			'R18_Riten
			Me.dcR18_Riten = New DataColumn("R18_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_Riten)
			'R18_RITA
			Me.dcR18_RITA = New DataColumn("R18_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_RITA)
			'R18_AddReg
			Me.dcR18_AddReg = New DataColumn("R18_AddReg", GetType(Long), Nothing, MappingType.Element)
			' R18_AddReg is position 468, which is 460 + 8.
			Me.Columns.Add(Me.dcR18_AddReg)
			'R18_Acc
			Me.dcR18_Acc = New DataColumn("R18_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_Acc)
			'R18_SaldoAddCom
			Me.dcR18_SaldoAddCom = New DataColumn("R18_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_SaldoAddCom)
			'R18_AccCor
			Me.dcR18_AccCor = New DataColumn("R18_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_AccCor)
			'R18_CodTra390
			Me.dcR18_CodTra390 = New DataColumn("R18_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_CodTra390)
			'R18_Tra391
			Me.dcR18_Tra391 = New DataColumn("R18_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_Tra391)
			'R18_QuoReddEse
			Me.dcR18_QuoReddEse = New DataColumn("R18_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_QuoReddEse)
			'R18_Ese463
			Me.dcR18_Ese463 = New DataColumn("R18_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_Ese463)
			'R18_RedLav721
			Me.dcR18_RedLav721 = New DataColumn("R18_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_RedLav721)
			'R18_Bonus723
			Me.dcR18_Bonus723 = New DataColumn("R18_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_Bonus723)
			'R18_GGBonus726
			Me.dcR18_GGBonus726 = New DataColumn("R18_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR18_GGBonus726)
			'R18_DaCU
			Me.dcR18_DaCU = New DataColumn("R18_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR18_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR18_DaCU)
			'R19_CodPen
			Me.dcR19_CodPen = New DataColumn("R19_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R19 starts at 360 + 20 × 6 = 480.
			Me.Columns.Add(Me.dcR19_CodPen)
			'R19_TfrAssente
			Me.dcR19_TfrAssente = New DataColumn("R19_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_TfrAssente)
			'R19_AzzGG
			Me.dcR19_AzzGG = New DataColumn("R19_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR19_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR19_AzzGG)
			'R19_GGTot
			Me.dcR19_GGTot = New DataColumn("R19_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_GGTot)
			'R19_Redd
			Me.dcR19_Redd = New DataColumn("R19_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_Redd)
			'R19_ReddEsteri
			Me.dcR19_ReddEsteri = New DataColumn("R19_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_ReddEsteri)
			'R19_Riten
			Me.dcR19_Riten = New DataColumn("R19_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_Riten)
			'R19_RITA
			Me.dcR19_RITA = New DataColumn("R19_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_RITA)
			'R19_AddReg
			Me.dcR19_AddReg = New DataColumn("R19_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_AddReg)
			'R19_Acc
			Me.dcR19_Acc = New DataColumn("R19_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_Acc)
			'R19_SaldoAddCom
			Me.dcR19_SaldoAddCom = New DataColumn("R19_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_SaldoAddCom)
			'R19_AccCor
			Me.dcR19_AccCor = New DataColumn("R19_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_AccCor)
			'R19_CodTra390
			Me.dcR19_CodTra390 = New DataColumn("R19_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_CodTra390)
			'R19_Tra391
			Me.dcR19_Tra391 = New DataColumn("R19_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_Tra391)
			'R19_QuoReddEse
			Me.dcR19_QuoReddEse = New DataColumn("R19_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			' R19_QuoReddEse is position 494, which is 480 + 14.
			Me.Columns.Add(Me.dcR19_QuoReddEse)
			'R19_Ese463
			Me.dcR19_Ese463 = New DataColumn("R19_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_Ese463)
			'R19_RedLav721
			Me.dcR19_RedLav721 = New DataColumn("R19_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_RedLav721)
			'R19_Bonus723
			Me.dcR19_Bonus723 = New DataColumn("R19_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_Bonus723)
			'R19_GGBonus726
			Me.dcR19_GGBonus726 = New DataColumn("R19_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR19_GGBonus726)
			'R19_DaCU
			Me.dcR19_DaCU = New DataColumn("R19_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR19_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR19_DaCU)
			'R20_CodPen
			Me.dcR20_CodPen = New DataColumn("R20_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R20 starts at 360 + 20 × 7 = 500.
			Me.Columns.Add(Me.dcR20_CodPen)
			'R20_TfrAssente
			Me.dcR20_TfrAssente = New DataColumn("R20_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_TfrAssente)
			'R20_AzzGG
			Me.dcR20_AzzGG = New DataColumn("R20_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR20_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR20_AzzGG)
			'R20_GGTot
			Me.dcR20_GGTot = New DataColumn("R20_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_GGTot)
			'R20_Redd
			Me.dcR20_Redd = New DataColumn("R20_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_Redd)
			'R20_ReddEsteri
			Me.dcR20_ReddEsteri = New DataColumn("R20_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_ReddEsteri)
			'R20_Riten
			Me.dcR20_Riten = New DataColumn("R20_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_Riten)
			'R20_RITA
			Me.dcR20_RITA = New DataColumn("R20_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_RITA)
			'R20_AddReg
			Me.dcR20_AddReg = New DataColumn("R20_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_AddReg)
			'R20_Acc
			Me.dcR20_Acc = New DataColumn("R20_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_Acc)
			'R20_SaldoAddCom
			Me.dcR20_SaldoAddCom = New DataColumn("R20_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_SaldoAddCom)
			'R20_AccCor
			Me.dcR20_AccCor = New DataColumn("R20_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_AccCor)
			'R20_CodTra390
			Me.dcR20_CodTra390 = New DataColumn("R20_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_CodTra390)
			'R20_Tra391
			Me.dcR20_Tra391 = New DataColumn("R20_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_Tra391)
			'R20_QuoReddEse
			Me.dcR20_QuoReddEse = New DataColumn("R20_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_QuoReddEse)
			'R20_Ese463
			Me.dcR20_Ese463 = New DataColumn("R20_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_Ese463)
			'R20_RedLav721
			Me.dcR20_RedLav721 = New DataColumn("R20_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_RedLav721)
			'R20_Bonus723
			Me.dcR20_Bonus723 = New DataColumn("R20_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_Bonus723)
			'R20_GGBonus726
			Me.dcR20_GGBonus726 = New DataColumn("R20_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR20_GGBonus726)
			'R20_DaCU
			Me.dcR20_DaCU = New DataColumn("R20_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR20_DaCU.MaxLength = 1
			' R20_DaCU closes R20 at position 519, which is 500 + 19.
			Me.Columns.Add(Me.dcR20_DaCU)
			'R21_CodPen
			Me.dcR21_CodPen = New DataColumn("R21_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R21 starts at 360 + 20 × 8 = 520.
			Me.Columns.Add(Me.dcR21_CodPen)
			'R21_TfrAssente
			Me.dcR21_TfrAssente = New DataColumn("R21_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_TfrAssente)
			'R21_AzzGG
			Me.dcR21_AzzGG = New DataColumn("R21_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR21_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR21_AzzGG)
			'R21_GGTot
			Me.dcR21_GGTot = New DataColumn("R21_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_GGTot)
			'R21_Redd
			Me.dcR21_Redd = New DataColumn("R21_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_Redd)
			'R21_ReddEsteri
			Me.dcR21_ReddEsteri = New DataColumn("R21_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_ReddEsteri)
			'R21_Riten
			Me.dcR21_Riten = New DataColumn("R21_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_Riten)
			'R21_RITA
			Me.dcR21_RITA = New DataColumn("R21_RITA", GetType(Long), Nothing, MappingType.Element)
			' R21_RITA is position 527, which is 520 + 7.
			Me.Columns.Add(Me.dcR21_RITA)
			'R21_AddReg
			Me.dcR21_AddReg = New DataColumn("R21_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_AddReg)
			'R21_Acc
			Me.dcR21_Acc = New DataColumn("R21_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_Acc)
			'R21_SaldoAddCom
			Me.dcR21_SaldoAddCom = New DataColumn("R21_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_SaldoAddCom)
			'R21_AccCor
			Me.dcR21_AccCor = New DataColumn("R21_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_AccCor)
			'R21_CodTra390
			Me.dcR21_CodTra390 = New DataColumn("R21_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_CodTra390)
			'R21_Tra391
			Me.dcR21_Tra391 = New DataColumn("R21_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_Tra391)
			'R21_QuoReddEse
			Me.dcR21_QuoReddEse = New DataColumn("R21_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_QuoReddEse)
			'R21_Ese463
			Me.dcR21_Ese463 = New DataColumn("R21_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_Ese463)
			'R21_RedLav721
			Me.dcR21_RedLav721 = New DataColumn("R21_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_RedLav721)
			'R21_Bonus723
			Me.dcR21_Bonus723 = New DataColumn("R21_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_Bonus723)
			'R21_GGBonus726
			Me.dcR21_GGBonus726 = New DataColumn("R21_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR21_GGBonus726)
			'R21_DaCU
			Me.dcR21_DaCU = New DataColumn("R21_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR21_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR21_DaCU)
			'R22_CodPen
			Me.dcR22_CodPen = New DataColumn("R22_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R22 starts at 360 + 20 × 9 = 540.
			Me.Columns.Add(Me.dcR22_CodPen)
			'R22_TfrAssente
			Me.dcR22_TfrAssente = New DataColumn("R22_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_TfrAssente)
			'R22_AzzGG
			Me.dcR22_AzzGG = New DataColumn("R22_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR22_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR22_AzzGG)
			'R22_GGTot
			Me.dcR22_GGTot = New DataColumn("R22_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_GGTot)
			'R22_Redd
			Me.dcR22_Redd = New DataColumn("R22_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_Redd)
			'R22_ReddEsteri
			Me.dcR22_ReddEsteri = New DataColumn("R22_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_ReddEsteri)
			'R22_Riten
			Me.dcR22_Riten = New DataColumn("R22_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_Riten)
			'R22_RITA
			Me.dcR22_RITA = New DataColumn("R22_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_RITA)
			'R22_AddReg
			Me.dcR22_AddReg = New DataColumn("R22_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_AddReg)
			'R22_Acc
			Me.dcR22_Acc = New DataColumn("R22_Acc", GetType(Long), Nothing, MappingType.Element)
			' R22_Acc is position 549, which is 540 + 9.
			Me.Columns.Add(Me.dcR22_Acc)
			'R22_SaldoAddCom
			Me.dcR22_SaldoAddCom = New DataColumn("R22_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_SaldoAddCom)
			'R22_AccCor
			Me.dcR22_AccCor = New DataColumn("R22_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_AccCor)
			'R22_CodTra390
			Me.dcR22_CodTra390 = New DataColumn("R22_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_CodTra390)
			'R22_Tra391
			Me.dcR22_Tra391 = New DataColumn("R22_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_Tra391)
			'R22_QuoReddEse
			Me.dcR22_QuoReddEse = New DataColumn("R22_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_QuoReddEse)
			'R22_Ese463
			Me.dcR22_Ese463 = New DataColumn("R22_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_Ese463)
			'R22_RedLav721
			Me.dcR22_RedLav721 = New DataColumn("R22_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_RedLav721)
			'R22_Bonus723
			Me.dcR22_Bonus723 = New DataColumn("R22_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_Bonus723)
			'R22_GGBonus726
			Me.dcR22_GGBonus726 = New DataColumn("R22_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR22_GGBonus726)
			'R22_DaCU
			Me.dcR22_DaCU = New DataColumn("R22_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR22_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR22_DaCU)
			'R23_CodPen
			Me.dcR23_CodPen = New DataColumn("R23_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R23 starts at 360 + 20 × 10 = 560.
			Me.Columns.Add(Me.dcR23_CodPen)
			'R23_TfrAssente
			Me.dcR23_TfrAssente = New DataColumn("R23_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_TfrAssente)
			'R23_AzzGG
			Me.dcR23_AzzGG = New DataColumn("R23_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR23_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR23_AzzGG)
			'R23_GGTot
			Me.dcR23_GGTot = New DataColumn("R23_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_GGTot)
			'R23_Redd
			Me.dcR23_Redd = New DataColumn("R23_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_Redd)
			'R23_ReddEsteri
			Me.dcR23_ReddEsteri = New DataColumn("R23_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_ReddEsteri)
			'R23_Riten
			Me.dcR23_Riten = New DataColumn("R23_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_Riten)
			'R23_RITA
			Me.dcR23_RITA = New DataColumn("R23_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_RITA)
			'R23_AddReg
			Me.dcR23_AddReg = New DataColumn("R23_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_AddReg)
			'R23_Acc
			Me.dcR23_Acc = New DataColumn("R23_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_Acc)
			'R23_SaldoAddCom
			Me.dcR23_SaldoAddCom = New DataColumn("R23_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_SaldoAddCom)
			'R23_AccCor
			Me.dcR23_AccCor = New DataColumn("R23_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_AccCor)
			'R23_CodTra390
			Me.dcR23_CodTra390 = New DataColumn("R23_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_CodTra390)
			'R23_Tra391
			Me.dcR23_Tra391 = New DataColumn("R23_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_Tra391)
			'R23_QuoReddEse
			Me.dcR23_QuoReddEse = New DataColumn("R23_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_QuoReddEse)
			'R23_Ese463
			Me.dcR23_Ese463 = New DataColumn("R23_Ese463", GetType(Long), Nothing, MappingType.Element)
			' R23_Ese463 is position 575, which is 560 + 15.
			Me.Columns.Add(Me.dcR23_Ese463)
			'R23_RedLav721
			Me.dcR23_RedLav721 = New DataColumn("R23_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_RedLav721)
			'R23_Bonus723
			Me.dcR23_Bonus723 = New DataColumn("R23_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_Bonus723)
			'R23_GGBonus726
			Me.dcR23_GGBonus726 = New DataColumn("R23_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR23_GGBonus726)
			'R23_DaCU
			Me.dcR23_DaCU = New DataColumn("R23_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR23_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR23_DaCU)
			'R24_CodPen
			Me.dcR24_CodPen = New DataColumn("R24_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R24 starts at 360 + 20 × 11 = 580.
			Me.Columns.Add(Me.dcR24_CodPen)
			'R24_TfrAssente
			Me.dcR24_TfrAssente = New DataColumn("R24_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			' R24_TfrAssente is position 581, which is 580 + 1. It is Short like every TfrAssente.
			Me.Columns.Add(Me.dcR24_TfrAssente)
			'R24_AzzGG
			Me.dcR24_AzzGG = New DataColumn("R24_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR24_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR24_AzzGG)
			'R24_GGTot
			Me.dcR24_GGTot = New DataColumn("R24_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_GGTot)
			'R24_Redd
			Me.dcR24_Redd = New DataColumn("R24_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_Redd)
			'R24_ReddEsteri
			Me.dcR24_ReddEsteri = New DataColumn("R24_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_ReddEsteri)
			'R24_Riten
			Me.dcR24_Riten = New DataColumn("R24_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_Riten)
			'R24_RITA
			Me.dcR24_RITA = New DataColumn("R24_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_RITA)
			'R24_AddReg
			Me.dcR24_AddReg = New DataColumn("R24_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_AddReg)
			'R24_Acc
			Me.dcR24_Acc = New DataColumn("R24_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_Acc)
			'R24_SaldoAddCom
			Me.dcR24_SaldoAddCom = New DataColumn("R24_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_SaldoAddCom)
			'R24_AccCor
			Me.dcR24_AccCor = New DataColumn("R24_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_AccCor)
			'R24_CodTra390
			Me.dcR24_CodTra390 = New DataColumn("R24_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_CodTra390)
			'R24_Tra391
			Me.dcR24_Tra391 = New DataColumn("R24_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_Tra391)
			'R24_QuoReddEse
			Me.dcR24_QuoReddEse = New DataColumn("R24_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_QuoReddEse)
			'R24_Ese463
			Me.dcR24_Ese463 = New DataColumn("R24_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_Ese463)
			'R24_RedLav721
			Me.dcR24_RedLav721 = New DataColumn("R24_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_RedLav721)
			'R24_Bonus723
			Me.dcR24_Bonus723 = New DataColumn("R24_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_Bonus723)
			'R24_GGBonus726
			Me.dcR24_GGBonus726 = New DataColumn("R24_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR24_GGBonus726)
			'R24_DaCU
			Me.dcR24_DaCU = New DataColumn("R24_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR24_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR24_DaCU)
			'R25_CodPen
			Me.dcR25_CodPen = New DataColumn("R25_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R25 starts at 360 + 20 × 12 = 600.
			Me.Columns.Add(Me.dcR25_CodPen)
			'R25_TfrAssente
			Me.dcR25_TfrAssente = New DataColumn("R25_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_TfrAssente)
			'R25_AzzGG
			Me.dcR25_AzzGG = New DataColumn("R25_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR25_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR25_AzzGG)
			'R25_GGTot
			Me.dcR25_GGTot = New DataColumn("R25_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_GGTot)
			'R25_Redd
			Me.dcR25_Redd = New DataColumn("R25_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_Redd)
			'R25_ReddEsteri
			Me.dcR25_ReddEsteri = New DataColumn("R25_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_ReddEsteri)
			'R25_Riten
			Me.dcR25_Riten = New DataColumn("R25_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_Riten)
			'R25_RITA
			Me.dcR25_RITA = New DataColumn("R25_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_RITA)
			'R25_AddReg
			Me.dcR25_AddReg = New DataColumn("R25_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_AddReg)
			'R25_Acc
			Me.dcR25_Acc = New DataColumn("R25_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_Acc)
			'R25_SaldoAddCom
			Me.dcR25_SaldoAddCom = New DataColumn("R25_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			' R25_SaldoAddCom is position 610, which is 600 + 10.
			Me.Columns.Add(Me.dcR25_SaldoAddCom)
			'R25_AccCor
			Me.dcR25_AccCor = New DataColumn("R25_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_AccCor)
			'R25_CodTra390
			Me.dcR25_CodTra390 = New DataColumn("R25_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_CodTra390)
			'R25_Tra391
			Me.dcR25_Tra391 = New DataColumn("R25_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_Tra391)
			'R25_QuoReddEse
			Me.dcR25_QuoReddEse = New DataColumn("R25_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_QuoReddEse)
			'R25_Ese463
			Me.dcR25_Ese463 = New DataColumn("R25_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_Ese463)
			'R25_RedLav721
			Me.dcR25_RedLav721 = New DataColumn("R25_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_RedLav721)
			'R25_Bonus723
			Me.dcR25_Bonus723 = New DataColumn("R25_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_Bonus723)
			'R25_GGBonus726
			Me.dcR25_GGBonus726 = New DataColumn("R25_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR25_GGBonus726)
			'R25_DaCU
			Me.dcR25_DaCU = New DataColumn("R25_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR25_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR25_DaCU)
			'R26_CodPen
			Me.dcR26_CodPen = New DataColumn("R26_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R26 starts at 360 + 20 × 13 = 620.
			Me.Columns.Add(Me.dcR26_CodPen)
			'R26_TfrAssente
			Me.dcR26_TfrAssente = New DataColumn("R26_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_TfrAssente)
			'R26_AzzGG
			Me.dcR26_AzzGG = New DataColumn("R26_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR26_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR26_AzzGG)
			'R26_GGTot
			Me.dcR26_GGTot = New DataColumn("R26_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_GGTot)
			'R26_Redd
			Me.dcR26_Redd = New DataColumn("R26_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_Redd)
			'R26_ReddEsteri
			Me.dcR26_ReddEsteri = New DataColumn("R26_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_ReddEsteri)
			'R26_Riten
			Me.dcR26_Riten = New DataColumn("R26_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_Riten)
			'R26_RITA
			Me.dcR26_RITA = New DataColumn("R26_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_RITA)
			'R26_AddReg
			Me.dcR26_AddReg = New DataColumn("R26_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_AddReg)
			'R26_Acc
			Me.dcR26_Acc = New DataColumn("R26_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_Acc)
			'R26_SaldoAddCom
			Me.dcR26_SaldoAddCom = New DataColumn("R26_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_SaldoAddCom)
			'R26_AccCor
			Me.dcR26_AccCor = New DataColumn("R26_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_AccCor)
			'R26_CodTra390
			Me.dcR26_CodTra390 = New DataColumn("R26_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_CodTra390)
			'R26_Tra391
			Me.dcR26_Tra391 = New DataColumn("R26_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_Tra391)
			'R26_QuoReddEse
			Me.dcR26_QuoReddEse = New DataColumn("R26_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_QuoReddEse)
			'R26_Ese463
			Me.dcR26_Ese463 = New DataColumn("R26_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_Ese463)
			'R26_RedLav721
			Me.dcR26_RedLav721 = New DataColumn("R26_RedLav721", GetType(Long), Nothing, MappingType.Element)
			' R26_RedLav721 is position 636, which is 620 + 16.
			Me.Columns.Add(Me.dcR26_RedLav721)
			'R26_Bonus723
			Me.dcR26_Bonus723 = New DataColumn("R26_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_Bonus723)
			'R26_GGBonus726
			Me.dcR26_GGBonus726 = New DataColumn("R26_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR26_GGBonus726)
			'R26_DaCU
			Me.dcR26_DaCU = New DataColumn("R26_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR26_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR26_DaCU)
			'R27_CodPen
			Me.dcR27_CodPen = New DataColumn("R27_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R27 starts at 360 + 20 × 14 = 640.
			Me.Columns.Add(Me.dcR27_CodPen)
			'R27_TfrAssente
			Me.dcR27_TfrAssente = New DataColumn("R27_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_TfrAssente)
			'R27_AzzGG
			Me.dcR27_AzzGG = New DataColumn("R27_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR27_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR27_AzzGG)
			'R27_GGTot
			Me.dcR27_GGTot = New DataColumn("R27_GGTot", GetType(Short), Nothing, MappingType.Element)
			' R27_GGTot is position 643, which is 640 + 3.
			Me.Columns.Add(Me.dcR27_GGTot)
			'R27_Redd
			Me.dcR27_Redd = New DataColumn("R27_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_Redd)
			'R27_ReddEsteri
			Me.dcR27_ReddEsteri = New DataColumn("R27_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_ReddEsteri)
			'R27_Riten
			Me.dcR27_Riten = New DataColumn("R27_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_Riten)
			'R27_RITA
			Me.dcR27_RITA = New DataColumn("R27_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_RITA)
			'R27_AddReg
			Me.dcR27_AddReg = New DataColumn("R27_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_AddReg)
			'R27_Acc
			Me.dcR27_Acc = New DataColumn("R27_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_Acc)
			'R27_SaldoAddCom
			Me.dcR27_SaldoAddCom = New DataColumn("R27_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_SaldoAddCom)
			'R27_AccCor
			Me.dcR27_AccCor = New DataColumn("R27_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_AccCor)
			'R27_CodTra390
			Me.dcR27_CodTra390 = New DataColumn("R27_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_CodTra390)
			'R27_Tra391
			Me.dcR27_Tra391 = New DataColumn("R27_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_Tra391)
			'R27_QuoReddEse
			Me.dcR27_QuoReddEse = New DataColumn("R27_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_QuoReddEse)
			'R27_Ese463
			Me.dcR27_Ese463 = New DataColumn("R27_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_Ese463)
			'R27_RedLav721
			Me.dcR27_RedLav721 = New DataColumn("R27_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_RedLav721)
			'R27_Bonus723
			Me.dcR27_Bonus723 = New DataColumn("R27_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_Bonus723)
			'R27_GGBonus726
			Me.dcR27_GGBonus726 = New DataColumn("R27_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR27_GGBonus726)
			'R27_DaCU
			Me.dcR27_DaCU = New DataColumn("R27_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR27_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR27_DaCU)
			'R28_CodPen
			Me.dcR28_CodPen = New DataColumn("R28_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R28 starts at 360 + 20 × 15 = 660.
			Me.Columns.Add(Me.dcR28_CodPen)
			'R28_TfrAssente
			Me.dcR28_TfrAssente = New DataColumn("R28_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_TfrAssente)
			'R28_AzzGG
			Me.dcR28_AzzGG = New DataColumn("R28_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR28_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR28_AzzGG)
			'R28_GGTot
			Me.dcR28_GGTot = New DataColumn("R28_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_GGTot)
			'R28_Redd
			Me.dcR28_Redd = New DataColumn("R28_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_Redd)
			'R28_ReddEsteri
			Me.dcR28_ReddEsteri = New DataColumn("R28_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_ReddEsteri)
			'R28_Riten
			Me.dcR28_Riten = New DataColumn("R28_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_Riten)
			'R28_RITA
			Me.dcR28_RITA = New DataColumn("R28_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_RITA)
			'R28_AddReg
			Me.dcR28_AddReg = New DataColumn("R28_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_AddReg)
			'R28_Acc
			Me.dcR28_Acc = New DataColumn("R28_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_Acc)
			'R28_SaldoAddCom
			Me.dcR28_SaldoAddCom = New DataColumn("R28_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_SaldoAddCom)
			'R28_AccCor
			Me.dcR28_AccCor = New DataColumn("R28_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_AccCor)
			'R28_CodTra390
			Me.dcR28_CodTra390 = New DataColumn("R28_CodTra390", GetType(Short), Nothing, MappingType.Element)
			' R28_CodTra390 is position 672, which is 660 + 12.
			Me.Columns.Add(Me.dcR28_CodTra390)
			'R28_Tra391
			Me.dcR28_Tra391 = New DataColumn("R28_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_Tra391)
			'R28_QuoReddEse
			Me.dcR28_QuoReddEse = New DataColumn("R28_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_QuoReddEse)
			'R28_Ese463
			Me.dcR28_Ese463 = New DataColumn("R28_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_Ese463)
			'R28_RedLav721
			Me.dcR28_RedLav721 = New DataColumn("R28_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_RedLav721)
			'R28_Bonus723
			Me.dcR28_Bonus723 = New DataColumn("R28_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_Bonus723)
			'R28_GGBonus726
			Me.dcR28_GGBonus726 = New DataColumn("R28_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR28_GGBonus726)
			'R28_DaCU
			Me.dcR28_DaCU = New DataColumn("R28_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR28_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR28_DaCU)
			'R29_CodPen
			Me.dcR29_CodPen = New DataColumn("R29_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R29 starts at 360 + 20 × 16 = 680.
			Me.Columns.Add(Me.dcR29_CodPen)
			'R29_TfrAssente
			Me.dcR29_TfrAssente = New DataColumn("R29_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_TfrAssente)
			'R29_AzzGG
			Me.dcR29_AzzGG = New DataColumn("R29_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR29_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR29_AzzGG)
			'R29_GGTot
			Me.dcR29_GGTot = New DataColumn("R29_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_GGTot)
			'R29_Redd
			Me.dcR29_Redd = New DataColumn("R29_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_Redd)
			'R29_ReddEsteri
			Me.dcR29_ReddEsteri = New DataColumn("R29_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_ReddEsteri)
			'R29_Riten
			Me.dcR29_Riten = New DataColumn("R29_Riten", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_Riten)
			'R29_RITA
			Me.dcR29_RITA = New DataColumn("R29_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_RITA)
			'R29_AddReg
			Me.dcR29_AddReg = New DataColumn("R29_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_AddReg)
			'R29_Acc
			Me.dcR29_Acc = New DataColumn("R29_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_Acc)
			'R29_SaldoAddCom
			Me.dcR29_SaldoAddCom = New DataColumn("R29_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_SaldoAddCom)
			'R29_AccCor
			Me.dcR29_AccCor = New DataColumn("R29_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_AccCor)
			'R29_CodTra390
			Me.dcR29_CodTra390 = New DataColumn("R29_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_CodTra390)
			'R29_Tra391
			Me.dcR29_Tra391 = New DataColumn("R29_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_Tra391)
			'R29_QuoReddEse
			Me.dcR29_QuoReddEse = New DataColumn("R29_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_QuoReddEse)
			'R29_Ese463
			Me.dcR29_Ese463 = New DataColumn("R29_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_Ese463)
			'R29_RedLav721
			Me.dcR29_RedLav721 = New DataColumn("R29_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_RedLav721)
			'R29_Bonus723
			Me.dcR29_Bonus723 = New DataColumn("R29_Bonus723", GetType(Long), Nothing, MappingType.Element)
			' R29_Bonus723 is position 697, which is 680 + 17.
			Me.Columns.Add(Me.dcR29_Bonus723)
			'R29_GGBonus726
			Me.dcR29_GGBonus726 = New DataColumn("R29_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR29_GGBonus726)
			'R29_DaCU
			Me.dcR29_DaCU = New DataColumn("R29_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR29_DaCU.MaxLength = 1
			Me.Columns.Add(Me.dcR29_DaCU)
			'R30_CodPen
			Me.dcR30_CodPen = New DataColumn("R30_CodPen", GetType(Short), Nothing, MappingType.Element)
			' R30 starts at 360 + 20 × 17 = 700, the last group.
			Me.Columns.Add(Me.dcR30_CodPen)
			'R30_TfrAssente
			Me.dcR30_TfrAssente = New DataColumn("R30_TfrAssente", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_TfrAssente)
			'R30_AzzGG
			Me.dcR30_AzzGG = New DataColumn("R30_AzzGG", GetType(String), Nothing, MappingType.Element)
			Me.dcR30_AzzGG.MaxLength = 1
			Me.Columns.Add(Me.dcR30_AzzGG)
			'R30_GGTot
			Me.dcR30_GGTot = New DataColumn("R30_GGTot", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_GGTot)
			'R30_Redd
			Me.dcR30_Redd = New DataColumn("R30_Redd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_Redd)
			'R30_ReddEsteri
			Me.dcR30_ReddEsteri = New DataColumn("R30_ReddEsteri", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_ReddEsteri)
			'R30_Riten
			Me.dcR30_Riten = New DataColumn("R30_Riten", GetType(Long), Nothing, MappingType.Element)
			' R30_Riten is position 706, which is 700 + 6.
			Me.Columns.Add(Me.dcR30_Riten)
			'R30_RITA
			Me.dcR30_RITA = New DataColumn("R30_RITA", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_RITA)
			'R30_AddReg
			Me.dcR30_AddReg = New DataColumn("R30_AddReg", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_AddReg)
			'R30_Acc
			Me.dcR30_Acc = New DataColumn("R30_Acc", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_Acc)
			'R30_SaldoAddCom
			Me.dcR30_SaldoAddCom = New DataColumn("R30_SaldoAddCom", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_SaldoAddCom)
			'R30_AccCor
			Me.dcR30_AccCor = New DataColumn("R30_AccCor", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_AccCor)
			'R30_CodTra390
			Me.dcR30_CodTra390 = New DataColumn("R30_CodTra390", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_CodTra390)
			'R30_Tra391
			Me.dcR30_Tra391 = New DataColumn("R30_Tra391", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_Tra391)
			'R30_QuoReddEse
			Me.dcR30_QuoReddEse = New DataColumn("R30_QuoReddEse", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_QuoReddEse)
			'R30_Ese463
			Me.dcR30_Ese463 = New DataColumn("R30_Ese463", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_Ese463)
			'R30_RedLav721
			Me.dcR30_RedLav721 = New DataColumn("R30_RedLav721", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_RedLav721)
			'R30_Bonus723
			Me.dcR30_Bonus723 = New DataColumn("R30_Bonus723", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_Bonus723)
			'R30_GGBonus726
			Me.dcR30_GGBonus726 = New DataColumn("R30_GGBonus726", GetType(Short), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcR30_GGBonus726)
			'R30_DaCU
			Me.dcR30_DaCU = New DataColumn("R30_DaCU", GetType(String), Nothing, MappingType.Element)
			Me.dcR30_DaCU.MaxLength = 1
			' R30_DaCU closes the last group at position 719. C1 to C3, R4 to R12 and R13 to R30
			' make thirty groups of twenty, 600 columns in all.
			Me.Columns.Add(Me.dcR30_DaCU)
			'C16ReddSettTur
			Me.dcC16ReddSettTur = New DataColumn("C16ReddSettTur", GetType(Long), Nothing, MappingType.Element)
			' C16ReddSettTur opens C16 at position 720. Most C16 names have no underscore after
			' C16, while the three Bar flags do, as in C16_BarTassord. No single prefix rule
			' produces all the C16 names.
			Me.Columns.Add(Me.dcC16ReddSettTur)
			'C16TassOrd
			Me.dcC16TassOrd = New DataColumn("C16TassOrd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC16TassOrd)
			'C16ImpSost
			Me.dcC16ImpSost = New DataColumn("C16ImpSost", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC16ImpSost)
			'C16RitImpSost
			Me.dcC16RitImpSost = New DataColumn("C16RitImpSost", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC16RitImpSost)
			'C16ImpSostDeb
			Me.dcC16ImpSostDeb = New DataColumn("C16ImpSostDeb", GetType(Long), Nothing, MappingType.Element)
			' C16ImpSostDeb is position 724. C16ImpSosDeb at 729 is a different Long column whose
			' name differs by one letter, so each lookup has to use the exact spelling.
			Me.Columns.Add(Me.dcC16ImpSostDeb)
			'C16_BarTassord
			Me.dcC16_BarTassord = New DataColumn("C16_BarTassord", GetType(String), Nothing, MappingType.Element)
			Me.dcC16_BarTassord.MaxLength = 1
			' C16_BarTassord, C16_BarTasssost and C16_BarAssReq take positions 725 to 727. Each is
			' a one-character string like the C4 Bar flags, and each name is matched exactly as
			' written.
			Me.Columns.Add(Me.dcC16_BarTassord)
			'C16_BarTasssost
			Me.dcC16_BarTasssost = New DataColumn("C16_BarTasssost", GetType(String), Nothing, MappingType.Element)
			Me.dcC16_BarTasssost.MaxLength = 1
			Me.Columns.Add(Me.dcC16_BarTasssost)
			'C16_BarAssReq
			Me.dcC16_BarAssReq = New DataColumn("C16_BarAssReq", GetType(String), Nothing, MappingType.Element)
			Me.dcC16_BarAssReq.MaxLength = 1
			Me.Columns.Add(Me.dcC16_BarAssReq)
			'C16SommeAssTO
			Me.dcC16SommeAssTO = New DataColumn("C16SommeAssTO", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC16SommeAssTO)
			'C16ImpSosDeb
			Me.dcC16ImpSosDeb = New DataColumn("C16ImpSosDeb", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC16ImpSosDeb)
			'C16EccImp
			Me.dcC16EccImp = New DataColumn("C16EccImp", GetType(Long), Nothing, MappingType.Element)
			' C16EccImp is position 730 and ends the first C16 run. The C16 totals do not follow
			' directly, because NumInsUltRighiC16 and C5_LavSport come first.
			Me.Columns.Add(Me.dcC16EccImp)
			'NumInsUltRighiC16
			Me.dcNumInsUltRighiC16 = New DataColumn("NumInsUltRighiC16", GetType(Short), Nothing, MappingType.Element)
			' NumInsUltRighiC16 is a Short at position 731. It falls between the two C16 runs.
			Me.Columns.Add(Me.dcNumInsUltRighiC16)
			'C5_LavSport
			Me.dcC5_LavSport = New DataColumn("C5_LavSport", GetType(Long), Nothing, MappingType.Element)
			' C5_LavSport is position 732, far from the other C5 columns at 276 to 297. Its
			' position comes from this call order, not from its prefix.
			Me.Columns.Add(Me.dcC5_LavSport)
			'C16TotReddSettTur
			Me.dcC16TotReddSettTur = New DataColumn("C16TotReddSettTur", GetType(Long), Nothing, MappingType.Element)
			' C16TotReddSettTur, C16TotTassOrd, C16TotImpSost and C16TotRitImpSost take positions
			' 733 to 736. They repeat the first four C16 names with Tot inserted.
			Me.Columns.Add(Me.dcC16TotReddSettTur)
			'C16TotTassOrd
			Me.dcC16TotTassOrd = New DataColumn("C16TotTassOrd", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC16TotTassOrd)
			'C16TotImpSost
			Me.dcC16TotImpSost = New DataColumn("C16TotImpSost", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC16TotImpSost)
			'C16TotRitImpSost
			Me.dcC16TotRitImpSost = New DataColumn("C16TotRitImpSost", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC16TotRitImpSost)
			'NumInsUltRighiC17
			Me.dcNumInsUltRighiC17 = New DataColumn("NumInsUltRighiC17", GetType(Short), Nothing, MappingType.Element)
			' NumInsUltRighiC17 is a Short at position 737. It is added before the C17 columns,
			' whereas NumInsUltRighiC4 follows the C4 block.
			Me.Columns.Add(Me.dcNumInsUltRighiC17)
			'C17MaggReddImp
			Me.dcC17MaggReddImp = New DataColumn("C17MaggReddImp", GetType(Long), Nothing, MappingType.Element)
			' C17MaggReddImp and C17RiduzReddImp take positions 738 and 739. Both are Long and
			' start as DBNull.
			Me.Columns.Add(Me.dcC17MaggReddImp)
			'C17RiduzReddImp
			Me.dcC17RiduzReddImp = New DataColumn("C17RiduzReddImp", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC17RiduzReddImp)
			'C17TotBenefBase
			Me.dcC17TotBenefBase = New DataColumn("C17TotBenefBase", GetType(Long), Nothing, MappingType.Element)
			' The five C17Tot columns take positions 740 to 744. Each holds its own Long value,
			' and none is derived from another.
			Me.Columns.Add(Me.dcC17TotBenefBase)
			'C17TotBenefInfMil
			Me.dcC17TotBenefInfMil = New DataColumn("C17TotBenefInfMil", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC17TotBenefInfMil)
			'C17TotBenefSupMil
			Me.dcC17TotBenefSupMil = New DataColumn("C17TotBenefSupMil", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC17TotBenefSupMil)
			'C17TotFiglCar
			Me.dcC17TotFiglCar = New DataColumn("C17TotFiglCar", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC17TotFiglCar)
			'C17TotFiglCarInf2Mil
			Me.dcC17TotFiglCarInf2Mil = New DataColumn("C17TotFiglCarInf2Mil", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcC17TotFiglCarInf2Mil)
			'ReddLavSport
			Me.dcReddLavSport = New DataColumn("ReddLavSport", GetType(Long), Nothing, MappingType.Element)
			' ReddLavSport and BaseImpSost take positions 745 and 746 and have no section prefix.
			' ReddLavSport is a separate column from C5_LavSport.
			Me.Columns.Add(Me.dcReddLavSport)
			'BaseImpSost
			Me.dcBaseImpSost = New DataColumn("BaseImpSost", GetType(Long), Nothing, MappingType.Element)
			Me.Columns.Add(Me.dcBaseImpSost)
			'Sys_NumArc
			Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
			' Sys_NumArc is position 747 and the third part of the key. A value such as "001" fits
			' and "0001" throws. Once the constraint below makes the key primary, DBNull is
			' refused here too.
			Me.dcSys_NumArc.MaxLength = 3
			' The three key columns are String, so uniqueness follows the table's CaseSensitive
			' setting, which is False unless set on the table or its DataSet. In that case ("ab",
			' "x", "001") and ("AB", "X", "001") are the same key, and the second row is rejected.
			Me.Columns.Add(Me.dcSys_NumArc)
			'Sys_Identity
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
			' A new row gets its value automatically, so the column never needs to allow null.
			Me.dcSys_Identity.AllowDBNull = False
			' Values start at 1 and rise by 1 for each row created in this table instance, for
			' example 1, 2, 3. Values loaded or merged from elsewhere keep their own numbers.
			Me.dcSys_Identity.AutoIncrement = True
			' Numbers handed out are not given back. If rows 1 to 3 are added and row 2 is
			' removed, the next new row still gets 4.
			Me.dcSys_Identity.AutoIncrementSeed = 1
			' Sys_Identity is not part of Uqc740_020 and has no unique constraint of its own. Rows
			' loaded from elsewhere with the same Sys_Identity value are therefore not rejected by
			' this table.
			Me.dcSys_Identity.AutoIncrementStep = 1
			' Sys_Identity is position 748. AutoIncrement fills the column only when a new row
			' leaves it unassigned, and a value assigned before the row is added is kept.
			Me.Columns.Add(Me.dcSys_Identity)
			'Sys_NumDic
			Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
			' No default is set, so a row must have Sys_NumDic assigned before it is added to the
			' table. Otherwise the add throws NoNullAllowedException.
			Me.dcSys_NumDic.AllowDBNull = False
			' Sys_NumDic is position 749, so InitClass adds 750 columns. The constraint that
			' follows passes True as its last argument, which makes ChiavePadre, ChiaveCustom and
			' Sys_NumArc the primary key in that order. Rows.Find(New Object() {"AB12", "X01",
			' "001"}) then finds a row by those values in the same order. A table holds one
			' primary key, so a second primary-key constraint would throw.
			Me.Columns.Add(Me.dcSys_NumDic)
			' This must run after all three columns are added, because a constraint can only use
			' columns that already belong to the table.
			Me.Constraints.Add(New UniqueConstraint("Uqc740_020", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

		End Sub


	End Class

End Class

' Builds the column schema of the _740_609DataTable nested in ds740_609. InitClass creates each
' DataColumn, keeps it in a dc-prefixed field of the partial class, and appends it to the table's
' Columns collection, so a column's position equals the order of its Add call. Most columns are
' nullable Long, Short, Decimal or length-limited String values with no expression. A three-column
' unique constraint marked as primary key is added last. Sys_Identity is auto-numbered, and
' Sys_NumDic must be given a value before a row can join the table. Any dc field read before
' InitClass runs is Nothing, so the rest of the partial class depends on this method having run
' first.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_609
	Inherits DataSetBase
	
    Partial Public Class _740_609DataTable
        Inherits DataTableBase
        Implements IEnumerable

		''' <summary>
		''' Creates every column of the table and the key constraint in one pass. It is Private, so
		''' only members of _740_609DataTable can call it. It must run once, on a table with no
		''' columns. A second call would reuse names already in Columns, and DataColumnCollection
		''' rejects duplicate names with a DuplicateNameException, comparing names without regard to
		''' case. The constraint is added only after all the columns exist, because a
		''' UniqueConstraint can only refer to columns that already belong to this table.
		''' </summary>
		Private Sub InitClass()
			' Every column uses the same four-argument constructor. Passing Nothing as the
			' expression makes the column a plain stored value rather than a computed one.
			' MappingType.Element makes WriteXml and ReadXml treat the column as a child element
			' of the row. Because FLAG is added first, it sits at ordinal 0, and each later Add
			' takes the next ordinal.
			Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			' MaxLength limits only String columns. Assigning a longer string to a row throws an
			' ArgumentException instead of truncating it, so with a limit of 1, "A" is stored and
			' "AB" is rejected. Leaving the column as DBNull is still allowed, because AllowDBNull
			' keeps its default of True.
			Me.dcFLAG.MaxLength = 1
			Me.Columns.Add(dcFLAG)
			
			' DatVar accepts at most 6 characters and OraVar at most 4. For example, "123456" fits
			' DatVar, but "1234567" throws on assignment. Callers that build these strings must
			' format them to the limit before assigning. The table enforces only the length, not
			' the content.
			Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			Me.Columns.Add(dcDatVar)
			
			Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			Me.Columns.Add(dcOraVar)
			
			' FlagEdit is a one-character String column like FLAG. The two are separate columns,
			' so setting one has no effect on the other.
			Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			Me.Columns.Add(dcFlagEdit)
			
			' The "PK" entry in ExtendedProperties is only metadata in a PropertyCollection, and
			' ADO.NET attaches no behaviour to it. Uniqueness comes from the constraint added at
			' the end of InitClass. That constraint also makes this column non-nullable, which the
			' tag alone does not. ChiavePadre holds at most 4 characters.
			Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadre.MaxLength = 4
			Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiavePadre)
			
			' ChiaveCustom carries the same "PK" tag and is the second member of the composite
			' key, limited to 3 characters. Two rows may share ChiaveCustom as long as ChiavePadre
			' or Sys_NumArc differs.
			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiaveCustom)
			
			' Short columns are Int16, so they hold whole numbers from -32768 to 32767. A value
			' outside that range, such as 40000, fails to convert when it is assigned. Code that
			' unboxes a value must match the column type: DirectCast(row("Calc_P"), Long) fails on
			' this Int16 column, while CType converts it.
			Me.dcCalc_P = New DataColumn("Calc_P", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcCalc_P)
			
			Me.dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcForzaQuadro.MaxLength = 1
			Me.Columns.Add(dcForzaQuadro)
			
			' Provenienza is another Int16 column, with the same range and unboxing rule as
			' Calc_P. Other columns later in the table end in Provenienza under different
			' prefixes, so a lookup must use the exact name.
			Me.dcProvenienza = New DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcProvenienza)
			
			' Long columns are Int64 and store only whole numbers, so any fraction must be handled
			' before assignment. The P1 through P3 columns here share that type, and each one
			' starts as DBNull in a new row.
			Me.dcP1DiCui1 = New DataColumn("P1DiCui1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP1DiCui1)
			
			Me.dcP1Cal = New DataColumn("P1Cal", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP1Cal)
			
			' P2Dic and P2Spe are independent Int64 columns. The table keeps no relationship
			' between them, so any total or comparison between them is left to the code that fills
			' the row.
			Me.dcP2Dic = New DataColumn("P2Dic", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP2Dic)
			
			Me.dcP2Spe = New DataColumn("P2Spe", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP2Spe)
			
			' P3Dis and P3 are separate Int64 columns. The name P3 is a prefix of P3Dis, but a
			' lookup by name matches the whole name, so "P3" never resolves to P3Dis.
			Me.dcP3Dis = New DataColumn("P3Dis", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP3Dis)
			
			Me.dcP3 = New DataColumn("P3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP3)
			
			' The first of four column groups with the same layout, in this order: Rata (Int16),
			' Rim (Int64), Dic (Int64), Ali (Decimal), DiffFlag (Int16), Diff (Int64), Spe
			' (Int64). The first group has no suffix, and the next three add _2, _3 and _4. Code
			' that builds names in a loop must therefore treat the first group as a special case,
			' because "P4Rata_1" does not exist.
			Me.dcP4Rata = New DataColumn("P4Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Rata)
			
			Me.dcP4Rim = New DataColumn("P4Rim", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Rim)
			
			Me.dcP4Dic = New DataColumn("P4Dic", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Dic)
			
			' P4Ali is Decimal, unlike its Int64 neighbours, so it keeps fractional digits. For
			' example, 19.5 is stored as 19.5, while the same value sent to P4Dic would have to
			' become a whole number first.
			Me.dcP4Ali = New DataColumn("P4Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Ali)
			
			' P4DiffFlag is Int16 and P4Diff is Int64, so the two need different casts even though
			' their names differ only by "Flag".
			Me.dcP4DiffFlag = New DataColumn("P4DiffFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4DiffFlag)
			
			Me.dcP4Diff = New DataColumn("P4Diff", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Diff)
			
			Me.dcP4Spe = New DataColumn("P4Spe", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Spe)
			
			' The second P4 group repeats the seven-column layout with the _2 suffix, starting
			' here. Ali_2 is again the only Decimal column in the group.
			Me.dcP4Rata_2 = New DataColumn("P4Rata_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Rata_2)
			
			Me.dcP4Rim_2 = New DataColumn("P4Rim_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Rim_2)
			
			Me.dcP4Dic_2 = New DataColumn("P4Dic_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Dic_2)
			
			Me.dcP4Ali_2 = New DataColumn("P4Ali_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Ali_2)
			
			Me.dcP4DiffFlag_2 = New DataColumn("P4DiffFlag_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4DiffFlag_2)
			
			Me.dcP4Diff_2 = New DataColumn("P4Diff_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Diff_2)
			
			Me.dcP4Spe_2 = New DataColumn("P4Spe_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Spe_2)
			
			' The third P4 group follows the same order and types, with the _3 suffix. Keeping the
			' order identical across the groups means any reader that works by ordinal can step
			' through them by a fixed offset of seven.
			Me.dcP4Rata_3 = New DataColumn("P4Rata_3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Rata_3)
			
			Me.dcP4Rim_3 = New DataColumn("P4Rim_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Rim_3)
			
			Me.dcP4Dic_3 = New DataColumn("P4Dic_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Dic_3)
			
			Me.dcP4Ali_3 = New DataColumn("P4Ali_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Ali_3)
			
			Me.dcP4DiffFlag_3 = New DataColumn("P4DiffFlag_3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4DiffFlag_3)
			
			Me.dcP4Diff_3 = New DataColumn("P4Diff_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Diff_3)
			
			Me.dcP4Spe_3 = New DataColumn("P4Spe_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Spe_3)
			
			' The fourth and last P4 group uses the _4 suffix. No _5 group is defined, so a name
			' such as "P4Rata_5" finds no column. The DataColumnCollection indexer returns Nothing
			' for it, and the DataRow indexer throws an ArgumentException.
			Me.dcP4Rata_4 = New DataColumn("P4Rata_4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Rata_4)
			
			Me.dcP4Rim_4 = New DataColumn("P4Rim_4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Rim_4)
			
			Me.dcP4Dic_4 = New DataColumn("P4Dic_4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Dic_4)
			
			Me.dcP4Ali_4 = New DataColumn("P4Ali_4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Ali_4)
			
			Me.dcP4DiffFlag_4 = New DataColumn("P4DiffFlag_4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4DiffFlag_4)
			
			Me.dcP4Diff_4 = New DataColumn("P4Diff_4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Diff_4)
			
			Me.dcP4Spe_4 = New DataColumn("P4Spe_4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP4Spe_4)
			
			' NumIns_P4 is Int16 and comes straight after the four P4 groups. The table does not
			' tie its value to how many of those groups hold data, so any such agreement is up to
			' the code that writes it.
			Me.dcNumIns_P4 = New DataColumn("NumIns_P4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P4)
			
			' P5 has a single set of columns: Rata (Int16) followed by Dic and Spe (Int64). Unlike
			' P4, there is no repeated group.
			Me.dcP5Rata = New DataColumn("P5Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP5Rata)
			
			Me.dcP5Dic = New DataColumn("P5Dic", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP5Dic)
			
			Me.dcP5Spe = New DataColumn("P5Spe", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP5Spe)
			
			' The first P6 group holds only Rata (Int16) and Dic (Int64). NumIns_RP6 is added
			' between this group and the next, so the P6 groups are not next to each other by
			' ordinal.
			Me.dcP6Rata = New DataColumn("P6Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP6Rata)
			
			Me.dcP6Dic = New DataColumn("P6Dic", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP6Dic)
			
			' NumIns_RP6 uses an RP6 prefix rather than P6, and a lookup must use that exact
			' spelling. It is Int16, like NumIns_P4.
			Me.dcNumIns_RP6 = New DataColumn("NumIns_RP6", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_RP6)
			
			' The second and third P6 groups repeat the Rata/Dic pair with the _2 and _3 suffixes.
			' As with P4, the first group has no suffix.
			Me.dcP6Rata_2 = New DataColumn("P6Rata_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP6Rata_2)
			
			Me.dcP6Dic_2 = New DataColumn("P6Dic_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP6Dic_2)
			
			Me.dcP6Rata_3 = New DataColumn("P6Rata_3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP6Rata_3)
			
			Me.dcP6Dic_3 = New DataColumn("P6Dic_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP6Dic_3)
			
			' The P7 block starts with two Int16 columns, then eight Decimal columns running from
			' CostoAcqImmo to Ali. The Decimal columns keep fractional amounts exactly, so 1234.56
			' is stored as it is, with none of the rounding a binary floating type could
			' introduce.
			Me.dcP7CalcTotInt = New DataColumn("P7CalcTotInt", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7CalcTotInt)
			
			Me.dcP7MutuoCont = New DataColumn("P7MutuoCont", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7MutuoCont)
			
			Me.dcP7CostoAcqImmo = New DataColumn("P7CostoAcqImmo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7CostoAcqImmo)
			
			Me.dcP7InteressiPagati = New DataColumn("P7InteressiPagati", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7InteressiPagati)
			
			Me.dcP7CapitaleMutuo = New DataColumn("P7CapitaleMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7CapitaleMutuo)
			
			Me.dcP7CapRimb = New DataColumn("P7CapRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7CapRimb)
			
			Me.dcP7CapNewMutuo = New DataColumn("P7CapNewMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7CapNewMutuo)
			
			Me.dcP7Int = New DataColumn("P7Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7Int)
			
			Me.dcP7OnAcc = New DataColumn("P7OnAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7OnAcc)
			
			Me.dcP7Ali = New DataColumn("P7Ali", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7Ali)
			
			' After the Decimal run, P7 switches to Int64 for Dic, Spe, Dic2, Spe2, ImpCalc and
			' Detr_r1. Any value moved from the Decimal columns into these must first be brought
			' to a whole number by the calling code.
			Me.dcP7Dic = New DataColumn("P7Dic", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7Dic)
			
			Me.dcP7Spe = New DataColumn("P7Spe", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7Spe)
			
			' P7Dic2 and P7Spe2 add a bare "2" to the name, with no underscore, unlike the _2
			' suffix used in the P4 and P6 groups. Name-building code must follow each family's
			' own pattern.
			Me.dcP7Dic2 = New DataColumn("P7Dic2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7Dic2)
			
			Me.dcP7Spe2 = New DataColumn("P7Spe2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7Spe2)
			
			Me.dcP7ImpCalc = New DataColumn("P7ImpCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7ImpCalc)
			
			Me.dcP7Detr_r1 = New DataColumn("P7Detr_r1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7Detr_r1)
			
			' P7NoAbPrinc is a one-character String column that closes the P7 block. Assigning a
			' string of two or more characters throws.
			Me.dcP7NoAbPrinc = New DataColumn("P7NoAbPrinc", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP7NoAbPrinc.MaxLength = 1
			Me.Columns.Add(dcP7NoAbPrinc)
			
			' The P7B block mirrors P7 from CalcTotInt through Ali, with the same types in the
			' same order. It has no Dic, Spe, Dic2 or Spe2 columns and goes straight to
			' P7BImpCalc. An offset that works inside P7 therefore stops matching after the Ali
			' column.
			Me.dcP7BCalcTotInt = New DataColumn("P7BCalcTotInt", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BCalcTotInt)
			
			Me.dcP7BMutuoCont = New DataColumn("P7BMutuoCont", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BMutuoCont)
			
			Me.dcP7BCostoAcqImmo = New DataColumn("P7BCostoAcqImmo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BCostoAcqImmo)
			
			Me.dcP7BInteressiPagati = New DataColumn("P7BInteressiPagati", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BInteressiPagati)
			
			Me.dcP7BCapitaleMutuo = New DataColumn("P7BCapitaleMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BCapitaleMutuo)
			
			Me.dcP7BCapRimb = New DataColumn("P7BCapRimb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BCapRimb)
			
			Me.dcP7BCapNewMutuo = New DataColumn("P7BCapNewMutuo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BCapNewMutuo)
			
			Me.dcP7BInt = New DataColumn("P7BInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BInt)
			
			Me.dcP7BOnAcc = New DataColumn("P7BOnAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BOnAcc)
			
			Me.dcP7BAli = New DataColumn("P7BAli", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BAli)
			
			Me.dcP7BImpCalc = New DataColumn("P7BImpCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7BImpCalc)
			
			' This Int64 column is named P7Detr_r2, without the B, even though it sits inside the
			' P7B block. A lookup built as "P7BDetr_r2" finds no column.
			Me.dcP7Detr_r2 = New DataColumn("P7Detr_r2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP7Detr_r2)
			
			' P7BNoAbPrinc is one character long, like P7NoAbPrinc, and ends the P7B block.
			Me.dcP7BNoAbPrinc = New DataColumn("P7BNoAbPrinc", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP7BNoAbPrinc.MaxLength = 1
			Me.Columns.Add(dcP7BNoAbPrinc)
			
			' NumIns_P7 is Int16, but NumIns_Oneri right after it is Int64. NumIns columns do not
			' share one type across the table, so each must be read with a cast that matches its
			' own column.
			Me.dcNumIns_P7 = New DataColumn("NumIns_P7", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P7)
			
			Me.dcNumIns_Oneri = New DataColumn("NumIns_Oneri", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_Oneri)
			
			' The TotAltriOneri columns are all Int64. The RAP versions are separate columns, so
			' setting TotAltriOneri19 leaves TotAltriOneri19RAP unchanged.
			Me.dcTotAltriOneri19 = New DataColumn("TotAltriOneri19", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcTotAltriOneri19)
			
			Me.dcTotAltriOneri19RAP = New DataColumn("TotAltriOneri19RAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcTotAltriOneri19RAP)
			
			Me.dcTotAltriOneri26 = New DataColumn("TotAltriOneri26", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcTotAltriOneri26)
			
			Me.dcTotAltriOneri26RAP = New DataColumn("TotAltriOneri26RAP", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcTotAltriOneri26RAP)
			
			' In TotAltriOneri30_71, _76 and _90, the numbers after the underscore are just part
			' of each name, and the three columns are independent Int64 values.
			Me.dcTotAltriOneri30_71 = New DataColumn("TotAltriOneri30_71", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcTotAltriOneri30_71)
			
			Me.dcTotAltriOneri30_76 = New DataColumn("TotAltriOneri30_76", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcTotAltriOneri30_76)
			
			Me.dcTotAltriOneri30_90 = New DataColumn("TotAltriOneri30_90", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcTotAltriOneri30_90)
			
			' P14DataLeasing allows up to 8 characters, the same limit as P32DatStipSon. A longer
			' string throws on assignment. The column stores text only, so nothing parses or
			' checks what the text means.
			Me.dcP14DataLeasing = New DataColumn("P14DataLeasing", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP14DataLeasing.MaxLength = 8
			Me.Columns.Add(dcP14DataLeasing)
			
			' P14Anni is Int16, while the amount columns that follow are Int64.
			Me.dcP14Anni = New DataColumn("P14Anni", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14Anni)
			
			' P14 keeps paired Int64 columns, ImportoMan with Importo and PrezzoMan with Prezzo.
			' The table does not link either pair, so choosing between the two values of a pair is
			' left to the code that uses them.
			Me.dcP14ImportoMan = New DataColumn("P14ImportoMan", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14ImportoMan)
			
			Me.dcP14Importo = New DataColumn("P14Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14Importo)
			
			Me.dcP14PrezzoMan = New DataColumn("P14PrezzoMan", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14PrezzoMan)
			
			Me.dcP14Prezzo = New DataColumn("P14Prezzo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14Prezzo)
			
			' NumIns_P14 is Int16 and sits between the first P14 amounts and P14ImportoSucc and
			' P14PrezzoSucc. Those two columns therefore do not follow P14Prezzo by ordinal.
			Me.dcNumIns_P14 = New DataColumn("NumIns_P14", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P14)
			
			Me.dcP14ImportoSucc = New DataColumn("P14ImportoSucc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14ImportoSucc)
			
			Me.dcP14PrezzoSucc = New DataColumn("P14PrezzoSucc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14PrezzoSucc)
			
			' P15Calc is a one-character String. P15TotSpeSan and P15c2 through P15c8 after it are
			' Int64. There is no P15c1 column.
			Me.dcP15Calc = New DataColumn("P15Calc", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP15Calc.MaxLength = 1
			Me.Columns.Add(dcP15Calc)
			
			Me.dcP15TotSpeSan = New DataColumn("P15TotSpeSan", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15TotSpeSan)
			
			Me.dcP15c2 = New DataColumn("P15c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15c2)
			
			Me.dcP15c3 = New DataColumn("P15c3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15c3)
			
			Me.dcP15c4 = New DataColumn("P15c4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15c4)
			
			Me.dcP15c5 = New DataColumn("P15c5", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15c5)
			
			Me.dcP15c6 = New DataColumn("P15c6", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15c6)
			
			Me.dcP15c7 = New DataColumn("P15c7", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15c7)
			
			Me.dcP15c8 = New DataColumn("P15c8", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15c8)
			
			' P1_19 comes after the P15 columns, not next to the other P1 columns near the top. An
			' ordinal-based reader must look for it here.
			Me.dcP1_19 = New DataColumn("P1_19", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP1_19)
			
			' P21Alt is Decimal between the Int64 columns P21Tot, P21RO and P21TotCont, so it can
			' hold a fractional value that its neighbours cannot.
			Me.dcP21Tot = New DataColumn("P21Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP21Tot)
			
			Me.dcP21Alt = New DataColumn("P21Alt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP21Alt)
			
			Me.dcP21RO = New DataColumn("P21RO", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP21RO)
			
			Me.dcP21TotCont = New DataColumn("P21TotCont", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP21TotCont)
			
			' Each of the three P22 groups (P22, P22B, P22C) has a 16-character String column
			' followed by two Int64 columns. A 16-character value fits here, but the same value
			' would throw in P57ProCodFis, which is limited to 11.
			Me.dcP22CodFis = New DataColumn("P22CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP22CodFis.MaxLength = 16
			Me.Columns.Add(dcP22CodFis)
			
			Me.dcP22 = New DataColumn("P22", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP22)
			
			' P22_3 is an Int64 column of its own, not the third member of a numbered set.
			Me.dcP22_3 = New DataColumn("P22_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP22_3)
			
			' The second P22 group uses a B inserted before the column's suffix (P22BCodFis, P22B,
			' P22B_3). It does not add _2 at the end.
			Me.dcP22BCodFis = New DataColumn("P22BCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP22BCodFis.MaxLength = 16
			Me.Columns.Add(dcP22BCodFis)
			
			Me.dcP22B = New DataColumn("P22B", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP22B)
			
			Me.dcP22B_3 = New DataColumn("P22B_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP22B_3)
			
			' The third P22 group follows the B pattern with a C. No D group exists.
			Me.dcP22CCodFis = New DataColumn("P22CCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP22CCodFis.MaxLength = 16
			Me.Columns.Add(dcP22CCodFis)
			
			Me.dcP22C = New DataColumn("P22C", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP22C)
			
			Me.dcP22C_3 = New DataColumn("P22C_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP22C_3)
			
			' NumIns_P22 is Int16. Its value is not checked against the three P22 groups.
			Me.dcNumIns_P22 = New DataColumn("NumIns_P22", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P22)
			
			' P23 mixes types: CalcLav, CalcContrLav and RipY are Int16, TotContrVers and ContrLav
			' are Decimal, and Dic and Spe are Int64. Each assignment must fit its own column's
			' type.
			Me.dcP23CalcLav = New DataColumn("P23CalcLav", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP23CalcLav)
			
			Me.dcP23TotContrVers = New DataColumn("P23TotContrVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP23TotContrVers)
			
			Me.dcP23CalcContrLav = New DataColumn("P23CalcContrLav", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP23CalcContrLav)
			
			Me.dcP23ContrLav = New DataColumn("P23ContrLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP23ContrLav)
			
			Me.dcP23RipY = New DataColumn("P23RipY", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP23RipY)
			
			Me.dcP23Dic = New DataColumn("P23Dic", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP23Dic)
			
			Me.dcP23Spe = New DataColumn("P23Spe", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP23Spe)
			
			' P24 and P25 are Int64. NumIns_P24 between them is also Int64, unlike the Int16
			' NumIns_P22.
			Me.dcP24 = New DataColumn("P24", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP24)
			
			Me.dcNumIns_P24 = New DataColumn("NumIns_P24", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P24)
			
			Me.dcP25 = New DataColumn("P25", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP25)
			
			' The first of seven P26 groups, each in the order Cod (Int16), c1 (Decimal), Dic
			' (Decimal), Spe (Int64), with suffixes _1 through _7. Unlike P4, numbering here
			' starts at _1, so a loop from 1 to 7 builds every name. Dic is Decimal here, whereas
			' it is Int64 in P4, P5 and P7.
			Me.dcP26Cod_1 = New DataColumn("P26Cod_1", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Cod_1)
			
			Me.dcP26c1_1 = New DataColumn("P26c1_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26c1_1)
			
			Me.dcP26Dic_1 = New DataColumn("P26Dic_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Dic_1)
			
			Me.dcP26Spe_1 = New DataColumn("P26Spe_1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Spe_1)
			
			' The second P26 group keeps the same order and types as the first. Reading by
			' ordinal, each group is four columns after the one before.
			Me.dcP26Cod_2 = New DataColumn("P26Cod_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Cod_2)
			
			Me.dcP26c1_2 = New DataColumn("P26c1_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26c1_2)
			
			Me.dcP26Dic_2 = New DataColumn("P26Dic_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Dic_2)
			
			Me.dcP26Spe_2 = New DataColumn("P26Spe_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Spe_2)
			
			Me.dcP26Cod_3 = New DataColumn("P26Cod_3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Cod_3)
			
			Me.dcP26c1_3 = New DataColumn("P26c1_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26c1_3)
			
			Me.dcP26Dic_3 = New DataColumn("P26Dic_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Dic_3)
			
			Me.dcP26Spe_3 = New DataColumn("P26Spe_3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Spe_3)
			
			Me.dcP26Cod_4 = New DataColumn("P26Cod_4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Cod_4)
			
			Me.dcP26c1_4 = New DataColumn("P26c1_4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26c1_4)
			
			Me.dcP26Dic_4 = New DataColumn("P26Dic_4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Dic_4)
			
			Me.dcP26Spe_4 = New DataColumn("P26Spe_4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Spe_4)
			
			' Groups _5 through _7 continue the same four-column pattern. "P26Cod_8" finds no
			' column.
			Me.dcP26Cod_5 = New DataColumn("P26Cod_5", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Cod_5)
			
			Me.dcP26c1_5 = New DataColumn("P26c1_5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26c1_5)
			
			Me.dcP26Dic_5 = New DataColumn("P26Dic_5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Dic_5)
			
			Me.dcP26Spe_5 = New DataColumn("P26Spe_5", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Spe_5)
			
			Me.dcP26Cod_6 = New DataColumn("P26Cod_6", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Cod_6)
			
			Me.dcP26c1_6 = New DataColumn("P26c1_6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26c1_6)
			
			Me.dcP26Dic_6 = New DataColumn("P26Dic_6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Dic_6)
			
			Me.dcP26Spe_6 = New DataColumn("P26Spe_6", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Spe_6)
			
			Me.dcP26Cod_7 = New DataColumn("P26Cod_7", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Cod_7)
			
			Me.dcP26c1_7 = New DataColumn("P26c1_7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26c1_7)
			
			Me.dcP26Dic_7 = New DataColumn("P26Dic_7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Dic_7)
			
			Me.dcP26Spe_7 = New DataColumn("P26Spe_7", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26Spe_7)
			
			' NumIns_P26 is Int16 and follows the seventh P26 group.
			Me.dcNumIns_P26 = New DataColumn("NumIns_P26", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P26)
			
			' P27SogCar is Int16. P27c1 to P27c3 and the later P28, P29 and P30 triples are all
			' Int64, each family with exactly c1, c2 and c3.
			Me.dcP27SogCar = New DataColumn("P27SogCar", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP27SogCar)
			
			Me.dcP27c1 = New DataColumn("P27c1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP27c1)
			
			Me.dcP27c2 = New DataColumn("P27c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP27c2)
			
			Me.dcP27c3 = New DataColumn("P27c3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP27c3)
			
			' The P28 columns are three Int64 values with the same c1 to c3 naming as P27.
			Me.dcP28c1 = New DataColumn("P28c1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP28c1)
			
			Me.dcP28c2 = New DataColumn("P28c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP28c2)
			
			Me.dcP28c3 = New DataColumn("P28c3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP28c3)
			
			' The P29 triple has the same naming. A separate one-character String column named P29
			' is added much later, and it is a different column from these.
			Me.dcP29c1 = New DataColumn("P29c1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP29c1)
			
			Me.dcP29c2 = New DataColumn("P29c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP29c2)
			
			Me.dcP29c3 = New DataColumn("P29c3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP29c3)
			
			' The P30 triple ends the run of c1 to c3 families.
			Me.dcP30c1 = New DataColumn("P30c1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP30c1)
			
			Me.dcP30c2 = New DataColumn("P30c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP30c2)
			
			Me.dcP30c3 = New DataColumn("P30c3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP30c3)
			
			' NumIns_P32 is Int64. P32DatStipSon after it allows at most 8 characters.
			Me.dcNumIns_P32 = New DataColumn("NumIns_P32", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P32)
			
			Me.dcP32DatStipSon = New DataColumn("P32DatStipSon", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP32DatStipSon.MaxLength = 8
			Me.Columns.Add(dcP32DatStipSon)
			
			' The P32 amount columns are Int64 and come in pairs, SpesaManSon with SpesaSon and
			' SpesaMan with Spesa. P32Tot is stored, not computed, so it does not update when the
			' others change.
			Me.dcP32SpesaManSon = New DataColumn("P32SpesaManSon", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP32SpesaManSon)
			
			Me.dcP32SpesaSon = New DataColumn("P32SpesaSon", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP32SpesaSon)
			
			Me.dcP32IntSon = New DataColumn("P32IntSon", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP32IntSon)
			
			Me.dcP32SpesaMan = New DataColumn("P32SpesaMan", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP32SpesaMan)
			
			Me.dcP32Spesa = New DataColumn("P32Spesa", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP32Spesa)
			
			Me.dcP32Int = New DataColumn("P32Int", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP32Int)
			
			Me.dcP32Tot = New DataColumn("P32Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP32Tot)
			
			' The three P33 columns are Int64. The one-character String column P33 is a different
			' column added later, and a name lookup tells them apart by the full name.
			Me.dcP33Restituite = New DataColumn("P33Restituite", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP33Restituite)
			
			Me.dcP33Residuo = New DataColumn("P33Residuo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP33Residuo)
			
			Me.dcP33Totale = New DataColumn("P33Totale", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP33Totale)
			
			' NumIns_P34 is Int64. P34ParIva allows 11 characters, the same limit as P56_ParIva
			' and P80ParIva.
			Me.dcNumIns_P34 = New DataColumn("NumIns_P34", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P34)
			
			Me.dcP34ParIva = New DataColumn("P34ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP34ParIva.MaxLength = 11
			Me.Columns.Add(dcP34ParIva)
			
			' The P34 amounts are Int64. P34TotaleImporto is a stored column with no expression,
			' so it changes only when code assigns it.
			Me.dcP34Imp = New DataColumn("P34Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP34Imp)
			
			Me.dcP34Deduzione = New DataColumn("P34Deduzione", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP34Deduzione)
			
			Me.dcP34RL34 = New DataColumn("P34RL34", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP34RL34)
			
			Me.dcP34TotaleImporto = New DataColumn("P34TotaleImporto", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP34TotaleImporto)
			
			' The three P34Res columns differ only by the digits at the end of their names. They
			' are separate Int64 columns with nothing linking them.
			Me.dcP34Res2021 = New DataColumn("P34Res2021", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP34Res2021)
			
			Me.dcP34Res2020 = New DataColumn("P34Res2020", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP34Res2020)
			
			Me.dcP34Res2019 = New DataColumn("P34Res2019", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP34Res2019)
			
			' P34Provenienza and P34ProStato are Int16. The same pair appears under the P56 and
			' P80 prefixes, and P57 has its own set with a ProCodFis column in between.
			Me.dcP34Provenienza = New DataColumn("P34Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP34Provenienza)
			
			Me.dcP34ProStato = New DataColumn("P34ProStato", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP34ProStato)
			
			' The P36 columns are Int64. There are three numbered columns and four Residuo
			' variants, and all of them are independent stored values.
			Me.dcP36c1 = New DataColumn("P36c1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP36c1)
			
			Me.dcP36c2 = New DataColumn("P36c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP36c2)
			
			Me.dcP36c3 = New DataColumn("P36c3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP36c3)
			
			Me.dcP36ResiduoNew = New DataColumn("P36ResiduoNew", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP36ResiduoNew)
			
			Me.dcP36Residuo = New DataColumn("P36Residuo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP36Residuo)
			
			Me.dcP36ResiduoPrec = New DataColumn("P36ResiduoPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP36ResiduoPrec)
			
			Me.dcP36ResiduoPrecPrec = New DataColumn("P36ResiduoPrecPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP36ResiduoPrecPrec)
			
			' P36_Irpef is one of several Int64 columns ending in _Irpef. Most of the others are
			' added together near the end of InitClass.
			Me.dcP36_Irpef = New DataColumn("P36_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP36_Irpef)
			
			' P39Tot is Int64. The three NumIns_III columns after it are also Int64, and the III
			' suffix letters A, B and C come back in the SuperBonus flag names later on.
			Me.dcP39Tot = New DataColumn("P39Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP39Tot)
			
			Me.dcNumIns_IIIA = New DataColumn("NumIns_IIIA", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_IIIA)
			
			Me.dcNumIns_IIIB = New DataColumn("NumIns_IIIB", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_IIIB)
			
			Me.dcNumIns_IIIC = New DataColumn("NumIns_IIIC", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_IIIC)
			
			' The P48 totals are Int64 and are added in the order 60, 50, 65, 70, 75, 80, 85, 90,
			' 110, then BonusVerde. The numbers in the names are not in ascending order, so the
			' order must be copied exactly by any reader that goes by position.
			Me.dcP48Tot60 = New DataColumn("P48Tot60", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48Tot60)
			
			Me.dcP48Tot50 = New DataColumn("P48Tot50", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48Tot50)
			
			Me.dcP48Tot65 = New DataColumn("P48Tot65", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48Tot65)
			
			Me.dcP48Tot70 = New DataColumn("P48Tot70", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48Tot70)
			
			Me.dcP48Tot75 = New DataColumn("P48Tot75", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48Tot75)
			
			Me.dcP48Tot80 = New DataColumn("P48Tot80", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48Tot80)
			
			Me.dcP48Tot85 = New DataColumn("P48Tot85", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48Tot85)
			
			Me.dcP48Tot90 = New DataColumn("P48Tot90", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48Tot90)
			
			Me.dcP48Tot110 = New DataColumn("P48Tot110", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48Tot110)
			
			Me.dcP48TotBonusVerde = New DataColumn("P48TotBonusVerde", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP48TotBonusVerde)
			
			' P49 repeats the P48 order and adds P49TotDetrRN just before P49TotBonusVerde. From
			' that point on, P49's offsets stop lining up with P48's.
			Me.dcP49Tot60 = New DataColumn("P49Tot60", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49Tot60)
			
			Me.dcP49Tot50 = New DataColumn("P49Tot50", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49Tot50)
			
			Me.dcP49Tot65 = New DataColumn("P49Tot65", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49Tot65)
			
			Me.dcP49Tot70 = New DataColumn("P49Tot70", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49Tot70)
			
			Me.dcP49Tot75 = New DataColumn("P49Tot75", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49Tot75)
			
			Me.dcP49Tot80 = New DataColumn("P49Tot80", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49Tot80)
			
			Me.dcP49Tot85 = New DataColumn("P49Tot85", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49Tot85)
			
			Me.dcP49Tot90 = New DataColumn("P49Tot90", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49Tot90)
			
			Me.dcP49Tot110 = New DataColumn("P49Tot110", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49Tot110)
			
			Me.dcP49TotDetrRN = New DataColumn("P49TotDetrRN", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49TotDetrRN)
			
			Me.dcP49TotBonusVerde = New DataColumn("P49TotBonusVerde", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP49TotBonusVerde)
			
			' NumIns_P56 is Int64. The first P56 set runs in the order Codice (Int16), Anno
			' (String 4), ImportoSpesa and Perc (Decimal), Importo and ImportoCalc (Int64), PerC4
			' and Rata (Int16), Opzione (String 1), then Int64 rate totals.
			Me.dcNumIns_P56 = New DataColumn("NumIns_P56", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P56)
			
			Me.dcP56_Codice = New DataColumn("P56_Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_Codice)
			
			' P56_Anno is a String limited to 4 characters. A 5-character value throws on
			' assignment. The table does not check that the text is numeric.
			Me.dcP56_Anno = New DataColumn("P56_Anno", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP56_Anno.MaxLength = 4
			Me.Columns.Add(dcP56_Anno)
			
			Me.dcP56_ImportoSpesa = New DataColumn("P56_ImportoSpesa", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_ImportoSpesa)
			
			Me.dcP56_Perc = New DataColumn("P56_Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_Perc)
			
			Me.dcP56_Importo = New DataColumn("P56_Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_Importo)
			
			Me.dcP56_ImportoCalc = New DataColumn("P56_ImportoCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_ImportoCalc)
			
			Me.dcP56_PerC4 = New DataColumn("P56_PerC4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_PerC4)
			
			Me.dcP56_Rata = New DataColumn("P56_Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_Rata)
			
			' P56_Opzione allows a single character. Assigning an empty string is allowed and is
			' not the same as leaving the column DBNull.
			Me.dcP56_Opzione = New DataColumn("P56_Opzione", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP56_Opzione.MaxLength = 1
			Me.Columns.Add(dcP56_Opzione)
			
			Me.dcP56_ImportoRata = New DataColumn("P56_ImportoRata", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_ImportoRata)
			
			Me.dcP56_TotRataSpett = New DataColumn("P56_TotRataSpett", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSpett)
			
			Me.dcP56_TotRataSpett56 = New DataColumn("P56_TotRataSpett56", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSpett56)
			
			' NumIns_P56C is Int64. P56_ParIva is limited to 11 characters and comes first in the
			' second P56 set.
			Me.dcNumIns_P56C = New DataColumn("NumIns_P56C", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P56C)
			
			Me.dcP56_ParIva = New DataColumn("P56_ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP56_ParIva.MaxLength = 11
			Me.Columns.Add(dcP56_ParIva)
			
			' The second P56 set adds a 2 to the names, but it is not a full copy of the first. It
			' has no Perc or Importo equivalent, and its order is Codice2, Anno2, ImportoSpesa2,
			' ImportoCalc2, Per2C4, Rata2, Opzione2, ImportoRata2. The 2 sits inside Per2C4 rather
			' than at the end.
			Me.dcP56_Codice2 = New DataColumn("P56_Codice2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_Codice2)
			
			Me.dcP56_Anno2 = New DataColumn("P56_Anno2", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP56_Anno2.MaxLength = 4
			Me.Columns.Add(dcP56_Anno2)
			
			Me.dcP56_ImportoSpesa2 = New DataColumn("P56_ImportoSpesa2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_ImportoSpesa2)
			
			Me.dcP56_ImportoCalc2 = New DataColumn("P56_ImportoCalc2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_ImportoCalc2)
			
			Me.dcP56_Per2C4 = New DataColumn("P56_Per2C4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_Per2C4)
			
			Me.dcP56_Rata2 = New DataColumn("P56_Rata2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_Rata2)
			
			Me.dcP56_Opzione2 = New DataColumn("P56_Opzione2", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP56_Opzione2.MaxLength = 1
			Me.Columns.Add(dcP56_Opzione2)
			
			Me.dcP56_ImportoRata2 = New DataColumn("P56_ImportoRata2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_ImportoRata2)
			
			' The P56_TotRSpet110 columns come in two forms for each of _4 and _5, with and
			' without a c before the number. All four are separate Int64 columns.
			Me.dcP56_TotRSpet110_4 = New DataColumn("P56_TotRSpet110_4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet110_4)
			
			Me.dcP56_TotRSpet110c_4 = New DataColumn("P56_TotRSpet110c_4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet110c_4)
			
			Me.dcP56_TotRSpet110_5 = New DataColumn("P56_TotRSpet110_5", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet110_5)
			
			Me.dcP56_TotRSpet110c_5 = New DataColumn("P56_TotRSpet110c_5", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet110c_5)
			
			' P56_TotRataSpe110_4 and _5 are spelled Spe, not Spett, so they are different columns
			' from the TotRSpet110 ones above.
			Me.dcP56_TotRataSpe110_4 = New DataColumn("P56_TotRataSpe110_4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSpe110_4)
			
			Me.dcP56_TotRataSpe110_5 = New DataColumn("P56_TotRataSpe110_5", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSpe110_5)
			
			Me.dcP56_TotRataSpett2 = New DataColumn("P56_TotRataSpett2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSpett2)
			
			' The 90 and 70 families each have three Int64 columns: a base column, a _56 one and a
			' _56c one. Name lookup ignores case, so "p56_totrspet90_56C" resolves to
			' P56_TotRSpet90_56c.
			Me.dcP56_TotRSpet90 = New DataColumn("P56_TotRSpet90", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet90)
			
			Me.dcP56_TotRSpet90_56 = New DataColumn("P56_TotRSpet90_56", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet90_56)
			
			Me.dcP56_TotRSpet90_56c = New DataColumn("P56_TotRSpet90_56c", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet90_56c)
			
			Me.dcP56_TotRSpet70 = New DataColumn("P56_TotRSpet70", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet70)
			
			Me.dcP56_TotRSpet70_56 = New DataColumn("P56_TotRSpet70_56", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet70_56)
			
			Me.dcP56_TotRSpet70_56c = New DataColumn("P56_TotRSpet70_56c", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRSpet70_56c)
			
			' NumIns_P57 is Int64. The first P57 group runs in the order NRata (Int16), SpeArredo
			' and Perc (Decimal), Importo (Int64), Calc (Int16), ImportoC2 and ImpoRata (Int64).
			Me.dcNumIns_P57 = New DataColumn("NumIns_P57", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P57)
			
			Me.dcP57_NRata = New DataColumn("P57_NRata", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_NRata)
			
			Me.dcP57_SpeArredo = New DataColumn("P57_SpeArredo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_SpeArredo)
			
			Me.dcP57_Perc = New DataColumn("P57_Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_Perc)
			
			Me.dcP57_Importo = New DataColumn("P57_Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_Importo)
			
			Me.dcP57_Calc = New DataColumn("P57_Calc", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_Calc)
			
			Me.dcP57_ImportoC2 = New DataColumn("P57_ImportoC2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_ImportoC2)
			
			Me.dcP57_ImpoRata = New DataColumn("P57_ImpoRata", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_ImpoRata)
			
			' The second P57 group repeats that seven-column order with _2 at the end of every
			' name, including ImportoC2_2. P57_ImportoC2 already contains a 2, so that 2 does not
			' mark a group.
			Me.dcP57_NRata_2 = New DataColumn("P57_NRata_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_NRata_2)
			
			Me.dcP57_SpeArredo_2 = New DataColumn("P57_SpeArredo_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_SpeArredo_2)
			
			Me.dcP57_Perc_2 = New DataColumn("P57_Perc_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_Perc_2)
			
			Me.dcP57_Importo_2 = New DataColumn("P57_Importo_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_Importo_2)
			
			Me.dcP57_Calc_2 = New DataColumn("P57_Calc_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_Calc_2)
			
			Me.dcP57_ImportoC2_2 = New DataColumn("P57_ImportoC2_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_ImportoC2_2)
			
			Me.dcP57_ImpoRata_2 = New DataColumn("P57_ImpoRata_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_ImpoRata_2)
			
			' P57_TotRateMod and P57TotRate are separate Int64 columns. The second has no
			' underscore after P57, so spelling it with one finds no column.
			Me.dcP57_TotRateMod = New DataColumn("P57_TotRateMod", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_TotRateMod)
			
			Me.dcP57TotRate = New DataColumn("P57TotRate", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57TotRate)
			
			' P58_SpeArredo is Int64, while P57_SpeArredo is Decimal. P58_Importo is Decimal,
			' while P57_Importo is Int64. Copying values between these families means converting
			' in opposite directions.
			Me.dcP58_SpeseCalc = New DataColumn("P58_SpeseCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP58_SpeseCalc)
			
			' P58_35Anni is a one-character String column. Its name starts with a digit after the
			' underscore, which is allowed in a DataColumn name and in a lookup by name.
			Me.dcP58_35Anni = New DataColumn("P58_35Anni", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP58_35Anni.MaxLength = 1
			Me.Columns.Add(dcP58_35Anni)
			
			Me.dcP58_SpeArredo = New DataColumn("P58_SpeArredo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP58_SpeArredo)
			
			Me.dcP58_Perc = New DataColumn("P58_Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP58_Perc)
			
			Me.dcP58_Importo = New DataColumn("P58_Importo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP58_Importo)
			
			' E58_ImpRata starts with E rather than P, although it sits between P58 and P59
			' columns. A lookup built with the P prefix finds no column.
			Me.dcE58_ImpRata = New DataColumn("E58_ImpRata", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcE58_ImpRata)
			
			' P59_NRata is Int16 and P59_Importo is Int64. E59_ImpRata and P59_ImportoRata after
			' them are both Int64 and independent of each other.
			Me.dcP59_NRata = New DataColumn("P59_NRata", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP59_NRata)
			
			Me.dcP59_Importo = New DataColumn("P59_Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP59_Importo)
			
			Me.dcE59_ImpRata = New DataColumn("E59_ImpRata", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcE59_ImpRata)
			
			Me.dcP59_ImportoRata = New DataColumn("P59_ImportoRata", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP59_ImportoRata)
			
			' P60_TotRateC1 to C4 are Int64. The other P60 totals, named by percentage, are added
			' much later in InitClass.
			Me.dcP60_TotRateC1 = New DataColumn("P60_TotRateC1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP60_TotRateC1)
			
			Me.dcP60_TotRateC2 = New DataColumn("P60_TotRateC2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP60_TotRateC2)
			
			Me.dcP60_TotRateC3 = New DataColumn("P60_TotRateC3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP60_TotRateC3)
			
			Me.dcP60_TotRateC4 = New DataColumn("P60_TotRateC4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP60_TotRateC4)
			
			' NumIns_SezIV is Int64. It is the only NumIns column here whose name has a section
			' word instead of a P number.
			Me.dcNumIns_SezIV = New DataColumn("NumIns_SezIV", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_SezIV)
			
			' The P65Rata columns follow the order 50, 55, 65, 70, 75, 80, 85, 90, 110, and then
			' 60 last. A reader that assumes ascending order would find 60 at the end of the run,
			' not between 55 and 65.
			Me.dcP65Rata50 = New DataColumn("P65Rata50", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata50)
			
			Me.dcP65Rata55 = New DataColumn("P65Rata55", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata55)
			
			Me.dcP65Rata65 = New DataColumn("P65Rata65", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata65)
			
			Me.dcP65Rata70 = New DataColumn("P65Rata70", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata70)
			
			Me.dcP65Rata75 = New DataColumn("P65Rata75", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata75)
			
			Me.dcP65Rata80 = New DataColumn("P65Rata80", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata80)
			
			Me.dcP65Rata85 = New DataColumn("P65Rata85", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata85)
			
			Me.dcP65Rata90 = New DataColumn("P65Rata90", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata90)
			
			Me.dcP65Rata110 = New DataColumn("P65Rata110", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata110)
			
			Me.dcP65Rata60 = New DataColumn("P65Rata60", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP65Rata60)
			
			' P66Detrazione keeps the same order as P65Rata, including 60 last, so the two runs
			' line up column for column. P66TotDetrazione follows as a stored Int64 value that
			' nothing recomputes.
			Me.dcP66Detrazione50 = New DataColumn("P66Detrazione50", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione50)
			
			Me.dcP66Detrazione55 = New DataColumn("P66Detrazione55", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione55)
			
			Me.dcP66Detrazione65 = New DataColumn("P66Detrazione65", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione65)
			
			Me.dcP66Detrazione70 = New DataColumn("P66Detrazione70", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione70)
			
			Me.dcP66Detrazione75 = New DataColumn("P66Detrazione75", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione75)
			
			Me.dcP66Detrazione80 = New DataColumn("P66Detrazione80", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione80)
			
			Me.dcP66Detrazione85 = New DataColumn("P66Detrazione85", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione85)
			
			Me.dcP66Detrazione90 = New DataColumn("P66Detrazione90", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione90)
			
			Me.dcP66Detrazione110 = New DataColumn("P66Detrazione110", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione110)
			
			Me.dcP66Detrazione60 = New DataColumn("P66Detrazione60", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66Detrazione60)
			
			Me.dcP66TotDetrazione = New DataColumn("P66TotDetrazione", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP66TotDetrazione)
			
			' The first of six P71 groups, each in the order Tipologia, Giorni, GiorniCalc
			' (Int16), Perc, PercCalc (Decimal), Canone (Int64). The first group has no suffix,
			' and groups 2 to 6 add a bare digit with no underscore, for example P71Giorni2.
			Me.dcP71Tipologia = New DataColumn("P71Tipologia", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Tipologia)
			
			' P71Giorni and P71GiorniCalc are both Int16, so a day count above 32767 cannot be
			' stored.
			Me.dcP71Giorni = New DataColumn("P71Giorni", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Giorni)
			
			Me.dcP71GiorniCalc = New DataColumn("P71GiorniCalc", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71GiorniCalc)
			
			' P71Perc and P71PercCalc are Decimal and keep values such as 33.33 exactly.
			Me.dcP71Perc = New DataColumn("P71Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Perc)
			
			Me.dcP71PercCalc = New DataColumn("P71PercCalc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71PercCalc)
			
			Me.dcP71Canone = New DataColumn("P71Canone", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Canone)
			
			' The second P71 group uses the bare suffix 2. The same pattern goes on through 6, so
			' the layout is six columns per group, read by ordinal.
			Me.dcP71Tipologia2 = New DataColumn("P71Tipologia2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Tipologia2)
			
			Me.dcP71Giorni2 = New DataColumn("P71Giorni2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Giorni2)
			
			Me.dcP71GiorniCalc2 = New DataColumn("P71GiorniCalc2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71GiorniCalc2)
			
			Me.dcP71Perc2 = New DataColumn("P71Perc2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Perc2)
			
			Me.dcP71PercCalc2 = New DataColumn("P71PercCalc2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71PercCalc2)
			
			Me.dcP71Canone2 = New DataColumn("P71Canone2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Canone2)
			
			Me.dcP71Tipologia3 = New DataColumn("P71Tipologia3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Tipologia3)
			
			Me.dcP71Giorni3 = New DataColumn("P71Giorni3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Giorni3)
			
			Me.dcP71GiorniCalc3 = New DataColumn("P71GiorniCalc3", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71GiorniCalc3)
			
			Me.dcP71Perc3 = New DataColumn("P71Perc3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Perc3)
			
			Me.dcP71PercCalc3 = New DataColumn("P71PercCalc3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71PercCalc3)
			
			Me.dcP71Canone3 = New DataColumn("P71Canone3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Canone3)
			
			Me.dcP71Tipologia4 = New DataColumn("P71Tipologia4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Tipologia4)
			
			Me.dcP71Giorni4 = New DataColumn("P71Giorni4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Giorni4)
			
			Me.dcP71GiorniCalc4 = New DataColumn("P71GiorniCalc4", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71GiorniCalc4)
			
			Me.dcP71Perc4 = New DataColumn("P71Perc4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Perc4)
			
			Me.dcP71PercCalc4 = New DataColumn("P71PercCalc4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71PercCalc4)
			
			Me.dcP71Canone4 = New DataColumn("P71Canone4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Canone4)
			
			Me.dcP71Tipologia5 = New DataColumn("P71Tipologia5", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Tipologia5)
			
			Me.dcP71Giorni5 = New DataColumn("P71Giorni5", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Giorni5)
			
			Me.dcP71GiorniCalc5 = New DataColumn("P71GiorniCalc5", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71GiorniCalc5)
			
			Me.dcP71Perc5 = New DataColumn("P71Perc5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Perc5)
			
			Me.dcP71PercCalc5 = New DataColumn("P71PercCalc5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71PercCalc5)
			
			Me.dcP71Canone5 = New DataColumn("P71Canone5", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Canone5)
			
			' The sixth and last P71 group. No P71Tipologia7 column exists.
			Me.dcP71Tipologia6 = New DataColumn("P71Tipologia6", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Tipologia6)
			
			Me.dcP71Giorni6 = New DataColumn("P71Giorni6", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Giorni6)
			
			Me.dcP71GiorniCalc6 = New DataColumn("P71GiorniCalc6", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71GiorniCalc6)
			
			Me.dcP71Perc6 = New DataColumn("P71Perc6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Perc6)
			
			Me.dcP71PercCalc6 = New DataColumn("P71PercCalc6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71PercCalc6)
			
			Me.dcP71Canone6 = New DataColumn("P71Canone6", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP71Canone6)
			
			' NumIns_P71 is Int16. Its value is not tied to how many P71 groups hold data.
			Me.dcNumIns_P71 = New DataColumn("NumIns_P71", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P71)
			
			' The first P72 group is Giorni1, Giorni2 (Int16), Perc and PercCalc (Decimal). The
			' second group appends _2 to each name. So P72Giorni2 belongs to the first group and
			' P72Giorni2_2 to the second, an easy pair to mix up.
			Me.dcP72Giorni1 = New DataColumn("P72Giorni1", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP72Giorni1)
			
			Me.dcP72Giorni2 = New DataColumn("P72Giorni2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP72Giorni2)
			
			Me.dcP72Perc = New DataColumn("P72Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP72Perc)
			
			Me.dcP72PercCalc = New DataColumn("P72PercCalc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP72PercCalc)
			
			Me.dcP72Giorni1_2 = New DataColumn("P72Giorni1_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP72Giorni1_2)
			
			Me.dcP72Giorni2_2 = New DataColumn("P72Giorni2_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP72Giorni2_2)
			
			Me.dcP72Perc_2 = New DataColumn("P72Perc_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP72Perc_2)
			
			Me.dcP72PercCalc_2 = New DataColumn("P72PercCalc_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP72PercCalc_2)
			
			' NumIns_P72 is Int16 and follows the two P72 groups.
			Me.dcNumIns_P72 = New DataColumn("NumIns_P72", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P72)
			
			' P73Ettari is Decimal, so it can hold a fractional value. P73SP_ROII, P73 and P73Calc
			' are Int64, and P73Calc is stored, not computed.
			Me.dcP73Ettari = New DataColumn("P73Ettari", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP73Ettari)
			
			Me.dcP73SP_ROII = New DataColumn("P73SP_ROII", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP73SP_ROII)
			
			Me.dcP73 = New DataColumn("P73", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP73)
			
			Me.dcP73Calc = New DataColumn("P73Calc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP73Calc)
			
			' P80NumIns puts NumIns after the prefix, unlike the NumIns_ columns elsewhere, and it
			' is Int64. P80ParIva allows 11 characters and P80CodId allows 20.
			Me.dcP80NumIns = New DataColumn("P80NumIns", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80NumIns)
			
			Me.dcP80ParIva = New DataColumn("P80ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP80ParIva.MaxLength = 11
			Me.Columns.Add(dcP80ParIva)
			
			Me.dcP80CodId = New DataColumn("P80CodId", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP80CodId.MaxLength = 20
			Me.Columns.Add(dcP80CodId)
			
			' P80TipoInv and P80Codice are Int16. The P80 amounts around them are Int64.
			Me.dcP80TipoInv = New DataColumn("P80TipoInv", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80TipoInv)
			
			Me.dcP80AmmInv = New DataColumn("P80AmmInv", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80AmmInv)
			
			Me.dcP80Codice = New DataColumn("P80Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80Codice)
			
			Me.dcP80AmmDetr = New DataColumn("P80AmmDetr", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80AmmDetr)
			
			' P80AmmDetr50 and P80TotDetr50 are separate from P80AmmDetr and P80TotDetr. The
			' digits are part of the names, and none of these values is derived from another by
			' the table.
			Me.dcP80AmmDetr50 = New DataColumn("P80AmmDetr50", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80AmmDetr50)
			
			Me.dcP80TotDetr = New DataColumn("P80TotDetr", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80TotDetr)
			
			Me.dcP80TotDetr50 = New DataColumn("P80TotDetr50", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80TotDetr50)
			
			Me.dcP80Interessi = New DataColumn("P80Interessi", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80Interessi)
			
			Me.dcP80Detraz = New DataColumn("P80Detraz", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80Detraz)
			
			Me.dcP80Ecced = New DataColumn("P80Ecced", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80Ecced)
			
			' P80Provenienza and P80ProStato follow the same Int16 pair pattern as P34 and P56.
			Me.dcP80Provenienza = New DataColumn("P80Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80Provenienza)
			
			Me.dcP80ProStato = New DataColumn("P80ProStato", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80ProStato)
			
			' P80AmmDetrCod1 and Cod2 are here, but Cod3, Cod4 and P80AmmDetrTOT are added near
			' the end of InitClass. An ordinal walk over the P80 columns must jump to find them.
			Me.dcP80AmmDetrCod1 = New DataColumn("P80AmmDetrCod1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80AmmDetrCod1)
			
			Me.dcP80AmmDetrCod2 = New DataColumn("P80AmmDetrCod2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80AmmDetrCod2)
			
			' P82 is a one-character String column.
			Me.dcP82 = New DataColumn("P82", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP82.MaxLength = 1
			Me.Columns.Add(dcP82)
			
			' Each of the two P83 groups has Cod (Int16), Dic (Int64) and a bare-numbered Int64
			' column, with suffixes _1 and _2.
			Me.dcP83Cod_1 = New DataColumn("P83Cod_1", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP83Cod_1)
			
			Me.dcP83Dic_1 = New DataColumn("P83Dic_1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP83Dic_1)
			
			Me.dcP83_1 = New DataColumn("P83_1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP83_1)
			
			Me.dcP83Cod_2 = New DataColumn("P83Cod_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP83Cod_2)
			
			Me.dcP83Dic_2 = New DataColumn("P83Dic_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP83Dic_2)
			
			Me.dcP83_2 = New DataColumn("P83_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP83_2)
			
			' NumIns_P83 is Int16, and P90_NumIns below it is also Int16.
			Me.dcNumIns_P83 = New DataColumn("NumIns_P83", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P83)
			
			' P90_Codice is Int16 and P90_Importo is Int64.
			Me.dcP90_Codice = New DataColumn("P90_Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP90_Codice)
			
			Me.dcP90_Importo = New DataColumn("P90_Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP90_Importo)
			
			Me.dcP90_NumIns = New DataColumn("P90_NumIns", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP90_NumIns)
			
			' P91_ImportoC1 to C4 are four independent Int64 columns.
			Me.dcP91_ImportoC1 = New DataColumn("P91_ImportoC1", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP91_ImportoC1)
			
			Me.dcP91_ImportoC2 = New DataColumn("P91_ImportoC2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP91_ImportoC2)
			
			Me.dcP91_ImportoC3 = New DataColumn("P91_ImportoC3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP91_ImportoC3)
			
			Me.dcP91_ImportoC4 = New DataColumn("P91_ImportoC4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP91_ImportoC4)
			
			' The PA1 columns alternate between Int16 counts and Decimal amounts. They start a run
			' of columns that use the PA prefix as well as P.
			Me.dcPA1_NumSco = New DataColumn("PA1_NumSco", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcPA1_NumSco)
			
			Me.dcPA1_Importo = New DataColumn("PA1_Importo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcPA1_Importo)
			
			Me.dcPA1_NumFat = New DataColumn("PA1_NumFat", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcPA1_NumFat)
			
			Me.dcPA1_Fattura = New DataColumn("PA1_Fattura", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcPA1_Fattura)
			
			' PA2NumDoc is Int16, with no underscore after the prefix, unlike PA1_NumSco.
			Me.dcPA2NumDoc = New DataColumn("PA2NumDoc", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcPA2NumDoc)
			
			' A long run of one-character String columns starts here. The prefixes PA and P mix
			' freely (PA8, PA10, P12, PA14, P16 and so on), so a lookup must use each name exactly
			' as it stands, apart from case.
			Me.dcPA3_SoggPorta = New DataColumn("PA3_SoggPorta", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA3_SoggPorta.MaxLength = 1
			Me.Columns.Add(dcPA3_SoggPorta)
			
			' PA7_MutuoAcq is Int16 inside this run of String flags. PA7_MutuoAbPrinc, added
			' later, is a one-character String, so the two PA7 columns need different types of
			' value.
			Me.dcPA7_MutuoAcq = New DataColumn("PA7_MutuoAcq", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcPA7_MutuoAcq)
			
			Me.dcPA8 = New DataColumn("PA8", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA8.MaxLength = 1
			Me.Columns.Add(dcPA8)
			
			Me.dcPA10 = New DataColumn("PA10", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA10.MaxLength = 1
			Me.Columns.Add(dcPA10)
			
			Me.dcP12 = New DataColumn("P12", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP12.MaxLength = 1
			Me.Columns.Add(dcP12)
			
			Me.dcPA14 = New DataColumn("PA14", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA14.MaxLength = 1
			Me.Columns.Add(dcPA14)
			
			Me.dcP16 = New DataColumn("P16", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP16.MaxLength = 1
			Me.Columns.Add(dcP16)
			
			Me.dcPA18 = New DataColumn("PA18", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA18.MaxLength = 1
			Me.Columns.Add(dcPA18)
			
			' PA25_Hand has the same one-character limit as the flags around it.
			Me.dcPA25_Hand = New DataColumn("PA25_Hand", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA25_Hand.MaxLength = 1
			Me.Columns.Add(dcPA25_Hand)
			
			' The one-character String P29 has the same stem as the Int64 columns P29c1 to P29c3
			' and P29_Irpef, but it is a column of its own.
			Me.dcP29 = New DataColumn("P29", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP29.MaxLength = 1
			Me.Columns.Add(dcP29)
			
			Me.dcP33 = New DataColumn("P33", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP33.MaxLength = 1
			Me.Columns.Add(dcP33)
			
			' PA_BarDocumenta has no number after the prefix. It is still a one-character String.
			Me.dcPA_BarDocumenta = New DataColumn("PA_BarDocumenta", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA_BarDocumenta.MaxLength = 1
			Me.Columns.Add(dcPA_BarDocumenta)
			
			' PA_NumAuto is Int16 and interrupts the String flags once more, so a loop that
			' assumes every column in the run is a String would fail here.
			Me.dcPA_NumAuto = New DataColumn("PA_NumAuto", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcPA_NumAuto)
			
			' PA38 and PA39 are one-character Strings. The flags that follow them go back to the P
			' prefix.
			Me.dcPA38 = New DataColumn("PA38", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA38.MaxLength = 1
			Me.Columns.Add(dcPA38)
			
			Me.dcPA39 = New DataColumn("PA39", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA39.MaxLength = 1
			Me.Columns.Add(dcPA39)
			
			Me.dcP40 = New DataColumn("P40", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP40.MaxLength = 1
			Me.Columns.Add(dcP40)
			
			Me.dcP44 = New DataColumn("P44", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP44.MaxLength = 1
			Me.Columns.Add(dcP44)
			
			Me.dcP45 = New DataColumn("P45", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP45.MaxLength = 1
			Me.Columns.Add(dcP45)
			
			Me.dcP46 = New DataColumn("P46", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP46.MaxLength = 1
			Me.Columns.Add(dcP46)
			
			Me.dcP47 = New DataColumn("P47", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP47.MaxLength = 1
			Me.Columns.Add(dcP47)
			
			Me.dcP48 = New DataColumn("P48", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP48.MaxLength = 1
			Me.Columns.Add(dcP48)
			
			' P81Bar, P14Bar, P23Bar and P32Bar share the Bar ending but are spread through this
			' run rather than grouped together.
			Me.dcP81Bar = New DataColumn("P81Bar", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP81Bar.MaxLength = 1
			Me.Columns.Add(dcP81Bar)
			
			Me.dcP14Bar = New DataColumn("P14Bar", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP14Bar.MaxLength = 1
			Me.Columns.Add(dcP14Bar)
			
			Me.dcPA43 = New DataColumn("PA43", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA43.MaxLength = 1
			Me.Columns.Add(dcPA43)
			
			' P41Rist, P41Anni and, a little later, P41Verde are separate one-character flags.
			' P23Bar and P32Bar sit between them.
			Me.dcP41Rist = New DataColumn("P41Rist", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP41Rist.MaxLength = 1
			Me.Columns.Add(dcP41Rist)
			
			Me.dcP41Anni = New DataColumn("P41Anni", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP41Anni.MaxLength = 1
			Me.Columns.Add(dcP41Anni)
			
			Me.dcP23Bar = New DataColumn("P23Bar", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP23Bar.MaxLength = 1
			Me.Columns.Add(dcP23Bar)
			
			Me.dcP32Bar = New DataColumn("P32Bar", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP32Bar.MaxLength = 1
			Me.Columns.Add(dcP32Bar)
			
			Me.dcP41Verde = New DataColumn("P41Verde", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP41Verde.MaxLength = 1
			Me.Columns.Add(dcP41Verde)
			
			' The P61Tipo flags are numbered 1 to 16 and then 30 to 33, with nothing from 17 to
			' 29. A loop over 1 to 33 would find no column at "P61Tipo17": the
			' DataColumnCollection indexer returns Nothing, and the DataRow indexer throws an
			' ArgumentException.
			Me.dcP61Tipo1 = New DataColumn("P61Tipo1", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo1.MaxLength = 1
			Me.Columns.Add(dcP61Tipo1)
			
			Me.dcP61Tipo2 = New DataColumn("P61Tipo2", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo2.MaxLength = 1
			Me.Columns.Add(dcP61Tipo2)
			
			Me.dcP61Tipo3 = New DataColumn("P61Tipo3", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo3.MaxLength = 1
			Me.Columns.Add(dcP61Tipo3)
			
			Me.dcP61Tipo4 = New DataColumn("P61Tipo4", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo4.MaxLength = 1
			Me.Columns.Add(dcP61Tipo4)
			
			Me.dcP61Tipo5 = New DataColumn("P61Tipo5", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo5.MaxLength = 1
			Me.Columns.Add(dcP61Tipo5)
			
			Me.dcP61Tipo6 = New DataColumn("P61Tipo6", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo6.MaxLength = 1
			Me.Columns.Add(dcP61Tipo6)
			
			Me.dcP61Tipo7 = New DataColumn("P61Tipo7", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo7.MaxLength = 1
			Me.Columns.Add(dcP61Tipo7)
			
			Me.dcP61Tipo8 = New DataColumn("P61Tipo8", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo8.MaxLength = 1
			Me.Columns.Add(dcP61Tipo8)
			
			Me.dcP61Tipo9 = New DataColumn("P61Tipo9", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo9.MaxLength = 1
			Me.Columns.Add(dcP61Tipo9)
			
			Me.dcP61Tipo10 = New DataColumn("P61Tipo10", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo10.MaxLength = 1
			Me.Columns.Add(dcP61Tipo10)
			
			Me.dcP61Tipo11 = New DataColumn("P61Tipo11", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo11.MaxLength = 1
			Me.Columns.Add(dcP61Tipo11)
			
			Me.dcP61Tipo12 = New DataColumn("P61Tipo12", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo12.MaxLength = 1
			Me.Columns.Add(dcP61Tipo12)
			
			Me.dcP61Tipo13 = New DataColumn("P61Tipo13", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo13.MaxLength = 1
			Me.Columns.Add(dcP61Tipo13)
			
			Me.dcP61Tipo14 = New DataColumn("P61Tipo14", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo14.MaxLength = 1
			Me.Columns.Add(dcP61Tipo14)
			
			Me.dcP61Tipo15 = New DataColumn("P61Tipo15", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo15.MaxLength = 1
			Me.Columns.Add(dcP61Tipo15)
			
			Me.dcP61Tipo16 = New DataColumn("P61Tipo16", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo16.MaxLength = 1
			Me.Columns.Add(dcP61Tipo16)
			
			' P61Tipo30 to P61Tipo33 start the second numbered run after the gap. Each is one
			' character long, like the run from 1 to 16.
			Me.dcP61Tipo30 = New DataColumn("P61Tipo30", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo30.MaxLength = 1
			Me.Columns.Add(dcP61Tipo30)
			
			Me.dcP61Tipo31 = New DataColumn("P61Tipo31", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo31.MaxLength = 1
			Me.Columns.Add(dcP61Tipo31)
			
			Me.dcP61Tipo32 = New DataColumn("P61Tipo32", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo32.MaxLength = 1
			Me.Columns.Add(dcP61Tipo32)
			
			Me.dcP61Tipo33 = New DataColumn("P61Tipo33", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Tipo33.MaxLength = 1
			Me.Columns.Add(dcP61Tipo33)
			
			' P61Immobili is a one-character String that follows the P61Tipo flags.
			Me.dcP61Immobili = New DataColumn("P61Immobili", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP61Immobili.MaxLength = 1
			Me.Columns.Add(dcP61Immobili)
			
			' P71Tipo1 to P71Tipo3 are one-character Strings and are different columns from the
			' Int16 P71Tipologia columns. The similar stems make the two easy to mix up.
			Me.dcP71Tipo1 = New DataColumn("P71Tipo1", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP71Tipo1.MaxLength = 1
			Me.Columns.Add(dcP71Tipo1)
			
			Me.dcP71Tipo2 = New DataColumn("P71Tipo2", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP71Tipo2.MaxLength = 1
			Me.Columns.Add(dcP71Tipo2)
			
			Me.dcP71Tipo3 = New DataColumn("P71Tipo3", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP71Tipo3.MaxLength = 1
			Me.Columns.Add(dcP71Tipo3)
			
			' P72Canoni is the last one-character flag of this run.
			Me.dcP72Canoni = New DataColumn("P72Canoni", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP72Canoni.MaxLength = 1
			Me.Columns.Add(dcP72Canoni)
			
			' Promemo is the longest text column in the table, limited to 70 characters. Longer
			' text throws on assignment rather than being cut.
			Me.dcPromemo = New DataColumn("Promemo", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPromemo.MaxLength = 70
			Me.Columns.Add(dcPromemo)
			
			' The _Irpef columns are Int64 and are independent stored values. Nothing in the table
			' adds them up or links them to the columns whose prefixes they share.
			Me.dcP8Tot_Irpef = New DataColumn("P8Tot_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP8Tot_Irpef)
			
			Me.dcP15Altro_Irpef = New DataColumn("P15Altro_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15Altro_Irpef)
			
			Me.dcP26ONG_Irpef = New DataColumn("P26ONG_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26ONG_Irpef)
			
			Me.dcP26ONLUS_Irpef = New DataColumn("P26ONLUS_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26ONLUS_Irpef)
			
			Me.dcP83_Irpef = New DataColumn("P83_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP83_Irpef)
			
			Me.dcP27_Irpef = New DataColumn("P27_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP27_Irpef)
			
			Me.dcP28_Irpef = New DataColumn("P28_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP28_Irpef)
			
			Me.dcP29_Irpef = New DataColumn("P29_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP29_Irpef)
			
			Me.dcP30_Irpef = New DataColumn("P30_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP30_Irpef)
			
			Me.dcP39_Irpef = New DataColumn("P39_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP39_Irpef)
			
			' This second set of P60 totals is named by the numbers 50, 110, 90 and 70, in that
			' order. They are separate from P60_TotRateC1 to C4.
			Me.dcP60_TotRate50 = New DataColumn("P60_TotRate50", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP60_TotRate50)
			
			Me.dcP60_TotRate110 = New DataColumn("P60_TotRate110", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP60_TotRate110)
			
			Me.dcP60_TotRate90 = New DataColumn("P60_TotRate90", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP60_TotRate90)
			
			Me.dcP60_TotRate70 = New DataColumn("P60_TotRate70", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP60_TotRate70)
			
			' The P14 canone and riscat columns come in Min35/Sup35 pairs plus a Cap column. All
			' are Int64 stored values, so any limit the names suggest is not enforced by the
			' table.
			Me.dcP14TotCanoneMin35 = New DataColumn("P14TotCanoneMin35", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14TotCanoneMin35)
			
			Me.dcP14TotCanoneSup35 = New DataColumn("P14TotCanoneSup35", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14TotCanoneSup35)
			
			Me.dcP14CapCanone = New DataColumn("P14CapCanone", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14CapCanone)
			
			Me.dcP14TotRiscatMin35 = New DataColumn("P14TotRiscatMin35", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14TotRiscatMin35)
			
			Me.dcP14TotRiscatSup35 = New DataColumn("P14TotRiscatSup35", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14TotRiscatSup35)
			
			Me.dcP14CapRiscat = New DataColumn("P14CapRiscat", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP14CapRiscat)
			
			' P26ErogTrust_Irpef is Int64 and belongs with the other _Irpef columns, even though
			' it is added after the P14 columns.
			Me.dcP26ErogTrust_Irpef = New DataColumn("P26ErogTrust_Irpef", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP26ErogTrust_Irpef)
			
			' The first P57 provenance set is Provenienza (Int16), ProCodFis (String 11) and
			' ProStato (Int16). ProCodFis is limited to 11 characters, not the 16 allowed in
			' P22CodFis, so a 16-character value throws here.
			Me.dcP57Provenienza = New DataColumn("P57Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57Provenienza)
			
			Me.dcP57ProCodFis = New DataColumn("P57ProCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP57ProCodFis.MaxLength = 11
			Me.Columns.Add(dcP57ProCodFis)
			
			Me.dcP57ProStato = New DataColumn("P57ProStato", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57ProStato)
			
			' The second provenance set repeats the three columns with the _2 suffix and the same
			' 11-character limit.
			Me.dcP57Provenienza_2 = New DataColumn("P57Provenienza_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57Provenienza_2)
			
			Me.dcP57ProCodFis_2 = New DataColumn("P57ProCodFis_2", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP57ProCodFis_2.MaxLength = 11
			Me.Columns.Add(dcP57ProCodFis_2)
			
			Me.dcP57ProStato_2 = New DataColumn("P57ProStato_2", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57ProStato_2)
			
			' P57_IdImmobile is Int64 and P57_IdFab is a String of up to 4 characters. The _2 pair
			' after them matches this layout, and the table defines no relation or foreign key
			' between these and other columns.
			Me.dcP57_IdImmobile = New DataColumn("P57_IdImmobile", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_IdImmobile)
			
			Me.dcP57_IdFab = New DataColumn("P57_IdFab", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP57_IdFab.MaxLength = 4
			Me.Columns.Add(dcP57_IdFab)
			
			Me.dcP57_IdImmobile_2 = New DataColumn("P57_IdImmobile_2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_IdImmobile_2)
			
			Me.dcP57_IdFab_2 = New DataColumn("P57_IdFab_2", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcP57_IdFab_2.MaxLength = 4
			Me.Columns.Add(dcP57_IdFab_2)
			
			' NumIns_P59 is Int16 and sits next to P59_TotRateMod, far from the P59 columns
			' defined earlier.
			Me.dcNumIns_P59 = New DataColumn("NumIns_P59", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcNumIns_P59)
			
			Me.dcP59_TotRateMod = New DataColumn("P59_TotRateMod", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP59_TotRateMod)
			
			' P56Provenienza and P56ProStato have no underscore after P56, unlike most P56_
			' columns, so a lookup must leave it out.
			Me.dcP56Provenienza = New DataColumn("P56Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56Provenienza)
			
			Me.dcP56ProStato = New DataColumn("P56ProStato", GetType(Short), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56ProStato)
			
			' The _Rip columns are separate Int64 columns, not views of P8Tot_Irpef and
			' P15Altro_Irpef. Changing one does not affect the other.
			Me.dcP8Tot_Irpef_Rip = New DataColumn("P8Tot_Irpef_Rip", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP8Tot_Irpef_Rip)
			
			Me.dcP15Altro_Irpef_Rip = New DataColumn("P15Altro_Irpef_Rip", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15Altro_Irpef_Rip)
			
			' P15Spese_RP1_RP3 is Int64. The underscores are part of the name.
			Me.dcP15Spese_RP1_RP3 = New DataColumn("P15Spese_RP1_RP3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP15Spese_RP1_RP3)
			
			' P80AmmDetrCod3 and Cod4 complete the set started by Cod1 and Cod2 many columns
			' earlier. P80AmmDetrTOT is a stored Int64, so it is not recalculated when the four
			' Cod columns change.
			Me.dcP80AmmDetrCod3 = New DataColumn("P80AmmDetrCod3", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80AmmDetrCod3)
			
			Me.dcP80AmmDetrCod4 = New DataColumn("P80AmmDetrCod4", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80AmmDetrCod4)
			
			Me.dcP80AmmDetrTOT = New DataColumn("P80AmmDetrTOT", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80AmmDetrTOT)
			
			' P80TotAmmInv_Ult and P80TotAmmInv are independent Int64 columns.
			Me.dcP80TotAmmInv_Ult = New DataColumn("P80TotAmmInv_Ult", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80TotAmmInv_Ult)
			
			Me.dcP80TotAmmInv = New DataColumn("P80TotAmmInv", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP80TotAmmInv)
			
			' The PresSuperBonus and SuperBonusPrec flags are one-character Strings, paired by the
			' suffixes _IIIA, _IV and _IIIC. P166 and P167 have only a PresSuperBonus column, with
			' no matching Prec flag.
			Me.dcPresSuperBonus_IIIA = New DataColumn("PresSuperBonus_IIIA", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPresSuperBonus_IIIA.MaxLength = 1
			Me.Columns.Add(dcPresSuperBonus_IIIA)
			
			Me.dcSuperBonusPrec_IIIA = New DataColumn("SuperBonusPrec_IIIA", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcSuperBonusPrec_IIIA.MaxLength = 1
			Me.Columns.Add(dcSuperBonusPrec_IIIA)
			
			Me.dcPresSuperBonus_IV = New DataColumn("PresSuperBonus_IV", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPresSuperBonus_IV.MaxLength = 1
			Me.Columns.Add(dcPresSuperBonus_IV)
			
			Me.dcSuperBonusPrec_IV = New DataColumn("SuperBonusPrec_IV", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcSuperBonusPrec_IV.MaxLength = 1
			Me.Columns.Add(dcSuperBonusPrec_IV)
			
			Me.dcPresSuperBonus_IIIC = New DataColumn("PresSuperBonus_IIIC", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPresSuperBonus_IIIC.MaxLength = 1
			Me.Columns.Add(dcPresSuperBonus_IIIC)
			
			Me.dcSuperBonusPrec_IIIC = New DataColumn("SuperBonusPrec_IIIC", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcSuperBonusPrec_IIIC.MaxLength = 1
			Me.Columns.Add(dcSuperBonusPrec_IIIC)
			
			Me.dcPresSuperBonus_P166 = New DataColumn("PresSuperBonus_P166", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPresSuperBonus_P166.MaxLength = 1
			Me.Columns.Add(dcPresSuperBonus_P166)
			
			Me.dcPresSuperBonus_P167 = New DataColumn("PresSuperBonus_P167", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPresSuperBonus_P167.MaxLength = 1
			Me.Columns.Add(dcPresSuperBonus_P167)
			
			' These P56 rate totals are Int64. Their names differ only by endings such as c2, c256
			' and c256C. Because name lookup ignores case, "P56_TotRataSp50c256c" still finds the
			' C column; only "P56_TotRataSp50c256" with nothing after it finds the other.
			Me.dcP56_TotRataSp50c2 = New DataColumn("P56_TotRataSp50c2", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSp50c2)
			
			Me.dcP56_TotRataSp50c256C = New DataColumn("P56_TotRataSp50c256C", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSp50c256C)
			
			Me.dcP56_TotRataSpett345 = New DataColumn("P56_TotRataSpett345", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSpett345)
			
			Me.dcP56_TotRataSpett345C = New DataColumn("P56_TotRataSpett345C", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSpett345C)
			
			' P57_TotRP57c3N and P57_TotRP57c6N are Int64. They sit between P56 columns, so by
			' ordinal the P56 totals are split in two.
			Me.dcP57_TotRP57c3N = New DataColumn("P57_TotRP57c3N", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_TotRP57c3N)
			
			Me.dcP57_TotRP57c6N = New DataColumn("P57_TotRP57c6N", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP57_TotRP57c6N)
			
			' P56_TotRataSp50c256 is added after the P57 columns, although its name belongs next
			' to P56_TotRataSp50c256C above.
			Me.dcP56_TotRataSp50c256 = New DataColumn("P56_TotRataSp50c256", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP56_TotRataSp50c256)
			
			' PA7_MutuoAbPrinc is a one-character String. It is not the Int16 PA7_MutuoAcq, even
			' though both share the PA7 prefix.
			Me.dcPA7_MutuoAbPrinc = New DataColumn("PA7_MutuoAbPrinc", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcPA7_MutuoAbPrinc.MaxLength = 1
			Me.Columns.Add(dcPA7_MutuoAbPrinc)
			
			' P08_SpesaDetraibile and P08_TotIntMutuiAgr write the number with a leading zero.
			' Lookup ignores case but not spelling, so "P8_SpesaDetraibile" finds no column.
			Me.dcP08_SpesaDetraibile = New DataColumn("P08_SpesaDetraibile", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP08_SpesaDetraibile)
			
			Me.dcP08_TotIntMutuiAgr = New DataColumn("P08_TotIntMutuiAgr", GetType(Long), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(dcP08_TotIntMutuiAgr)
			
			' Sys_NumArc allows 3 characters and is the third column of the composite key. Two
			' rows with the same ChiavePadre and ChiaveCustom can coexist only if their Sys_NumArc
			' values differ.
			Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(dcSys_NumArc)
			
			' Sys_Identity is an Int32 that the table fills in itself. New rows get 1, 2, 3 and so
			' on, so the third row added gets 3. It cannot be DBNull. No constraint here makes it
			' unique, because it is not part of the key, so uniqueness depends only on the values
			' being generated.
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(dcSys_Identity)
			
			' Sys_NumDic cannot be DBNull and has no default value. A row added without setting it
			' fails with a NoNullAllowedException, so callers must assign it before calling
			' Rows.Add.
			Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = False
			Me.Columns.Add(dcSys_NumDic)
			' The True argument makes this constraint the table's primary key, which sets
			' AllowDBNull to False on ChiavePadre, ChiaveCustom and Sys_NumArc. For example,
			' adding a second row with the same three values as an existing row throws a
			' ConstraintException while constraints are enforced. Rows.Find also searches on these
			' three columns, in this order. Adding the constraint only after all the columns exist
			' lets the array refer to columns this table already owns.
			Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_609", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

		End Sub
		
	End Class
	
End Class

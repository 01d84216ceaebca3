' Builds the column schema of the typed table that holds one record per key inside dataset
' ds740_009. InitClass creates every column, keeps a reference to each one in its own dc-prefixed
' field, and adds it to Columns in a fixed order, so a column's ordinal position is its place in
' that sequence. Most columns are nullable and have no default or expression, so the table stores
' exactly what callers write into it. Strings get a length limit, which the DataTable enforces
' whenever a value is assigned. Once all columns exist, a three-column unique constraint is added
' and marked as the primary key, combining ChiavePadre, ChiaveCustom and Sys_NumArc.
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_009
  Inherits DataSetBase

  Partial Public Class _740_009DataTable
    Inherits DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Fills the empty column collection and then adds the key constraint; the constraint has to
    ''' come last because it can only be added once its three columns belong to this table. Running
    ''' it a second time on the same table would try to add columns with names that already exist
    ''' and raise DuplicateNameException. Each DataColumn is created with a Nothing expression and
    ''' MappingType.Element, so none of the values is calculated by the table, and WriteXml writes
    ''' each column as a child element of the row.
    ''' </summary>
    Private Sub InitClass()

      ' Columns get ordinals in the order they are added, so FLAG is ordinal 0, DatVar 1, OraVar
      ' 2, FlagEdit 3, ChiavePadre 4 and ChiaveCustom 5. Any code that uses ItemArray or a column
      ' index depends on this order, and inserting a column higher up shifts every ordinal below
      ' it. MaxLength 1 means that assigning a string of two or more characters raises an
      ' exception; the value is not truncated.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
      ' MaxLength only has an effect on String columns; the numeric columns further down leave it
      ' unset.
      dcFLAG.MaxLength = 1 
      Me.Columns.Add(dcFLAG)

      ' DatVar and OraVar are plain strings limited to 6 and 4 characters; the table does not
      ' parse them or check their format, so any text within the limit is accepted.
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
      dcDatVar.MaxLength = 6 
      Me.Columns.Add(dcDatVar)

      ' Limited to 4 characters, so assigning a 5-character value raises an exception on
      ' assignment, not on save.
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
      dcOraVar.MaxLength = 4 
      Me.Columns.Add(dcOraVar)

      ' FlagEdit is a one-character String like FLAG, so code has to compare it with a String
      ' value, not with a number.
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
      dcFlagEdit.MaxLength = 1 
      Me.Columns.Add(dcFlagEdit)

      ' ChiavePadre is the first column of the composite primary key created at the end of
      ' InitClass. Together with ChiaveCustom and Sys_NumArc it identifies a row, so on its own it
      ' may repeat across rows. The 4-character limit applies to key lookups too: a longer value
      ' can never be stored.
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
      dcChiavePadre.MaxLength = 4 
      ' ExtendedProperties is a plain property bag that the DataTable itself does not interpret;
      ' "PK" is only metadata for code that reads it, and it is written out with the schema as an
      ' extra attribute. Adding the same key twice to one column's ExtendedProperties raises an
      ' exception.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadre)

      ' Second key column, limited to 3 characters and tagged "PK" in the same way. Only
      ' ChiavePadre and ChiaveCustom carry the tag; Sys_NumArc is also part of the unique key but
      ' has no "PK" extended property.
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
      dcChiaveCustom.MaxLength = 3 
      ' Code that builds keys from the "PK" tag will find exactly two columns, ChiavePadre and
      ' ChiaveCustom, because only these two lines add the tag.
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiaveCustom)

      ' Calc_P is the first numeric column. Int16 holds -32768 to 32767, so assigning 40000 fails
      ' during the DataTable's type conversion, while a value such as 5 stored as an Integer is
      ' converted to Short without error.
      dcCalc_P = New DataColumn("Calc_P", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcCalc_P)

      ' ForzaQuadro is a one-character String flag, unlike Calc_P just above, which is Int16, so
      ' the two kinds of flag are read and compared differently.
      dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, MappingType.Element)
      dcForzaQuadro.MaxLength = 1 
      Me.Columns.Add(dcForzaQuadro)

      ' Provenienza is Int16, so a boxed value read from it unboxes as Short; using DirectCast to
      ' Long or Integer on it raises InvalidCastException, while CType converts.
      dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcProvenienza)

      ' Amount-style columns from here on are mostly Int64, which holds whole numbers only; a
      ' fractional value written into one is converted by the DataTable to a whole number, not
      ' kept as a fraction. None of them has a default, so a new row holds DBNull.Value here until
      ' it is set, and CLng(row("P1DiCui1")) on such a row raises InvalidCastException.
      dcP1DiCui1 = New DataColumn("P1DiCui1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP1DiCui1)

      ' P1Cal is stored independently of P1DiCui1; since no column has an Expression, nothing in
      ' the table keeps related columns consistent with each other.
      dcP1Cal = New DataColumn("P1Cal", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP1Cal)

      ' P2Dic and P2Spe form a pair of Int64 columns that the table treats as unrelated; any rule
      ' tying them together lives outside the schema.
      dcP2Dic = New DataColumn("P2Dic", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP2Dic)

      dcP2Spe = New DataColumn("P2Spe", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP2Spe)

      ' P3Dis and P3 are both Int64 and nullable; a row can hold a value in one and DBNull in the
      ' other.
      dcP3Dis = New DataColumn("P3Dis", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP3Dis)

      dcP3 = New DataColumn("P3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP3)

      ' First of four blocks with the same seven columns: P4Rata, P4Rim, P4Dic, P4Ali, P4DiffFlag,
      ' P4Diff and P4Spe, then the same names with suffixes _2, _3 and _4. Because every block has
      ' seven members, block k starts at ordinal 15 + 7 × (k − 1); for example P4Rata_3 is at 15 +
      ' 14 = 29. Adding a column inside a block shifts the later blocks.
      dcP4Rata = New DataColumn("P4Rata", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Rata)

      dcP4Rim = New DataColumn("P4Rim", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Rim)

      dcP4Dic = New DataColumn("P4Dic", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Dic)

      ' P4Ali is Decimal while its neighbours are Int16 or Int64, so it is the one column in each
      ' P4 block that keeps a fractional part, for example 0.25.
      dcP4Ali = New DataColumn("P4Ali", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Ali)

      ' P4DiffFlag is numeric (Int16) even though it is named as a flag, so it has to be compared
      ' with a number, not with a one-character string as FLAG is.
      dcP4DiffFlag = New DataColumn("P4DiffFlag", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4DiffFlag)

      dcP4Diff = New DataColumn("P4Diff", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Diff)

      dcP4Spe = New DataColumn("P4Spe", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Spe)

      ' Second P4 block; its members have the same types and order as the first one, so code that
      ' loops over the blocks can rely on the order Rata, Rim, Dic, Ali, DiffFlag, Diff, Spe for
      ' each suffix.
      dcP4Rata_2 = New DataColumn("P4Rata_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Rata_2)

      dcP4Rim_2 = New DataColumn("P4Rim_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Rim_2)

      dcP4Dic_2 = New DataColumn("P4Dic_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Dic_2)

      dcP4Ali_2 = New DataColumn("P4Ali_2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Ali_2)

      dcP4DiffFlag_2 = New DataColumn("P4DiffFlag_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4DiffFlag_2)

      dcP4Diff_2 = New DataColumn("P4Diff_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Diff_2)

      dcP4Spe_2 = New DataColumn("P4Spe_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Spe_2)

      ' Third P4 block, occupying ordinals 29 to 35 according to the 15 + 7 × (k − 1) rule given
      ' at the first block.
      dcP4Rata_3 = New DataColumn("P4Rata_3", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Rata_3)

      dcP4Rim_3 = New DataColumn("P4Rim_3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Rim_3)

      dcP4Dic_3 = New DataColumn("P4Dic_3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Dic_3)

      dcP4Ali_3 = New DataColumn("P4Ali_3", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Ali_3)

      dcP4DiffFlag_3 = New DataColumn("P4DiffFlag_3", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4DiffFlag_3)

      dcP4Diff_3 = New DataColumn("P4Diff_3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Diff_3)

      dcP4Spe_3 = New DataColumn("P4Spe_3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Spe_3)

      ' Fourth and last P4 block, ordinals 36 to 42; NumIns_P4 follows directly at ordinal 43.
      dcP4Rata_4 = New DataColumn("P4Rata_4", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Rata_4)

      dcP4Rim_4 = New DataColumn("P4Rim_4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Rim_4)

      dcP4Dic_4 = New DataColumn("P4Dic_4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Dic_4)

      dcP4Ali_4 = New DataColumn("P4Ali_4", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Ali_4)

      dcP4DiffFlag_4 = New DataColumn("P4DiffFlag_4", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4DiffFlag_4)

      dcP4Diff_4 = New DataColumn("P4Diff_4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Diff_4)

      dcP4Spe_4 = New DataColumn("P4Spe_4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP4Spe_4)

      ' NumIns_P4 is Int16. Nothing in the schema links it to the four P4 blocks or limits it to
      ' 0–4; any such rule has to be kept by the code that writes it.
      dcNumIns_P4 = New DataColumn("NumIns_P4", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P4)

      ' P5Rata is Int16 and its two amounts are Int64, the same pattern as the Rata/Dic/Spe
      ' members of the P4 blocks.
      dcP5Rata = New DataColumn("P5Rata", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP5Rata)

      dcP5Dic = New DataColumn("P5Dic", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP5Dic)

      dcP5Spe = New DataColumn("P5Spe", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP5Spe)

      ' The P6 columns come in three Rata/Dic pairs, but NumIns_RP6 sits between the first pair
      ' and P6Rata_2, so the pairs are not contiguous by ordinal; code that walks them by index
      ' must skip that column.
      dcP6Rata = New DataColumn("P6Rata", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP6Rata)

      dcP6Dic = New DataColumn("P6Dic", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP6Dic)

      ' NumIns_RP6 is Int16 and, unlike most NumIns columns, has "RP6" rather than "P6" after the
      ' underscore; code that builds column names from a pattern such as "NumIns_P" & n will not
      ' find it.
      dcNumIns_RP6 = New DataColumn("NumIns_RP6", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_RP6)

      dcP6Rata_2 = New DataColumn("P6Rata_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP6Rata_2)

      dcP6Dic_2 = New DataColumn("P6Dic_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP6Dic_2)

      dcP6Rata_3 = New DataColumn("P6Rata_3", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP6Rata_3)

      dcP6Dic_3 = New DataColumn("P6Dic_3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP6Dic_3)

      ' P7 group: two Int16 columns, eight Decimal columns, six Int64 columns and a one-character
      ' string. The P7B group below repeats it but has no counterpart to P7Dic, P7Spe, P7Dic2 or
      ' P7Spe2, and its deduction column is named P7Detr_r2 rather than P7BDetr.
      dcP7CalcTotInt = New DataColumn("P7CalcTotInt", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7CalcTotInt)

      dcP7MutuoCont = New DataColumn("P7MutuoCont", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7MutuoCont)

      ' The P7 amounts from P7CostoAcqImmo to P7Ali are Decimal, so they keep fractional parts,
      ' while the P7Dic to P7Detr_r1 columns that follow are Int64 whole numbers.
      dcP7CostoAcqImmo = New DataColumn("P7CostoAcqImmo", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7CostoAcqImmo)

      dcP7InteressiPagati = New DataColumn("P7InteressiPagati", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7InteressiPagati)

      dcP7CapitaleMutuo = New DataColumn("P7CapitaleMutuo", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7CapitaleMutuo)

      dcP7CapRimb = New DataColumn("P7CapRimb", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7CapRimb)

      dcP7CapNewMutuo = New DataColumn("P7CapNewMutuo", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7CapNewMutuo)

      dcP7Int = New DataColumn("P7Int", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7Int)

      dcP7OnAcc = New DataColumn("P7OnAcc", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7OnAcc)

      dcP7Ali = New DataColumn("P7Ali", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7Ali)

      ' P7Dic, P7Spe, P7Dic2 and P7Spe2 exist only in the P7 group; code that treats P7 and P7B as
      ' parallel must handle these four separately.
      dcP7Dic = New DataColumn("P7Dic", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7Dic)

      dcP7Spe = New DataColumn("P7Spe", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7Spe)

      dcP7Dic2 = New DataColumn("P7Dic2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7Dic2)

      dcP7Spe2 = New DataColumn("P7Spe2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7Spe2)

      dcP7ImpCalc = New DataColumn("P7ImpCalc", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7ImpCalc)

      ' P7Detr_r1 is placed after P7ImpCalc, and P7Detr_r2 in the same position inside the P7B
      ' group, which keeps the relative order of the two groups aligned.
      dcP7Detr_r1 = New DataColumn("P7Detr_r1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7Detr_r1)

      ' One-character string, so "S" or "N" style values fit but any two-character value raises an
      ' exception on assignment.
      dcP7NoAbPrinc = New DataColumn("P7NoAbPrinc", GetType(System.String), Nothing, MappingType.Element)
      dcP7NoAbPrinc.MaxLength = 1 
      Me.Columns.Add(dcP7NoAbPrinc)

      ' The P7B group starts here and follows the P7 member order: CalcTotInt, MutuoCont, the
      ' eight Decimal amounts, ImpCalc, a Detr column and a NoAbPrinc flag.
      dcP7BCalcTotInt = New DataColumn("P7BCalcTotInt", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BCalcTotInt)

      dcP7BMutuoCont = New DataColumn("P7BMutuoCont", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BMutuoCont)

      dcP7BCostoAcqImmo = New DataColumn("P7BCostoAcqImmo", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BCostoAcqImmo)

      dcP7BInteressiPagati = New DataColumn("P7BInteressiPagati", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BInteressiPagati)

      dcP7BCapitaleMutuo = New DataColumn("P7BCapitaleMutuo", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BCapitaleMutuo)

      dcP7BCapRimb = New DataColumn("P7BCapRimb", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BCapRimb)

      dcP7BCapNewMutuo = New DataColumn("P7BCapNewMutuo", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BCapNewMutuo)

      dcP7BInt = New DataColumn("P7BInt", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BInt)

      dcP7BOnAcc = New DataColumn("P7BOnAcc", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BOnAcc)

      dcP7BAli = New DataColumn("P7BAli", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BAli)

      dcP7BImpCalc = New DataColumn("P7BImpCalc", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7BImpCalc)

      ' P7Detr_r2 has no B in its name although it belongs to the P7B group by position; code that
      ' finds columns by the prefix "P7B" will miss it.
      dcP7Detr_r2 = New DataColumn("P7Detr_r2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP7Detr_r2)

      dcP7BNoAbPrinc = New DataColumn("P7BNoAbPrinc", GetType(System.String), Nothing, MappingType.Element)
      dcP7BNoAbPrinc.MaxLength = 1 
      Me.Columns.Add(dcP7BNoAbPrinc)

      ' NumIns_P7 is Int16, but NumIns_Oneri on the next column is Int64; the NumIns columns in
      ' this table do not share one type, so readers must convert instead of assuming a single
      ' boxed type.
      dcNumIns_P7 = New DataColumn("NumIns_P7", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P7)

      ' Int64 counter, so DirectCast(row("NumIns_Oneri"), Short) raises InvalidCastException even
      ' for small values such as 3.
      dcNumIns_Oneri = New DataColumn("NumIns_Oneri", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_Oneri)

      ' Seven TotAltriOneri totals, each an independent nullable Int64; the RAP variants are not
      ' computed from the plain ones by the table.
      dcTotAltriOneri19 = New DataColumn("TotAltriOneri19", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcTotAltriOneri19)

      dcTotAltriOneri19RAP = New DataColumn("TotAltriOneri19RAP", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcTotAltriOneri19RAP)

      dcTotAltriOneri26 = New DataColumn("TotAltriOneri26", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcTotAltriOneri26)

      dcTotAltriOneri26RAP = New DataColumn("TotAltriOneri26RAP", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcTotAltriOneri26RAP)

      ' The suffixes _71, _76 and _90 are part of the column names only; the table attaches no
      ' meaning or check to them.
      dcTotAltriOneri30_71 = New DataColumn("TotAltriOneri30_71", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcTotAltriOneri30_71)

      dcTotAltriOneri30_76 = New DataColumn("TotAltriOneri30_76", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcTotAltriOneri30_76)

      dcTotAltriOneri30_90 = New DataColumn("TotAltriOneri30_90", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcTotAltriOneri30_90)

      ' P14DataLeasing is a String of at most 8 characters, not a DateTime, so the table does no
      ' date validation; comparing two such values compares text.
      dcP14DataLeasing = New DataColumn("P14DataLeasing", GetType(System.String), Nothing, MappingType.Element)
      dcP14DataLeasing.MaxLength = 8 
      Me.Columns.Add(dcP14DataLeasing)

      ' P14Anni is Int16, so a value above 32767 fails conversion.
      dcP14Anni = New DataColumn("P14Anni", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14Anni)

      ' P14ImportoMan and P14Importo, like P14PrezzoMan and P14Prezzo below, are stored side by
      ' side as separate Int64 columns; the table never copies one into the other.
      dcP14ImportoMan = New DataColumn("P14ImportoMan", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14ImportoMan)

      dcP14Importo = New DataColumn("P14Importo", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14Importo)

      dcP14PrezzoMan = New DataColumn("P14PrezzoMan", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14PrezzoMan)

      dcP14Prezzo = New DataColumn("P14Prezzo", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14Prezzo)

      ' NumIns_P14 sits between the current-year and Succ columns, so the P14 amounts are not
      ' contiguous by ordinal.
      dcNumIns_P14 = New DataColumn("NumIns_P14", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P14)

      ' The Succ pair mirrors P14Importo and P14Prezzo with the same Int64 type.
      dcP14ImportoSucc = New DataColumn("P14ImportoSucc", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14ImportoSucc)

      dcP14PrezzoSucc = New DataColumn("P14PrezzoSucc", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14PrezzoSucc)

      ' P15Calc is a one-character String, whereas other "Calc" switches such as P23CalcLav are
      ' Int16; comparisons must match each column's type.
      dcP15Calc = New DataColumn("P15Calc", GetType(System.String), Nothing, MappingType.Element)
      dcP15Calc.MaxLength = 1 
      Me.Columns.Add(dcP15Calc)

      ' P15TotSpeSan and P15c2 to P15c8 are eight Int64 columns; no P15c1 column exists, so loops
      ' over the cNN columns start at 2.
      dcP15TotSpeSan = New DataColumn("P15TotSpeSan", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15TotSpeSan)

      dcP15c2 = New DataColumn("P15c2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15c2)

      dcP15c3 = New DataColumn("P15c3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15c3)

      dcP15c4 = New DataColumn("P15c4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15c4)

      dcP15c5 = New DataColumn("P15c5", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15c5)

      dcP15c6 = New DataColumn("P15c6", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15c6)

      dcP15c7 = New DataColumn("P15c7", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15c7)

      dcP15c8 = New DataColumn("P15c8", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15c8)

      ' P1_19 is placed after the P15 columns although its name starts with P1, so column order
      ' here does not follow name order.
      dcP1_19 = New DataColumn("P1_19", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP1_19)

      ' P21Tot, P21RO and P21TotCont are Int64 while P21Alt is Decimal, so only P21Alt keeps a
      ' fractional part.
      dcP21Tot = New DataColumn("P21Tot", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP21Tot)

      dcP21Alt = New DataColumn("P21Alt", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP21Alt)

      dcP21RO = New DataColumn("P21RO", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP21RO)

      dcP21TotCont = New DataColumn("P21TotCont", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP21TotCont)

      ' Three parallel P22 triples follow, each a 16-character string plus two Int64 amounts: P22,
      ' P22B and P22C. A 17-character value in any CodFis column is rejected when assigned.
      dcP22CodFis = New DataColumn("P22CodFis", GetType(System.String), Nothing, MappingType.Element)
      dcP22CodFis.MaxLength = 16 
      Me.Columns.Add(dcP22CodFis)

      dcP22 = New DataColumn("P22", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP22)

      dcP22_3 = New DataColumn("P22_3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP22_3)

      ' Second P22 triple, with the same types and lengths as the first.
      dcP22BCodFis = New DataColumn("P22BCodFis", GetType(System.String), Nothing, MappingType.Element)
      dcP22BCodFis.MaxLength = 16 
      Me.Columns.Add(dcP22BCodFis)

      dcP22B = New DataColumn("P22B", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP22B)

      dcP22B_3 = New DataColumn("P22B_3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP22B_3)

      ' Third P22 triple; NumIns_P22 comes right after it.
      dcP22CCodFis = New DataColumn("P22CCodFis", GetType(System.String), Nothing, MappingType.Element)
      dcP22CCodFis.MaxLength = 16 
      Me.Columns.Add(dcP22CCodFis)

      dcP22C = New DataColumn("P22C", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP22C)

      dcP22C_3 = New DataColumn("P22C_3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP22C_3)

      ' NumIns_P22 is Int16; nothing ties it to how many of the three P22 triples hold values.
      dcNumIns_P22 = New DataColumn("NumIns_P22", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P22)

      ' P23CalcLav and P23CalcContrLav are Int16 switches placed before the Decimal amount each
      ' one sits next to; P23RipY is also Int16.
      dcP23CalcLav = New DataColumn("P23CalcLav", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP23CalcLav)

      ' Decimal, unlike the P23Dic and P23Spe Int64 columns further on, so fractional
      ' contributions survive here but not there.
      dcP23TotContrVers = New DataColumn("P23TotContrVers", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP23TotContrVers)

      dcP23CalcContrLav = New DataColumn("P23CalcContrLav", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP23CalcContrLav)

      dcP23ContrLav = New DataColumn("P23ContrLav", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP23ContrLav)

      dcP23RipY = New DataColumn("P23RipY", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP23RipY)

      dcP23Dic = New DataColumn("P23Dic", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP23Dic)

      dcP23Spe = New DataColumn("P23Spe", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP23Spe)

      ' P24, NumIns_P24 and P25 are all Int64; NumIns_P24 therefore unboxes as Long, unlike
      ' NumIns_P4 or NumIns_P7.
      dcP24 = New DataColumn("P24", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP24)

      dcNumIns_P24 = New DataColumn("NumIns_P24", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P24)

      dcP25 = New DataColumn("P25", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP25)

      ' Seven P26 slots of four columns each, in the order Cod (Int16), c1 (Decimal), Dic
      ' (Decimal) and Spe (Int64). In each slot Dic is Decimal while Spe is Int64, so converting a
      ' Dic value into its Spe column drops the fractional part.
      dcP26Cod_1 = New DataColumn("P26Cod_1", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Cod_1)

      dcP26c1_1 = New DataColumn("P26c1_1", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26c1_1)

      dcP26Dic_1 = New DataColumn("P26Dic_1", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Dic_1)

      dcP26Spe_1 = New DataColumn("P26Spe_1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Spe_1)

      ' Second P26 slot; each slot takes four ordinals, so P26Cod_k lies 4 × (k − 1) positions
      ' after P26Cod_1, for example P26Cod_3 lies 8 positions after.
      dcP26Cod_2 = New DataColumn("P26Cod_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Cod_2)

      dcP26c1_2 = New DataColumn("P26c1_2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26c1_2)

      dcP26Dic_2 = New DataColumn("P26Dic_2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Dic_2)

      dcP26Spe_2 = New DataColumn("P26Spe_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Spe_2)

      dcP26Cod_3 = New DataColumn("P26Cod_3", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Cod_3)

      dcP26c1_3 = New DataColumn("P26c1_3", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26c1_3)

      dcP26Dic_3 = New DataColumn("P26Dic_3", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Dic_3)

      dcP26Spe_3 = New DataColumn("P26Spe_3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Spe_3)

      dcP26Cod_4 = New DataColumn("P26Cod_4", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Cod_4)

      dcP26c1_4 = New DataColumn("P26c1_4", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26c1_4)

      dcP26Dic_4 = New DataColumn("P26Dic_4", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Dic_4)

      dcP26Spe_4 = New DataColumn("P26Spe_4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Spe_4)

      ' Fifth P26 slot, same four-column layout as the others.
      dcP26Cod_5 = New DataColumn("P26Cod_5", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Cod_5)

      dcP26c1_5 = New DataColumn("P26c1_5", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26c1_5)

      dcP26Dic_5 = New DataColumn("P26Dic_5", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Dic_5)

      dcP26Spe_5 = New DataColumn("P26Spe_5", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Spe_5)

      dcP26Cod_6 = New DataColumn("P26Cod_6", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Cod_6)

      dcP26c1_6 = New DataColumn("P26c1_6", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26c1_6)

      dcP26Dic_6 = New DataColumn("P26Dic_6", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Dic_6)

      dcP26Spe_6 = New DataColumn("P26Spe_6", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Spe_6)

      ' Seventh and last P26 slot; NumIns_P26 follows it directly.
      dcP26Cod_7 = New DataColumn("P26Cod_7", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Cod_7)

      dcP26c1_7 = New DataColumn("P26c1_7", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26c1_7)

      dcP26Dic_7 = New DataColumn("P26Dic_7", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Dic_7)

      dcP26Spe_7 = New DataColumn("P26Spe_7", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26Spe_7)

      ' NumIns_P26 is Int16; the table does not limit it to 7 or link it to how many slots are
      ' filled.
      dcNumIns_P26 = New DataColumn("NumIns_P26", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P26)

      ' P27SogCar is an Int16 code; the P27 to P30 amount columns after it are triples c1, c2, c3,
      ' all Int64.
      dcP27SogCar = New DataColumn("P27SogCar", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP27SogCar)

      dcP27c1 = New DataColumn("P27c1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP27c1)

      dcP27c2 = New DataColumn("P27c2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP27c2)

      dcP27c3 = New DataColumn("P27c3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP27c3)

      ' P28, P29 and P30 each repeat the c1/c2/c3 Int64 layout of P27 and have no switch column of
      ' their own.
      dcP28c1 = New DataColumn("P28c1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP28c1)

      dcP28c2 = New DataColumn("P28c2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP28c2)

      dcP28c3 = New DataColumn("P28c3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP28c3)

      dcP29c1 = New DataColumn("P29c1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP29c1)

      dcP29c2 = New DataColumn("P29c2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP29c2)

      dcP29c3 = New DataColumn("P29c3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP29c3)

      dcP30c1 = New DataColumn("P30c1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP30c1)

      dcP30c2 = New DataColumn("P30c2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP30c2)

      dcP30c3 = New DataColumn("P30c3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP30c3)

      ' NumIns_P32 is Int64. P32DatStipSon, a String of at most 8 characters, follows it, as in
      ' the P14 date column.
      dcNumIns_P32 = New DataColumn("NumIns_P32", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P32)

      dcP32DatStipSon = New DataColumn("P32DatStipSon", GetType(System.String), Nothing, MappingType.Element)
      dcP32DatStipSon.MaxLength = 8 
      Me.Columns.Add(dcP32DatStipSon)

      ' P32 holds two sets of Man/plain/Int amounts, the Son set first, then P32SpesaMan, P32Spesa
      ' and P32Int, followed by the P32Tot total; P32Tot is stored, not computed from the others.
      dcP32SpesaManSon = New DataColumn("P32SpesaManSon", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP32SpesaManSon)

      dcP32SpesaSon = New DataColumn("P32SpesaSon", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP32SpesaSon)

      dcP32IntSon = New DataColumn("P32IntSon", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP32IntSon)

      dcP32SpesaMan = New DataColumn("P32SpesaMan", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP32SpesaMan)

      dcP32Spesa = New DataColumn("P32Spesa", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP32Spesa)

      dcP32Int = New DataColumn("P32Int", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP32Int)

      dcP32Tot = New DataColumn("P32Tot", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP32Tot)

      ' P33Restituite, P33Residuo and P33Totale are independent Int64 columns; the table does not
      ' check that the total matches the parts.
      dcP33Restituite = New DataColumn("P33Restituite", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP33Restituite)

      dcP33Residuo = New DataColumn("P33Residuo", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP33Residuo)

      dcP33Totale = New DataColumn("P33Totale", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP33Totale)

      ' NumIns_P34 is Int64. P34ParIva accepts at most 11 characters, and a longer value raises an
      ' exception when assigned.
      dcNumIns_P34 = New DataColumn("NumIns_P34", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P34)

      dcP34ParIva = New DataColumn("P34ParIva", GetType(System.String), Nothing, MappingType.Element)
      dcP34ParIva.MaxLength = 11 
      Me.Columns.Add(dcP34ParIva)

      dcP34Imp = New DataColumn("P34Imp", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP34Imp)

      dcP34Deduzione = New DataColumn("P34Deduzione", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP34Deduzione)

      dcP34RL34 = New DataColumn("P34RL34", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP34RL34)

      dcP34TotaleImporto = New DataColumn("P34TotaleImporto", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP34TotaleImporto)

      ' The three P34Res columns carry years in their names; the schema does not change them, so
      ' adding or removing a year means changing this list and any code that names them.
      dcP34Res2021 = New DataColumn("P34Res2021", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP34Res2021)

      dcP34Res2020 = New DataColumn("P34Res2020", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP34Res2020)

      dcP34Res2019 = New DataColumn("P34Res2019", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP34Res2019)

      ' P34Provenienza and P34ProStato are Int16 pairs; the same Provenienza/ProStato pattern
      ' appears again for P80, P57 and P56.
      dcP34Provenienza = New DataColumn("P34Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP34Provenienza)

      dcP34ProStato = New DataColumn("P34ProStato", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP34ProStato)

      ' Eight P36 columns, all Int64: c1 to c3, four Residuo variants and P36_Irpef.
      dcP36c1 = New DataColumn("P36c1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP36c1)

      dcP36c2 = New DataColumn("P36c2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP36c2)

      dcP36c3 = New DataColumn("P36c3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP36c3)

      ' P36ResiduoNew, P36Residuo, P36ResiduoPrec and P36ResiduoPrecPrec are stored separately;
      ' nothing in the table moves a value from one to another.
      dcP36ResiduoNew = New DataColumn("P36ResiduoNew", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP36ResiduoNew)

      dcP36Residuo = New DataColumn("P36Residuo", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP36Residuo)

      dcP36ResiduoPrec = New DataColumn("P36ResiduoPrec", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP36ResiduoPrec)

      dcP36ResiduoPrecPrec = New DataColumn("P36ResiduoPrecPrec", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP36ResiduoPrecPrec)

      dcP36_Irpef = New DataColumn("P36_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP36_Irpef)

      ' P39Tot is Int64; the NumIns_IIIA, IIIB and IIIC counters after it are Int64 too.
      dcP39Tot = New DataColumn("P39Tot", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP39Tot)

      dcNumIns_IIIA = New DataColumn("NumIns_IIIA", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_IIIA)

      dcNumIns_IIIB = New DataColumn("NumIns_IIIB", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_IIIB)

      dcNumIns_IIIC = New DataColumn("NumIns_IIIC", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_IIIC)

      ' P48Tot and P49Tot share the suffixes 60, 50, 65, 70, 75, 80, 85, 90 and 110 plus
      ' BonusVerde, in that order; P49 also has P49TotDetrRN before its BonusVerde column, so the
      ' two groups do not line up by offset from BonusVerde onward.
      dcP48Tot60 = New DataColumn("P48Tot60", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48Tot60)

      dcP48Tot50 = New DataColumn("P48Tot50", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48Tot50)

      dcP48Tot65 = New DataColumn("P48Tot65", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48Tot65)

      dcP48Tot70 = New DataColumn("P48Tot70", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48Tot70)

      dcP48Tot75 = New DataColumn("P48Tot75", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48Tot75)

      dcP48Tot80 = New DataColumn("P48Tot80", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48Tot80)

      dcP48Tot85 = New DataColumn("P48Tot85", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48Tot85)

      dcP48Tot90 = New DataColumn("P48Tot90", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48Tot90)

      dcP48Tot110 = New DataColumn("P48Tot110", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48Tot110)

      dcP48TotBonusVerde = New DataColumn("P48TotBonusVerde", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP48TotBonusVerde)

      ' P49 group; because of the extra P49TotDetrRN, P49TotBonusVerde is eleven positions after
      ' P49Tot60, while P48TotBonusVerde is ten positions after P48Tot60.
      dcP49Tot60 = New DataColumn("P49Tot60", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49Tot60)

      dcP49Tot50 = New DataColumn("P49Tot50", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49Tot50)

      dcP49Tot65 = New DataColumn("P49Tot65", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49Tot65)

      dcP49Tot70 = New DataColumn("P49Tot70", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49Tot70)

      dcP49Tot75 = New DataColumn("P49Tot75", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49Tot75)

      dcP49Tot80 = New DataColumn("P49Tot80", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49Tot80)

      dcP49Tot85 = New DataColumn("P49Tot85", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49Tot85)

      dcP49Tot90 = New DataColumn("P49Tot90", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49Tot90)

      dcP49Tot110 = New DataColumn("P49Tot110", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49Tot110)

      ' P49TotDetrRN exists only in the P49 group; code that copies P48 columns into P49 columns
      ' one by one must handle it separately.
      dcP49TotDetrRN = New DataColumn("P49TotDetrRN", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49TotDetrRN)

      dcP49TotBonusVerde = New DataColumn("P49TotBonusVerde", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP49TotBonusVerde)

      ' NumIns_P56 is Int64 and opens the first P56 set: Codice (Int16), Anno (4-character
      ' String), ImportoSpesa and Perc (Decimal), Importo and ImportoCalc (Int64), PerC4 and Rata
      ' (Int16), Opzione (1 character) and ImportoRata.
      dcNumIns_P56 = New DataColumn("NumIns_P56", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P56)

      dcP56_Codice = New DataColumn("P56_Codice", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_Codice)

      ' P56_Anno is stored as a String of at most 4 characters, not a number, so it is compared as
      ' text; "2021" fits, "02021" is rejected.
      dcP56_Anno = New DataColumn("P56_Anno", GetType(System.String), Nothing, MappingType.Element)
      dcP56_Anno.MaxLength = 4 
      Me.Columns.Add(dcP56_Anno)

      dcP56_ImportoSpesa = New DataColumn("P56_ImportoSpesa", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_ImportoSpesa)

      ' P56_Perc is Decimal, so a value such as 0.5 is kept exactly.
      dcP56_Perc = New DataColumn("P56_Perc", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_Perc)

      dcP56_Importo = New DataColumn("P56_Importo", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_Importo)

      dcP56_ImportoCalc = New DataColumn("P56_ImportoCalc", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_ImportoCalc)

      dcP56_PerC4 = New DataColumn("P56_PerC4", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_PerC4)

      dcP56_Rata = New DataColumn("P56_Rata", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_Rata)

      ' One-character option code; an empty string is allowed because MaxLength only limits the
      ' upper bound.
      dcP56_Opzione = New DataColumn("P56_Opzione", GetType(System.String), Nothing, MappingType.Element)
      dcP56_Opzione.MaxLength = 1 
      Me.Columns.Add(dcP56_Opzione)

      dcP56_ImportoRata = New DataColumn("P56_ImportoRata", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_ImportoRata)

      ' P56_TotRataSpett and P56_TotRataSpett56 are stored totals; the table does not sum the P56
      ' rata columns into them.
      dcP56_TotRataSpett = New DataColumn("P56_TotRataSpett", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSpett)

      dcP56_TotRataSpett56 = New DataColumn("P56_TotRataSpett56", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSpett56)

      ' NumIns_P56C opens the second P56 set. It has P56_ParIva (11 characters) and the suffix-2
      ' columns, but no P56_Perc2 or P56_Importo2, so it is not a column-for-column copy of the
      ' first set.
      dcNumIns_P56C = New DataColumn("NumIns_P56C", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P56C)

      dcP56_ParIva = New DataColumn("P56_ParIva", GetType(System.String), Nothing, MappingType.Element)
      dcP56_ParIva.MaxLength = 11 
      Me.Columns.Add(dcP56_ParIva)

      dcP56_Codice2 = New DataColumn("P56_Codice2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_Codice2)

      dcP56_Anno2 = New DataColumn("P56_Anno2", GetType(System.String), Nothing, MappingType.Element)
      dcP56_Anno2.MaxLength = 4 
      Me.Columns.Add(dcP56_Anno2)

      dcP56_ImportoSpesa2 = New DataColumn("P56_ImportoSpesa2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_ImportoSpesa2)

      dcP56_ImportoCalc2 = New DataColumn("P56_ImportoCalc2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_ImportoCalc2)

      ' The second set's Per2C4 is spelled differently from the first set's PerC4, so names cannot
      ' be built by appending "2" to the first set's names.
      dcP56_Per2C4 = New DataColumn("P56_Per2C4", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_Per2C4)

      dcP56_Rata2 = New DataColumn("P56_Rata2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_Rata2)

      dcP56_Opzione2 = New DataColumn("P56_Opzione2", GetType(System.String), Nothing, MappingType.Element)
      dcP56_Opzione2.MaxLength = 1 
      Me.Columns.Add(dcP56_Opzione2)

      dcP56_ImportoRata2 = New DataColumn("P56_ImportoRata2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_ImportoRata2)

      ' The P56 TotRSpet and TotRataSpe columns are separate Int64 totals, split by the 110, 90
      ' and 70 suffixes and by c, _4 and _5 variants; each is written and read on its own.
      dcP56_TotRSpet110_4 = New DataColumn("P56_TotRSpet110_4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet110_4)

      dcP56_TotRSpet110c_4 = New DataColumn("P56_TotRSpet110c_4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet110c_4)

      dcP56_TotRSpet110_5 = New DataColumn("P56_TotRSpet110_5", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet110_5)

      dcP56_TotRSpet110c_5 = New DataColumn("P56_TotRSpet110c_5", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet110c_5)

      dcP56_TotRataSpe110_4 = New DataColumn("P56_TotRataSpe110_4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSpe110_4)

      dcP56_TotRataSpe110_5 = New DataColumn("P56_TotRataSpe110_5", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSpe110_5)

      dcP56_TotRataSpett2 = New DataColumn("P56_TotRataSpett2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSpett2)

      ' P56_TotRSpet90, _90_56 and _90_56c, and the 70 trio after them, follow the same three-way
      ' naming; they are distinct columns with no relation enforced by the table.
      dcP56_TotRSpet90 = New DataColumn("P56_TotRSpet90", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet90)

      dcP56_TotRSpet90_56 = New DataColumn("P56_TotRSpet90_56", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet90_56)

      dcP56_TotRSpet90_56c = New DataColumn("P56_TotRSpet90_56c", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet90_56c)

      dcP56_TotRSpet70 = New DataColumn("P56_TotRSpet70", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet70)

      dcP56_TotRSpet70_56 = New DataColumn("P56_TotRSpet70_56", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet70_56)

      dcP56_TotRSpet70_56c = New DataColumn("P56_TotRSpet70_56c", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRSpet70_56c)

      ' NumIns_P57 (Int64) is followed by two seven-column P57 blocks: NRata (Int16), SpeArredo
      ' and Perc (Decimal), Importo (Int64), Calc (Int16), ImportoC2 and ImpoRata (Int64), the
      ' second block with the _2 suffix.
      dcNumIns_P57 = New DataColumn("NumIns_P57", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P57)

      dcP57_NRata = New DataColumn("P57_NRata", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_NRata)

      ' P57_SpeArredo is Decimal, whereas P58_SpeArredo further down is Int64; the two columns of
      ' the same base name store different types.
      dcP57_SpeArredo = New DataColumn("P57_SpeArredo", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_SpeArredo)

      dcP57_Perc = New DataColumn("P57_Perc", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_Perc)

      dcP57_Importo = New DataColumn("P57_Importo", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_Importo)

      dcP57_Calc = New DataColumn("P57_Calc", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_Calc)

      dcP57_ImportoC2 = New DataColumn("P57_ImportoC2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_ImportoC2)

      dcP57_ImpoRata = New DataColumn("P57_ImpoRata", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_ImpoRata)

      ' Second P57 block; the suffix is appended as _2 to every member, including P57_ImportoC2_2.
      dcP57_NRata_2 = New DataColumn("P57_NRata_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_NRata_2)

      dcP57_SpeArredo_2 = New DataColumn("P57_SpeArredo_2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_SpeArredo_2)

      dcP57_Perc_2 = New DataColumn("P57_Perc_2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_Perc_2)

      dcP57_Importo_2 = New DataColumn("P57_Importo_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_Importo_2)

      dcP57_Calc_2 = New DataColumn("P57_Calc_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_Calc_2)

      dcP57_ImportoC2_2 = New DataColumn("P57_ImportoC2_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_ImportoC2_2)

      dcP57_ImpoRata_2 = New DataColumn("P57_ImpoRata_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_ImpoRata_2)

      ' P57_TotRateMod and P57TotRate are spelled differently, one with an underscore and one
      ' without, and name lookups must match exactly.
      dcP57_TotRateMod = New DataColumn("P57_TotRateMod", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_TotRateMod)

      dcP57TotRate = New DataColumn("P57TotRate", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57TotRate)

      ' P58_SpeseCalc is Int64, P58_35Anni is a one-character String, and P58_Perc and P58_Importo
      ' are Decimal.
      dcP58_SpeseCalc = New DataColumn("P58_SpeseCalc", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP58_SpeseCalc)

      dcP58_35Anni = New DataColumn("P58_35Anni", GetType(System.String), Nothing, MappingType.Element)
      dcP58_35Anni.MaxLength = 1 
      Me.Columns.Add(dcP58_35Anni)

      dcP58_SpeArredo = New DataColumn("P58_SpeArredo", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP58_SpeArredo)

      dcP58_Perc = New DataColumn("P58_Perc", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP58_Perc)

      dcP58_Importo = New DataColumn("P58_Importo", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP58_Importo)

      ' E58_ImpRata starts with "E" rather than "P", so code that selects P58 columns by prefix
      ' will not include it.
      dcE58_ImpRata = New DataColumn("E58_ImpRata", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcE58_ImpRata)

      ' P59_NRata is Int16 and P59_Importo Int64; E59_ImpRata sits between P59_Importo and
      ' P59_ImportoRata by ordinal.
      dcP59_NRata = New DataColumn("P59_NRata", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP59_NRata)

      dcP59_Importo = New DataColumn("P59_Importo", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP59_Importo)

      dcE59_ImpRata = New DataColumn("E59_ImpRata", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcE59_ImpRata)

      dcP59_ImportoRata = New DataColumn("P59_ImportoRata", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP59_ImportoRata)

      ' P60_TotRateC1 to C4 are four Int64 totals; the P60_TotRate50/110/90/70 columns added much
      ' later belong to the same prefix but are not adjacent to these.
      dcP60_TotRateC1 = New DataColumn("P60_TotRateC1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP60_TotRateC1)

      dcP60_TotRateC2 = New DataColumn("P60_TotRateC2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP60_TotRateC2)

      dcP60_TotRateC3 = New DataColumn("P60_TotRateC3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP60_TotRateC3)

      dcP60_TotRateC4 = New DataColumn("P60_TotRateC4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP60_TotRateC4)

      ' NumIns_SezIV is Int64 and comes before the P65 and P66 groups.
      dcNumIns_SezIV = New DataColumn("NumIns_SezIV", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_SezIV)

      ' The P65Rata columns use the suffix order 50, 55, 65, 70, 75, 80, 85, 90, 110, 60, which
      ' differs from the P48 order: 60 comes last here, and 55 replaces BonusVerde.
      dcP65Rata50 = New DataColumn("P65Rata50", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata50)

      dcP65Rata55 = New DataColumn("P65Rata55", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata55)

      dcP65Rata65 = New DataColumn("P65Rata65", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata65)

      dcP65Rata70 = New DataColumn("P65Rata70", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata70)

      dcP65Rata75 = New DataColumn("P65Rata75", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata75)

      dcP65Rata80 = New DataColumn("P65Rata80", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata80)

      dcP65Rata85 = New DataColumn("P65Rata85", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata85)

      dcP65Rata90 = New DataColumn("P65Rata90", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata90)

      dcP65Rata110 = New DataColumn("P65Rata110", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata110)

      dcP65Rata60 = New DataColumn("P65Rata60", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP65Rata60)

      ' The P66Detrazione columns repeat the P65 suffix order, followed by P66TotDetrazione; that
      ' total is stored, not computed from the ten values before it.
      dcP66Detrazione50 = New DataColumn("P66Detrazione50", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione50)

      dcP66Detrazione55 = New DataColumn("P66Detrazione55", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione55)

      dcP66Detrazione65 = New DataColumn("P66Detrazione65", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione65)

      dcP66Detrazione70 = New DataColumn("P66Detrazione70", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione70)

      dcP66Detrazione75 = New DataColumn("P66Detrazione75", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione75)

      dcP66Detrazione80 = New DataColumn("P66Detrazione80", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione80)

      dcP66Detrazione85 = New DataColumn("P66Detrazione85", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione85)

      dcP66Detrazione90 = New DataColumn("P66Detrazione90", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione90)

      dcP66Detrazione110 = New DataColumn("P66Detrazione110", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione110)

      dcP66Detrazione60 = New DataColumn("P66Detrazione60", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66Detrazione60)

      dcP66TotDetrazione = New DataColumn("P66TotDetrazione", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP66TotDetrazione)

      ' Six P71 slots of six columns each: Tipologia, Giorni and GiorniCalc (Int16), Perc and
      ' PercCalc (Decimal) and Canone (Int64). From the second slot on, the suffix is a bare digit
      ' (P71Giorni2), not _2, so P71Tipologia_2 does not exist.
      dcP71Tipologia = New DataColumn("P71Tipologia", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Tipologia)

      ' P71Giorni and P71GiorniCalc are separate Int16 columns; the table does not derive one from
      ' the other.
      dcP71Giorni = New DataColumn("P71Giorni", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Giorni)

      dcP71GiorniCalc = New DataColumn("P71GiorniCalc", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71GiorniCalc)

      dcP71Perc = New DataColumn("P71Perc", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Perc)

      dcP71PercCalc = New DataColumn("P71PercCalc", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71PercCalc)

      dcP71Canone = New DataColumn("P71Canone", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Canone)

      ' Second P71 slot; each slot covers six ordinals, so P71Tipologia3 lies 12 positions after
      ' P71Tipologia.
      dcP71Tipologia2 = New DataColumn("P71Tipologia2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Tipologia2)

      dcP71Giorni2 = New DataColumn("P71Giorni2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Giorni2)

      dcP71GiorniCalc2 = New DataColumn("P71GiorniCalc2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71GiorniCalc2)

      dcP71Perc2 = New DataColumn("P71Perc2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Perc2)

      dcP71PercCalc2 = New DataColumn("P71PercCalc2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71PercCalc2)

      dcP71Canone2 = New DataColumn("P71Canone2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Canone2)

      dcP71Tipologia3 = New DataColumn("P71Tipologia3", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Tipologia3)

      dcP71Giorni3 = New DataColumn("P71Giorni3", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Giorni3)

      dcP71GiorniCalc3 = New DataColumn("P71GiorniCalc3", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71GiorniCalc3)

      dcP71Perc3 = New DataColumn("P71Perc3", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Perc3)

      dcP71PercCalc3 = New DataColumn("P71PercCalc3", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71PercCalc3)

      dcP71Canone3 = New DataColumn("P71Canone3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Canone3)

      dcP71Tipologia4 = New DataColumn("P71Tipologia4", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Tipologia4)

      dcP71Giorni4 = New DataColumn("P71Giorni4", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Giorni4)

      dcP71GiorniCalc4 = New DataColumn("P71GiorniCalc4", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71GiorniCalc4)

      dcP71Perc4 = New DataColumn("P71Perc4", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Perc4)

      dcP71PercCalc4 = New DataColumn("P71PercCalc4", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71PercCalc4)

      dcP71Canone4 = New DataColumn("P71Canone4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Canone4)

      dcP71Tipologia5 = New DataColumn("P71Tipologia5", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Tipologia5)

      dcP71Giorni5 = New DataColumn("P71Giorni5", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Giorni5)

      dcP71GiorniCalc5 = New DataColumn("P71GiorniCalc5", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71GiorniCalc5)

      dcP71Perc5 = New DataColumn("P71Perc5", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Perc5)

      dcP71PercCalc5 = New DataColumn("P71PercCalc5", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71PercCalc5)

      dcP71Canone5 = New DataColumn("P71Canone5", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Canone5)

      ' Sixth and last P71 slot; NumIns_P71 follows it.
      dcP71Tipologia6 = New DataColumn("P71Tipologia6", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Tipologia6)

      dcP71Giorni6 = New DataColumn("P71Giorni6", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Giorni6)

      dcP71GiorniCalc6 = New DataColumn("P71GiorniCalc6", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71GiorniCalc6)

      dcP71Perc6 = New DataColumn("P71Perc6", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Perc6)

      dcP71PercCalc6 = New DataColumn("P71PercCalc6", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71PercCalc6)

      dcP71Canone6 = New DataColumn("P71Canone6", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP71Canone6)

      ' NumIns_P71 is Int16; the table does not tie it to the number of filled slots.
      dcNumIns_P71 = New DataColumn("NumIns_P71", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P71)

      ' Two P72 slots of four columns each: Giorni1 and Giorni2 (Int16), Perc and PercCalc
      ' (Decimal). The second slot adds _2 after the whole name, as in P72Giorni1_2.
      dcP72Giorni1 = New DataColumn("P72Giorni1", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP72Giorni1)

      dcP72Giorni2 = New DataColumn("P72Giorni2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP72Giorni2)

      dcP72Perc = New DataColumn("P72Perc", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP72Perc)

      dcP72PercCalc = New DataColumn("P72PercCalc", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP72PercCalc)

      dcP72Giorni1_2 = New DataColumn("P72Giorni1_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP72Giorni1_2)

      dcP72Giorni2_2 = New DataColumn("P72Giorni2_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP72Giorni2_2)

      dcP72Perc_2 = New DataColumn("P72Perc_2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP72Perc_2)

      dcP72PercCalc_2 = New DataColumn("P72PercCalc_2", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP72PercCalc_2)

      dcNumIns_P72 = New DataColumn("NumIns_P72", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P72)

      ' P73Ettari is Decimal, P73SP_ROII, P73 and P73Calc are Int64.
      dcP73Ettari = New DataColumn("P73Ettari", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcP73Ettari)

      dcP73SP_ROII = New DataColumn("P73SP_ROII", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP73SP_ROII)

      dcP73 = New DataColumn("P73", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP73)

      dcP73Calc = New DataColumn("P73Calc", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP73Calc)

      ' P80NumIns puts the counter after the prefix instead of the NumIns_ form used elsewhere.
      ' P80ParIva allows 11 characters and P80CodId 20.
      dcP80NumIns = New DataColumn("P80NumIns", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80NumIns)

      dcP80ParIva = New DataColumn("P80ParIva", GetType(System.String), Nothing, MappingType.Element)
      dcP80ParIva.MaxLength = 11 
      Me.Columns.Add(dcP80ParIva)

      dcP80CodId = New DataColumn("P80CodId", GetType(System.String), Nothing, MappingType.Element)
      dcP80CodId.MaxLength = 20 
      Me.Columns.Add(dcP80CodId)

      ' P80TipoInv and P80Codice are Int16 codes; the P80 amounts that follow are Int64.
      dcP80TipoInv = New DataColumn("P80TipoInv", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80TipoInv)

      dcP80AmmInv = New DataColumn("P80AmmInv", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80AmmInv)

      dcP80Codice = New DataColumn("P80Codice", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80Codice)

      dcP80AmmDetr = New DataColumn("P80AmmDetr", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80AmmDetr)

      dcP80AmmDetr50 = New DataColumn("P80AmmDetr50", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80AmmDetr50)

      dcP80TotDetr = New DataColumn("P80TotDetr", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80TotDetr)

      dcP80TotDetr50 = New DataColumn("P80TotDetr50", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80TotDetr50)

      dcP80Interessi = New DataColumn("P80Interessi", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80Interessi)

      dcP80Detraz = New DataColumn("P80Detraz", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80Detraz)

      dcP80Ecced = New DataColumn("P80Ecced", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80Ecced)

      ' P80Provenienza and P80ProStato follow the same Int16 pair pattern as the P34 columns.
      dcP80Provenienza = New DataColumn("P80Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80Provenienza)

      dcP80ProStato = New DataColumn("P80ProStato", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80ProStato)

      ' P80AmmDetrCod1 and Cod2 are here, but Cod3, Cod4 and P80AmmDetrTOT are added much later,
      ' so the P80AmmDetr columns are not contiguous by ordinal.
      dcP80AmmDetrCod1 = New DataColumn("P80AmmDetrCod1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80AmmDetrCod1)

      dcP80AmmDetrCod2 = New DataColumn("P80AmmDetrCod2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80AmmDetrCod2)

      ' P82 starts a long run of one-character String flags, broken by a few Int16 columns such as
      ' PA7_MutuoAcq and PA_NumAuto; each flag accepts an empty string or one character.
      dcP82 = New DataColumn("P82", GetType(System.String), Nothing, MappingType.Element)
      dcP82.MaxLength = 1 
      Me.Columns.Add(dcP82)

      ' Two P83 slots of Cod (Int16), Dic and a plain amount (Int64), followed by NumIns_P83
      ' (Int16).
      dcP83Cod_1 = New DataColumn("P83Cod_1", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP83Cod_1)

      dcP83Dic_1 = New DataColumn("P83Dic_1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP83Dic_1)

      dcP83_1 = New DataColumn("P83_1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP83_1)

      dcP83Cod_2 = New DataColumn("P83Cod_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP83Cod_2)

      dcP83Dic_2 = New DataColumn("P83Dic_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP83Dic_2)

      dcP83_2 = New DataColumn("P83_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP83_2)

      dcNumIns_P83 = New DataColumn("NumIns_P83", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P83)

      ' P90_Codice and P90_NumIns are Int16; P90_Importo is Int64.
      dcP90_Codice = New DataColumn("P90_Codice", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP90_Codice)

      dcP90_Importo = New DataColumn("P90_Importo", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP90_Importo)

      dcP90_NumIns = New DataColumn("P90_NumIns", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP90_NumIns)

      ' P91_ImportoC1 to C4 are four independent Int64 columns.
      dcP91_ImportoC1 = New DataColumn("P91_ImportoC1", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP91_ImportoC1)

      dcP91_ImportoC2 = New DataColumn("P91_ImportoC2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP91_ImportoC2)

      dcP91_ImportoC3 = New DataColumn("P91_ImportoC3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP91_ImportoC3)

      dcP91_ImportoC4 = New DataColumn("P91_ImportoC4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP91_ImportoC4)

      ' PA1_NumSco and PA1_NumFat are Int16 counts, and PA1_Importo and PA1_Fattura are Decimal
      ' amounts.
      dcPA1_NumSco = New DataColumn("PA1_NumSco", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcPA1_NumSco)

      dcPA1_Importo = New DataColumn("PA1_Importo", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcPA1_Importo)

      dcPA1_NumFat = New DataColumn("PA1_NumFat", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcPA1_NumFat)

      dcPA1_Fattura = New DataColumn("PA1_Fattura", GetType(System.Decimal), Nothing, MappingType.Element)
      Me.Columns.Add(dcPA1_Fattura)

      ' PA2NumDoc is Int16 and has no underscore, unlike PA1_ and PA3_.
      dcPA2NumDoc = New DataColumn("PA2NumDoc", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcPA2NumDoc)

      dcPA3_SoggPorta = New DataColumn("PA3_SoggPorta", GetType(System.String), Nothing, MappingType.Element)
      dcPA3_SoggPorta.MaxLength = 1 
      Me.Columns.Add(dcPA3_SoggPorta)

      ' PA7_MutuoAcq is Int16, whereas PA7_MutuoAbPrinc, added near the end, is a one-character
      ' String, so the two PA7 columns are compared differently.
      dcPA7_MutuoAcq = New DataColumn("PA7_MutuoAcq", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcPA7_MutuoAcq)

      dcPA8 = New DataColumn("PA8", GetType(System.String), Nothing, MappingType.Element)
      dcPA8.MaxLength = 1 
      Me.Columns.Add(dcPA8)

      dcPA10 = New DataColumn("PA10", GetType(System.String), Nothing, MappingType.Element)
      dcPA10.MaxLength = 1 
      Me.Columns.Add(dcPA10)

      ' P12, P16, P29, P33 and P40 to P48 here are one-character flag columns with the same base
      ' names as numeric groups elsewhere (for example P48 versus P48Tot60); the names differ only
      ' by what follows the prefix.
      dcP12 = New DataColumn("P12", GetType(System.String), Nothing, MappingType.Element)
      dcP12.MaxLength = 1 
      Me.Columns.Add(dcP12)

      dcPA14 = New DataColumn("PA14", GetType(System.String), Nothing, MappingType.Element)
      dcPA14.MaxLength = 1 
      Me.Columns.Add(dcPA14)

      dcP16 = New DataColumn("P16", GetType(System.String), Nothing, MappingType.Element)
      dcP16.MaxLength = 1 
      Me.Columns.Add(dcP16)

      dcPA18 = New DataColumn("PA18", GetType(System.String), Nothing, MappingType.Element)
      dcPA18.MaxLength = 1 
      Me.Columns.Add(dcPA18)

      dcPA25_Hand = New DataColumn("PA25_Hand", GetType(System.String), Nothing, MappingType.Element)
      dcPA25_Hand.MaxLength = 1 
      Me.Columns.Add(dcPA25_Hand)

      dcP29 = New DataColumn("P29", GetType(System.String), Nothing, MappingType.Element)
      dcP29.MaxLength = 1 
      Me.Columns.Add(dcP29)

      dcP33 = New DataColumn("P33", GetType(System.String), Nothing, MappingType.Element)
      dcP33.MaxLength = 1 
      Me.Columns.Add(dcP33)

      dcPA_BarDocumenta = New DataColumn("PA_BarDocumenta", GetType(System.String), Nothing, MappingType.Element)
      dcPA_BarDocumenta.MaxLength = 1 
      Me.Columns.Add(dcPA_BarDocumenta)

      ' PA_NumAuto is Int16 inside a run of String flags; code that treats the run as all strings
      ' would fail on this column.
      dcPA_NumAuto = New DataColumn("PA_NumAuto", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcPA_NumAuto)

      dcPA38 = New DataColumn("PA38", GetType(System.String), Nothing, MappingType.Element)
      dcPA38.MaxLength = 1 
      Me.Columns.Add(dcPA38)

      dcPA39 = New DataColumn("PA39", GetType(System.String), Nothing, MappingType.Element)
      dcPA39.MaxLength = 1 
      Me.Columns.Add(dcPA39)

      dcP40 = New DataColumn("P40", GetType(System.String), Nothing, MappingType.Element)
      dcP40.MaxLength = 1 
      Me.Columns.Add(dcP40)

      dcP44 = New DataColumn("P44", GetType(System.String), Nothing, MappingType.Element)
      dcP44.MaxLength = 1 
      Me.Columns.Add(dcP44)

      dcP45 = New DataColumn("P45", GetType(System.String), Nothing, MappingType.Element)
      dcP45.MaxLength = 1 
      Me.Columns.Add(dcP45)

      dcP46 = New DataColumn("P46", GetType(System.String), Nothing, MappingType.Element)
      dcP46.MaxLength = 1 
      Me.Columns.Add(dcP46)

      dcP47 = New DataColumn("P47", GetType(System.String), Nothing, MappingType.Element)
      dcP47.MaxLength = 1 
      Me.Columns.Add(dcP47)

      ' The P48 flag is a String column distinct from the P48Tot Int64 columns; row("P48") returns
      ' this one-character value.
      dcP48 = New DataColumn("P48", GetType(System.String), Nothing, MappingType.Element)
      dcP48.MaxLength = 1 
      Me.Columns.Add(dcP48)

      dcP81Bar = New DataColumn("P81Bar", GetType(System.String), Nothing, MappingType.Element)
      dcP81Bar.MaxLength = 1 
      Me.Columns.Add(dcP81Bar)

      dcP14Bar = New DataColumn("P14Bar", GetType(System.String), Nothing, MappingType.Element)
      dcP14Bar.MaxLength = 1 
      Me.Columns.Add(dcP14Bar)

      dcPA43 = New DataColumn("PA43", GetType(System.String), Nothing, MappingType.Element)
      dcPA43.MaxLength = 1 
      Me.Columns.Add(dcPA43)

      dcP41Rist = New DataColumn("P41Rist", GetType(System.String), Nothing, MappingType.Element)
      dcP41Rist.MaxLength = 1 
      Me.Columns.Add(dcP41Rist)

      dcP41Anni = New DataColumn("P41Anni", GetType(System.String), Nothing, MappingType.Element)
      dcP41Anni.MaxLength = 1 
      Me.Columns.Add(dcP41Anni)

      dcP23Bar = New DataColumn("P23Bar", GetType(System.String), Nothing, MappingType.Element)
      dcP23Bar.MaxLength = 1 
      Me.Columns.Add(dcP23Bar)

      dcP32Bar = New DataColumn("P32Bar", GetType(System.String), Nothing, MappingType.Element)
      dcP32Bar.MaxLength = 1 
      Me.Columns.Add(dcP32Bar)

      dcP41Verde = New DataColumn("P41Verde", GetType(System.String), Nothing, MappingType.Element)
      dcP41Verde.MaxLength = 1 
      Me.Columns.Add(dcP41Verde)

      ' P61Tipo1 to P61Tipo16 and then P61Tipo30 to P61Tipo33 are one-character flags; there are
      ' no P61Tipo17 to P61Tipo29 columns, so a loop from 1 to 33 must skip the missing names.
      dcP61Tipo1 = New DataColumn("P61Tipo1", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo1.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo1)

      dcP61Tipo2 = New DataColumn("P61Tipo2", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo2.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo2)

      dcP61Tipo3 = New DataColumn("P61Tipo3", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo3.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo3)

      dcP61Tipo4 = New DataColumn("P61Tipo4", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo4.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo4)

      dcP61Tipo5 = New DataColumn("P61Tipo5", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo5.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo5)

      dcP61Tipo6 = New DataColumn("P61Tipo6", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo6.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo6)

      dcP61Tipo7 = New DataColumn("P61Tipo7", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo7.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo7)

      dcP61Tipo8 = New DataColumn("P61Tipo8", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo8.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo8)

      dcP61Tipo9 = New DataColumn("P61Tipo9", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo9.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo9)

      dcP61Tipo10 = New DataColumn("P61Tipo10", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo10.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo10)

      dcP61Tipo11 = New DataColumn("P61Tipo11", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo11.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo11)

      dcP61Tipo12 = New DataColumn("P61Tipo12", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo12.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo12)

      dcP61Tipo13 = New DataColumn("P61Tipo13", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo13.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo13)

      dcP61Tipo14 = New DataColumn("P61Tipo14", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo14.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo14)

      dcP61Tipo15 = New DataColumn("P61Tipo15", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo15.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo15)

      dcP61Tipo16 = New DataColumn("P61Tipo16", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo16.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo16)

      ' P61Tipo30 to P61Tipo33 follow P61Tipo16 directly, so the ordinal of P61Tipo30 is one more
      ' than that of P61Tipo16.
      dcP61Tipo30 = New DataColumn("P61Tipo30", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo30.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo30)

      dcP61Tipo31 = New DataColumn("P61Tipo31", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo31.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo31)

      dcP61Tipo32 = New DataColumn("P61Tipo32", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo32.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo32)

      dcP61Tipo33 = New DataColumn("P61Tipo33", GetType(System.String), Nothing, MappingType.Element)
      dcP61Tipo33.MaxLength = 1 
      Me.Columns.Add(dcP61Tipo33)

      ' P61Immobili is another one-character flag and closes the P61 run.
      dcP61Immobili = New DataColumn("P61Immobili", GetType(System.String), Nothing, MappingType.Element)
      dcP61Immobili.MaxLength = 1 
      Me.Columns.Add(dcP61Immobili)

      ' P71Tipo1 to P71Tipo3 are one-character Strings, distinct from the Int16 P71Tipologia
      ' columns despite the similar names.
      dcP71Tipo1 = New DataColumn("P71Tipo1", GetType(System.String), Nothing, MappingType.Element)
      dcP71Tipo1.MaxLength = 1 
      Me.Columns.Add(dcP71Tipo1)

      dcP71Tipo2 = New DataColumn("P71Tipo2", GetType(System.String), Nothing, MappingType.Element)
      dcP71Tipo2.MaxLength = 1 
      Me.Columns.Add(dcP71Tipo2)

      dcP71Tipo3 = New DataColumn("P71Tipo3", GetType(System.String), Nothing, MappingType.Element)
      dcP71Tipo3.MaxLength = 1 
      Me.Columns.Add(dcP71Tipo3)

      dcP72Canoni = New DataColumn("P72Canoni", GetType(System.String), Nothing, MappingType.Element)
      dcP72Canoni.MaxLength = 1 
      Me.Columns.Add(dcP72Canoni)

      ' Promemo is the longest free-text column, limited to 70 characters; a 71-character string
      ' raises an exception when assigned.
      dcPromemo = New DataColumn("Promemo", GetType(System.String), Nothing, MappingType.Element)
      dcPromemo.MaxLength = 70 
      Me.Columns.Add(dcPromemo)

      ' The _Irpef columns are independent Int64 values; the table does not derive them from the
      ' group amounts whose prefixes they share.
      dcP8Tot_Irpef = New DataColumn("P8Tot_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP8Tot_Irpef)

      dcP15Altro_Irpef = New DataColumn("P15Altro_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15Altro_Irpef)

      dcP26ONG_Irpef = New DataColumn("P26ONG_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26ONG_Irpef)

      dcP26ONLUS_Irpef = New DataColumn("P26ONLUS_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26ONLUS_Irpef)

      dcP83_Irpef = New DataColumn("P83_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP83_Irpef)

      dcP27_Irpef = New DataColumn("P27_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP27_Irpef)

      dcP28_Irpef = New DataColumn("P28_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP28_Irpef)

      dcP29_Irpef = New DataColumn("P29_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP29_Irpef)

      dcP30_Irpef = New DataColumn("P30_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP30_Irpef)

      dcP39_Irpef = New DataColumn("P39_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP39_Irpef)

      ' These P60_TotRate columns share a prefix with P60_TotRateC1 to C4 but are not adjacent to
      ' them and use the rate suffixes 50, 110, 90 and 70.
      dcP60_TotRate50 = New DataColumn("P60_TotRate50", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP60_TotRate50)

      dcP60_TotRate110 = New DataColumn("P60_TotRate110", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP60_TotRate110)

      dcP60_TotRate90 = New DataColumn("P60_TotRate90", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP60_TotRate90)

      dcP60_TotRate70 = New DataColumn("P60_TotRate70", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP60_TotRate70)

      ' Six P14 Int64 columns split into Min35, Sup35 and Cap variants for Canone and Riscat;
      ' nothing in the table checks that Min35 plus Sup35 relates to Cap.
      dcP14TotCanoneMin35 = New DataColumn("P14TotCanoneMin35", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14TotCanoneMin35)

      dcP14TotCanoneSup35 = New DataColumn("P14TotCanoneSup35", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14TotCanoneSup35)

      dcP14CapCanone = New DataColumn("P14CapCanone", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14CapCanone)

      dcP14TotRiscatMin35 = New DataColumn("P14TotRiscatMin35", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14TotRiscatMin35)

      dcP14TotRiscatSup35 = New DataColumn("P14TotRiscatSup35", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14TotRiscatSup35)

      dcP14CapRiscat = New DataColumn("P14CapRiscat", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP14CapRiscat)

      ' P26ErogTrust_Irpef belongs with the other _Irpef columns by name but is added here, after
      ' the P14 columns.
      dcP26ErogTrust_Irpef = New DataColumn("P26ErogTrust_Irpef", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP26ErogTrust_Irpef)

      ' The P57 source columns come as two triples: Provenienza (Int16), ProCodFis (String, at
      ' most 11 characters) and ProStato (Int16), the second with _2. The 11-character limit is
      ' stricter than the 16 allowed in the P22 CodFis columns.
      dcP57Provenienza = New DataColumn("P57Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57Provenienza)

      dcP57ProCodFis = New DataColumn("P57ProCodFis", GetType(System.String), Nothing, MappingType.Element)
      dcP57ProCodFis.MaxLength = 11 
      Me.Columns.Add(dcP57ProCodFis)

      dcP57ProStato = New DataColumn("P57ProStato", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57ProStato)

      dcP57Provenienza_2 = New DataColumn("P57Provenienza_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57Provenienza_2)

      dcP57ProCodFis_2 = New DataColumn("P57ProCodFis_2", GetType(System.String), Nothing, MappingType.Element)
      dcP57ProCodFis_2.MaxLength = 11 
      Me.Columns.Add(dcP57ProCodFis_2)

      dcP57ProStato_2 = New DataColumn("P57ProStato_2", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57ProStato_2)

      ' P57_IdImmobile is Int64 and P57_IdFab a String of at most 4 characters, repeated with _2
      ' for the second P57 block.
      dcP57_IdImmobile = New DataColumn("P57_IdImmobile", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_IdImmobile)

      dcP57_IdFab = New DataColumn("P57_IdFab", GetType(System.String), Nothing, MappingType.Element)
      dcP57_IdFab.MaxLength = 4 
      Me.Columns.Add(dcP57_IdFab)

      dcP57_IdImmobile_2 = New DataColumn("P57_IdImmobile_2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_IdImmobile_2)

      dcP57_IdFab_2 = New DataColumn("P57_IdFab_2", GetType(System.String), Nothing, MappingType.Element)
      dcP57_IdFab_2.MaxLength = 4 
      Me.Columns.Add(dcP57_IdFab_2)

      ' NumIns_P59 is Int16; P59_TotRateMod is an Int64 total placed after it.
      dcNumIns_P59 = New DataColumn("NumIns_P59", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcNumIns_P59)

      dcP59_TotRateMod = New DataColumn("P59_TotRateMod", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP59_TotRateMod)

      ' P56Provenienza and P56ProStato have no underscore after P56, unlike the P56_ columns, so
      ' prefix searches on "P56_" will not find them.
      dcP56Provenienza = New DataColumn("P56Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56Provenienza)

      dcP56ProStato = New DataColumn("P56ProStato", GetType(System.Int16), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56ProStato)

      ' The _Rip columns repeat P8Tot_Irpef and P15Altro_Irpef as separate Int64 values; writing
      ' one does not change the other.
      dcP8Tot_Irpef_Rip = New DataColumn("P8Tot_Irpef_Rip", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP8Tot_Irpef_Rip)

      dcP15Altro_Irpef_Rip = New DataColumn("P15Altro_Irpef_Rip", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15Altro_Irpef_Rip)

      dcP15Spese_RP1_RP3 = New DataColumn("P15Spese_RP1_RP3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP15Spese_RP1_RP3)

      ' P80AmmDetrCod3, Cod4 and P80AmmDetrTOT extend the P80 columns added earlier, and
      ' P80AmmDetrTOT is a stored value, not a sum the table keeps up to date.
      dcP80AmmDetrCod3 = New DataColumn("P80AmmDetrCod3", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80AmmDetrCod3)

      dcP80AmmDetrCod4 = New DataColumn("P80AmmDetrCod4", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80AmmDetrCod4)

      dcP80AmmDetrTOT = New DataColumn("P80AmmDetrTOT", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80AmmDetrTOT)

      ' P80TotAmmInv_Ult and P80TotAmmInv are separate Int64 totals.
      dcP80TotAmmInv_Ult = New DataColumn("P80TotAmmInv_Ult", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80TotAmmInv_Ult)

      dcP80TotAmmInv = New DataColumn("P80TotAmmInv", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP80TotAmmInv)

      ' Eight one-character flags in Pres/Prec pairs for IIIA, IV and IIIC, plus
      ' PresSuperBonus_P166 and _P167, which have no Prec counterpart.
      dcPresSuperBonus_IIIA = New DataColumn("PresSuperBonus_IIIA", GetType(System.String), Nothing, MappingType.Element)
      dcPresSuperBonus_IIIA.MaxLength = 1 
      Me.Columns.Add(dcPresSuperBonus_IIIA)

      dcSuperBonusPrec_IIIA = New DataColumn("SuperBonusPrec_IIIA", GetType(System.String), Nothing, MappingType.Element)
      dcSuperBonusPrec_IIIA.MaxLength = 1 
      Me.Columns.Add(dcSuperBonusPrec_IIIA)

      dcPresSuperBonus_IV = New DataColumn("PresSuperBonus_IV", GetType(System.String), Nothing, MappingType.Element)
      dcPresSuperBonus_IV.MaxLength = 1 
      Me.Columns.Add(dcPresSuperBonus_IV)

      dcSuperBonusPrec_IV = New DataColumn("SuperBonusPrec_IV", GetType(System.String), Nothing, MappingType.Element)
      dcSuperBonusPrec_IV.MaxLength = 1 
      Me.Columns.Add(dcSuperBonusPrec_IV)

      dcPresSuperBonus_IIIC = New DataColumn("PresSuperBonus_IIIC", GetType(System.String), Nothing, MappingType.Element)
      dcPresSuperBonus_IIIC.MaxLength = 1 
      Me.Columns.Add(dcPresSuperBonus_IIIC)

      dcSuperBonusPrec_IIIC = New DataColumn("SuperBonusPrec_IIIC", GetType(System.String), Nothing, MappingType.Element)
      dcSuperBonusPrec_IIIC.MaxLength = 1 
      Me.Columns.Add(dcSuperBonusPrec_IIIC)

      dcPresSuperBonus_P166 = New DataColumn("PresSuperBonus_P166", GetType(System.String), Nothing, MappingType.Element)
      dcPresSuperBonus_P166.MaxLength = 1 
      Me.Columns.Add(dcPresSuperBonus_P166)

      dcPresSuperBonus_P167 = New DataColumn("PresSuperBonus_P167", GetType(System.String), Nothing, MappingType.Element)
      dcPresSuperBonus_P167.MaxLength = 1 
      Me.Columns.Add(dcPresSuperBonus_P167)

      ' More P56 totals added after the main P56 block, so they are not adjacent to the other
      ' P56_TotRata columns; P56_TotRataSp50c256 is added after the P57 totals, not next to
      ' P56_TotRataSp50c256C.
      dcP56_TotRataSp50c2 = New DataColumn("P56_TotRataSp50c2", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSp50c2)

      dcP56_TotRataSp50c256C = New DataColumn("P56_TotRataSp50c256C", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSp50c256C)

      dcP56_TotRataSpett345 = New DataColumn("P56_TotRataSpett345", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSpett345)

      dcP56_TotRataSpett345C = New DataColumn("P56_TotRataSpett345C", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSpett345C)

      ' P57_TotRP57c3N and P57_TotRP57c6N are Int64 totals separate from P57TotRate and
      ' P57_TotRateMod.
      dcP57_TotRP57c3N = New DataColumn("P57_TotRP57c3N", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_TotRP57c3N)

      dcP57_TotRP57c6N = New DataColumn("P57_TotRP57c6N", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP57_TotRP57c6N)

      dcP56_TotRataSp50c256 = New DataColumn("P56_TotRataSp50c256", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP56_TotRataSp50c256)

      ' PA7_MutuoAbPrinc is a one-character String and is unrelated in type to PA7_MutuoAcq, which
      ' is Int16.
      dcPA7_MutuoAbPrinc = New DataColumn("PA7_MutuoAbPrinc", GetType(System.String), Nothing, MappingType.Element)
      dcPA7_MutuoAbPrinc.MaxLength = 1 
      Me.Columns.Add(dcPA7_MutuoAbPrinc)

      ' P08_SpesaDetraibile and P08_TotIntMutuiAgr use a "P08" prefix with a leading zero, so
      ' lookups built from "P8" match P8Tot_Irpef but not these columns.
      dcP08_SpesaDetraibile = New DataColumn("P08_SpesaDetraibile", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP08_SpesaDetraibile)

      dcP08_TotIntMutuiAgr = New DataColumn("P08_TotIntMutuiAgr", GetType(System.Int64), Nothing, MappingType.Element)
      Me.Columns.Add(dcP08_TotIntMutuiAgr)

      ' Sys_NumArc is the third part of the unique key even though it is added near the end and
      ' has no "PK" tag. With it in the key, two rows may share ChiavePadre and ChiaveCustom as
      ' long as Sys_NumArc differs: ("A001","X01","001") and ("A001","X01","002") can both exist.
      ' At most 3 characters.
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
      dcSys_NumArc.MaxLength = 3 
      Me.Columns.Add(dcSys_NumArc)

      ' Sys_Identity is an Int32 that may not be null; it is not part of the unique key, so a
      ' duplicate value here breaks no constraint.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Each row created from this table gets the next counter value, starting at
      ' AutoIncrementSeed and moving by AutoIncrementStep: the first three rows receive 1, 2 and
      ' 3.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(dcSys_Identity)

      ' Sys_NumDic is an Int32 with no default and no auto-increment.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
      ' With no default value, a row must have Sys_NumDic set before it is added to Rows;
      ' otherwise the add raises NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(dcSys_NumDic)


      ' The True argument makes this constraint the table's primary key, so Rows.Find takes the
      ' three values in the order ChiavePadre, ChiaveCustom, Sys_NumArc, for example Rows.Find(New
      ' Object() {"A001", "X01", "001"}). Adding a row whose three values match an existing row
      ' raises ConstraintException while constraints are enforced. Adding a second primary-key
      ' constraint to this table would raise an exception, so there can only be one.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_009", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

    End Sub ' InitClass



    End Class '_740_009DataTable



  End Class 'ds740_009

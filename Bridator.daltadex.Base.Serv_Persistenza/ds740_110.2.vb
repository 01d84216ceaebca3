' Builds the column schema of a typed DataTable that is nested in a typed DataSet, on top of the
' DataSetBase and DataTableBase classes imported here. InitClass creates each column with its CLR
' type and, for strings, a maximum length. It keeps each column in its dc field and appends it to
' the table's Columns in a fixed order. Every cell is nullable except Sys_Identity and Sys_NumDic.
' The last step adds a unique constraint, marked as primary key, over ChiavePadre, ChiaveCustom
' and Sys_NumArc, so that triple identifies a row and can be used with Rows.Find.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_110
    Inherits DataSetBase

    Partial Public Class _740_110DataTable
        Inherits DataTableBase

        Implements System.Collections.IEnumerable

#Region " Class Constructor "
        ''' <summary>
        ''' Declares every column and then the key constraint, in that order. Columns.Add appends,
        ''' so the order of the Add calls is the ordinal order of the columns; any code that reads
        ''' cells by index or copies rows positionally depends on it. Each column is built with a
        ''' Nothing expression, so no value is computed by the table. MappingType.Element makes
        ''' WriteXml write each value as a child element of its row rather than as an attribute. No
        ''' column sets a DefaultValue, so an unassigned cell holds DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG, DatVar, OraVar and FlagEdit are plain strings with no format check by the
            ' table. Only their length is bounded, so any text up to the limit is accepted; for
            ' example, DatVar takes any 6 characters, whatever they are.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            ' For a string column, MaxLength is enforced on assignment: writing a 2-character
            ' value into FLAG raises an exception instead of truncating. All other MaxLength
            ' settings below work the same way.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' The "PK" entry is only metadata in ExtendedProperties; ADO.NET ignores it, and it
            ' neither forbids nulls nor enforces uniqueness. Only the UniqueConstraint at the end
            ' does that. Anything that relies on this flag sees only ChiavePadre and ChiaveCustom,
            ' not Sys_NumArc.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            ' ChiaveCustom is the second of the two flagged columns and is limited to 3
            ' characters. Together with ChiavePadre (4 characters), it forms the first two parts
            ' of the three-column key added at the end.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' Forza is a single-character string like FLAG and FlagEdit, so a longer value is
            ' rejected rather than cut.
            dcForza = New DataColumn("Forza", GetType(System.String), Nothing, MappingType.Element)
            dcForza.MaxLength = 1
            Me.Columns.Add(dcForza)

            ' Calc_D and NumMod are Int16, so they accept only values from -32768 to 32767.
            ' Assigning 40000 fails with a conversion error instead of wrapping.
            dcCalc_D = New DataColumn("Calc_D", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalc_D)
            dcNumMod = New DataColumn("NumMod", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumMod)
            ' BarFam and BarCon are single-character strings.
            dcBarFam = New DataColumn("BarFam", GetType(System.String), Nothing, MappingType.Element)
            dcBarFam.MaxLength = 1
            Me.Columns.Add(dcBarFam)
            dcBarCon = New DataColumn("BarCon", GetType(System.String), Nothing, MappingType.Element)
            dcBarCon.MaxLength = 1
            Me.Columns.Add(dcBarCon)
            ' PerPar is Decimal, not a floating type, so fractional values are stored exactly as
            ' assigned, with no binary rounding.
            dcPerPar = New DataColumn("PerPar", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcPerPar)

            ' The D1 to D6 groups below repeat one pattern of four Decimal columns: D, C, _Agr and
            ' _Nor. Adding a group means keeping that order, because the groups sit next to each
            ' other by ordinal. D1D is ordinal 8, after the eight single columns above, and D6_Nor
            ' is ordinal 31.
            dcD1D = New DataColumn("D1D", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD1D)
            dcD1C = New DataColumn("D1C", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD1C)
            dcD1_Agr = New DataColumn("D1_Agr", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD1_Agr)
            dcD1_Nor = New DataColumn("D1_Nor", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD1_Nor)

            ' The D2 group, same four Decimal columns as D1.
            dcD2D = New DataColumn("D2D", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD2D)
            dcD2C = New DataColumn("D2C", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD2C)
            dcD2_Agr = New DataColumn("D2_Agr", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD2_Agr)
            dcD2_Nor = New DataColumn("D2_Nor", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD2_Nor)

            ' The D3 group, same shape.
            dcD3D = New DataColumn("D3D", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD3D)
            dcD3C = New DataColumn("D3C", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD3C)
            dcD3_Agr = New DataColumn("D3_Agr", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD3_Agr)
            dcD3_Nor = New DataColumn("D3_Nor", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD3_Nor)

            ' The D4 group, same shape.
            dcD4D = New DataColumn("D4D", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD4D)
            dcD4C = New DataColumn("D4C", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD4C)
            dcD4_Agr = New DataColumn("D4_Agr", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD4_Agr)
            dcD4_Nor = New DataColumn("D4_Nor", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD4_Nor)

            ' The D5 group, same shape.
            dcD5D = New DataColumn("D5D", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD5D)
            dcD5C = New DataColumn("D5C", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD5C)
            dcD5_Agr = New DataColumn("D5_Agr", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD5_Agr)
            dcD5_Nor = New DataColumn("D5_Nor", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD5_Nor)

            ' The D6 group closes the repeated Decimal blocks; the TotD columns follow.
            dcD6D = New DataColumn("D6D", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD6D)
            dcD6C = New DataColumn("D6C", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD6C)
            dcD6_Agr = New DataColumn("D6_Agr", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD6_Agr)
            dcD6_Nor = New DataColumn("D6_Nor", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD6_Nor)

            ' TotD_D and TotD_C are Decimal like the D groups they follow. Nothing in this table
            ' ties their values to those groups, because the columns are built with a Nothing
            ' expression.
            dcTotD_D = New DataColumn("TotD_D", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTotD_D)
            dcTotD_C = New DataColumn("TotD_C", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTotD_C)

            ' TotDNor is the last Decimal before the long run of Int64 counters. From here most
            ' numeric columns switch to Int64, so values beyond the Int32 range fit.
            dcTotDNor = New DataColumn("TotDNor", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTotDNor)
            ' The NumCapi and NumCapiN columns come in 46 numbered pairs, all Int64. They are not
            ' added in numeric order: NumCapi1 and NumCapiN1 stand alone, then each block adds
            ' pair n followed by pair n+23. After the lone NumCapi1 and NumCapiN1, the 2 with 25
            ' block comes next, which shows the interleaving: 2 + 23 = 25.
            dcNumCapi1 = New DataColumn("NumCapi1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi1)
            dcNumCapiN1 = New DataColumn("NumCapiN1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN1)
            dcNumCapi2 = New DataColumn("NumCapi2", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi2)
            dcNumCapiN2 = New DataColumn("NumCapiN2", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN2)
            ' Pair 25 is added right after pair 2, so its ordinal is two places later than
            ' NumCapiN2, not after NumCapiN24. A loop over ordinals that assumes NumCapi1..46 are
            ' contiguous and ascending would read the wrong cells.
            dcNumCapi25 = New DataColumn("NumCapi25", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi25)
            dcNumCapiN25 = New DataColumn("NumCapiN25", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN25)

            ' The 3 with 26 block; 3 + 23 = 26. The same offset of 23 holds for every block up to
            ' 23 with 46.
            dcNumCapi3 = New DataColumn("NumCapi3", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi3)
            dcNumCapiN3 = New DataColumn("NumCapiN3", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN3)
            dcNumCapi26 = New DataColumn("NumCapi26", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi26)
            dcNumCapiN26 = New DataColumn("NumCapiN26", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN26)

            dcNumCapi4 = New DataColumn("NumCapi4", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi4)
            dcNumCapiN4 = New DataColumn("NumCapiN4", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN4)
            dcNumCapi27 = New DataColumn("NumCapi27", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi27)
            dcNumCapiN27 = New DataColumn("NumCapiN27", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN27)

            dcNumCapi5 = New DataColumn("NumCapi5", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi5)
            dcNumCapiN5 = New DataColumn("NumCapiN5", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN5)
            dcNumCapi28 = New DataColumn("NumCapi28", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi28)
            dcNumCapiN28 = New DataColumn("NumCapiN28", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN28)

            dcNumCapi6 = New DataColumn("NumCapi6", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi6)
            dcNumCapiN6 = New DataColumn("NumCapiN6", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN6)
            dcNumCapi29 = New DataColumn("NumCapi29", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi29)
            dcNumCapiN29 = New DataColumn("NumCapiN29", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN29)

            dcNumCapi7 = New DataColumn("NumCapi7", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi7)
            dcNumCapiN7 = New DataColumn("NumCapiN7", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN7)
            dcNumCapi30 = New DataColumn("NumCapi30", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi30)
            dcNumCapiN30 = New DataColumn("NumCapiN30", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN30)

            dcNumCapi8 = New DataColumn("NumCapi8", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi8)
            dcNumCapiN8 = New DataColumn("NumCapiN8", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN8)
            dcNumCapi31 = New DataColumn("NumCapi31", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi31)
            dcNumCapiN31 = New DataColumn("NumCapiN31", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN31)

            dcNumCapi9 = New DataColumn("NumCapi9", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi9)
            dcNumCapiN9 = New DataColumn("NumCapiN9", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN9)
            dcNumCapi32 = New DataColumn("NumCapi32", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi32)
            dcNumCapiN32 = New DataColumn("NumCapiN32", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN32)

            ' The 10 with 33 block, following the same n and n + 23 interleaving.
            dcNumCapi10 = New DataColumn("NumCapi10", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi10)
            dcNumCapiN10 = New DataColumn("NumCapiN10", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN10)
            dcNumCapi33 = New DataColumn("NumCapi33", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi33)
            dcNumCapiN33 = New DataColumn("NumCapiN33", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN33)

            dcNumCapi11 = New DataColumn("NumCapi11", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi11)
            dcNumCapiN11 = New DataColumn("NumCapiN11", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN11)
            dcNumCapi34 = New DataColumn("NumCapi34", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi34)
            dcNumCapiN34 = New DataColumn("NumCapiN34", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN34)

            dcNumCapi12 = New DataColumn("NumCapi12", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi12)
            dcNumCapiN12 = New DataColumn("NumCapiN12", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN12)
            dcNumCapi35 = New DataColumn("NumCapi35", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi35)
            dcNumCapiN35 = New DataColumn("NumCapiN35", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN35)

            dcNumCapi13 = New DataColumn("NumCapi13", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi13)
            dcNumCapiN13 = New DataColumn("NumCapiN13", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN13)
            dcNumCapi36 = New DataColumn("NumCapi36", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi36)
            dcNumCapiN36 = New DataColumn("NumCapiN36", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN36)

            dcNumCapi14 = New DataColumn("NumCapi14", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi14)
            dcNumCapiN14 = New DataColumn("NumCapiN14", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN14)
            dcNumCapi37 = New DataColumn("NumCapi37", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi37)
            dcNumCapiN37 = New DataColumn("NumCapiN37", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN37)

            dcNumCapi15 = New DataColumn("NumCapi15", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi15)
            dcNumCapiN15 = New DataColumn("NumCapiN15", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN15)
            dcNumCapi38 = New DataColumn("NumCapi38", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi38)
            dcNumCapiN38 = New DataColumn("NumCapiN38", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN38)

            dcNumCapi16 = New DataColumn("NumCapi16", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi16)
            dcNumCapiN16 = New DataColumn("NumCapiN16", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN16)
            dcNumCapi39 = New DataColumn("NumCapi39", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi39)
            dcNumCapiN39 = New DataColumn("NumCapiN39", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN39)

            ' The 17 with 40 block; 17 + 23 = 40.
            dcNumCapi17 = New DataColumn("NumCapi17", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi17)
            dcNumCapiN17 = New DataColumn("NumCapiN17", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN17)
            dcNumCapi40 = New DataColumn("NumCapi40", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi40)
            dcNumCapiN40 = New DataColumn("NumCapiN40", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN40)

            dcNumCapi18 = New DataColumn("NumCapi18", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi18)
            dcNumCapiN18 = New DataColumn("NumCapiN18", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN18)
            dcNumCapi41 = New DataColumn("NumCapi41", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi41)
            dcNumCapiN41 = New DataColumn("NumCapiN41", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN41)

            dcNumCapi19 = New DataColumn("NumCapi19", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi19)
            dcNumCapiN19 = New DataColumn("NumCapiN19", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN19)
            dcNumCapi42 = New DataColumn("NumCapi42", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi42)
            dcNumCapiN42 = New DataColumn("NumCapiN42", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN42)

            dcNumCapi20 = New DataColumn("NumCapi20", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi20)
            dcNumCapiN20 = New DataColumn("NumCapiN20", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN20)
            dcNumCapi43 = New DataColumn("NumCapi43", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi43)
            dcNumCapiN43 = New DataColumn("NumCapiN43", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN43)

            dcNumCapi21 = New DataColumn("NumCapi21", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi21)
            dcNumCapiN21 = New DataColumn("NumCapiN21", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN21)
            dcNumCapi44 = New DataColumn("NumCapi44", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi44)
            dcNumCapiN44 = New DataColumn("NumCapiN44", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN44)

            dcNumCapi22 = New DataColumn("NumCapi22", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi22)
            dcNumCapiN22 = New DataColumn("NumCapiN22", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN22)
            dcNumCapi45 = New DataColumn("NumCapi45", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi45)
            dcNumCapiN45 = New DataColumn("NumCapiN45", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN45)

            ' The 23 with 46 block is the last interleaved one, because 46 is the highest number
            ' used. Its partner NumCapi24 would be 47, which does not exist.
            dcNumCapi23 = New DataColumn("NumCapi23", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi23)
            dcNumCapiN23 = New DataColumn("NumCapiN23", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN23)
            dcNumCapi46 = New DataColumn("NumCapi46", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi46)
            dcNumCapiN46 = New DataColumn("NumCapiN46", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN46)

            ' Pair 24 has no n + 23 partner and comes after all the interleaved blocks. Its
            ' ordinal is therefore after NumCapiN46, even though 24 is numerically smaller.
            dcNumCapi24 = New DataColumn("NumCapi24", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapi24)
            dcNumCapiN24 = New DataColumn("NumCapiN24", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumCapiN24)

            ' TotParz and TotB are Int64 and independent of the NumCapi columns. The table does
            ' not sum anything into them.
            dcTotParz = New DataColumn("TotParz", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTotParz)
            dcTotB = New DataColumn("TotB", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTotB)
            ' CodifNew and DesAtNew are bounded strings of 6 and 46 characters. DesAtNew is the
            ' longest text column here, so it is the most likely to raise a length error on
            ' assignment.
            dcCodifNew = New DataColumn("CodifNew", GetType(System.String), Nothing, MappingType.Element)
            dcCodifNew.MaxLength = 6
            Me.Columns.Add(dcCodifNew)
            dcDesAtNew = New DataColumn("DesAtNew", GetType(System.String), Nothing, MappingType.Element)
            dcDesAtNew.MaxLength = 46
            Me.Columns.Add(dcDesAtNew)
            ' DatCessAtt is an 8-character string, not a DateTime, so the table performs no date
            ' parsing or range check on it.
            dcDatCessAtt = New DataColumn("DatCessAtt", GetType(System.String), Nothing, MappingType.Element)
            dcDatCessAtt.MaxLength = 8
            Me.Columns.Add(dcDatCessAtt)
            ' D2 to D5, D8, D9, D10 to D12 and D14 are Int64 columns. Unlike D1D to D6_Nor above,
            ' they are whole numbers, so assigning a fractional value either fails or is converted
            ' by the caller before it reaches the cell.
            dcD2 = New DataColumn("D2", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD2)

            dcD3 = New DataColumn("D3", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD3)
            dcD4 = New DataColumn("D4", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD4)
            ' Impiego sits between D4 and D5 by ordinal. It is a 1-character string, although it
            ' is surrounded by Int64 columns.
            dcImpiego = New DataColumn("Impiego", GetType(System.String), Nothing, MappingType.Element)
            dcImpiego.MaxLength = 1
            Me.Columns.Add(dcImpiego)
            dcD5 = New DataColumn("D5", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD5)
            ' D6TotPro, D6TerPro and D7 are Decimal, while D8 and D9 right after them are Int64.
            ' The mix of types inside this short run matters when copying values between these
            ' columns.
            dcD6TotPro = New DataColumn("D6TotPro", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD6TotPro)
            dcD6TerPro = New DataColumn("D6TerPro", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD6TerPro)
            dcD7 = New DataColumn("D7", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD7)
            dcD8 = New DataColumn("D8", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD8)
            dcD9 = New DataColumn("D9", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD9)
            ' The A-suffixed set repeats the types of the set just before it: D6ATotPro, D6ATerPro
            ' and D7A are Decimal, and D8A and D9A are Int64.
            dcD6ATotPro = New DataColumn("D6ATotPro", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD6ATotPro)
            dcD6ATerPro = New DataColumn("D6ATerPro", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD6ATerPro)
            dcD7A = New DataColumn("D7A", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD7A)
            dcD8A = New DataColumn("D8A", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD8A)
            dcD9A = New DataColumn("D9A", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD9A)

            ' The D10 sub-columns are all Int64 and are added before the plain D10 column. The
            ' table does not link them to D10, so any relation between them must be maintained by
            ' callers.
            dcD10Agri = New DataColumn("D10Agri", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD10Agri)
            dcD10Prod = New DataColumn("D10Prod", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD10Prod)
            dcD10Forn = New DataColumn("D10Forn", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD10Forn)
            dcD10CommPiante = New DataColumn("D10CommPiante", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD10CommPiante)
            dcD10EnergiaRinnov = New DataColumn("D10EnergiaRinnov", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD10EnergiaRinnov)
            dcD10Enoturismo = New DataColumn("D10Enoturismo", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD10Enoturismo)
            dcD10ProdBeniArt32 = New DataColumn("D10ProdBeniArt32", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD10ProdBeniArt32)

            ' D10, D11, D12 and D14 are added in sequence; there is no D13 column, so an index or
            ' name built by counting from D10 would skip straight to D14.
            dcD10 = New DataColumn("D10", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD10)
            dcD11 = New DataColumn("D11", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD11)
            dcD12 = New DataColumn("D12", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD12)
            dcD14 = New DataColumn("D14", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD14)
            ' Quot and the columns after it through D17 are Int64. PerdPiena and PerdDiCui sit
            ' between D17Perd and D17 by ordinal.
            dcQuot = New DataColumn("Quot", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQuot)
            dcD16Impr = New DataColumn("D16Impr", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD16Impr)
            dcD17Perd = New DataColumn("D17Perd", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD17Perd)
            dcPerdPiena = New DataColumn("PerdPiena", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPerdPiena)
            dcPerdDiCui = New DataColumn("PerdDiCui", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPerdDiCui)
            dcD17 = New DataColumn("D17", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD17)
            ' Impatriati is Int16 in the middle of Int64 columns, so it holds only values from
            ' -32768 to 32767.
            dcImpatriati = New DataColumn("Impatriati", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcImpatriati)
            dcD18 = New DataColumn("D18", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD18)
            dcD19Rit = New DataColumn("D19Rit", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD19Rit)
            dcD19Quo = New DataColumn("D19Quo", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD19Quo)
            ' RitNonUtil_Flag is Int16 and RitNonUtil is Int64. The pair is only adjacent; the
            ' table does not require one to be set when the other is.
            dcRitNonUtil_Flag = New DataColumn("RitNonUtil_Flag", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcRitNonUtil_Flag)
            dcRitNonUtil = New DataColumn("RitNonUtil", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcRitNonUtil)
            ' Filler01 and Filler02 are ordinary nullable Int64 columns. They keep their ordinals
            ' and XML elements like any other column, so removing them would shift every later
            ' ordinal.
            dcFiller01 = New DataColumn("Filler01", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcFiller01)
            dcFiller02 = New DataColumn("Filler02", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcFiller02)

            ' FlagCredACEInn follows the same pattern as RitNonUtil_Flag: an Int16 flag followed
            ' by Int64 amounts, here CredACEInn and CredACEInnDiCui.
            dcFlagCredACEInn = New DataColumn("FlagCredACEInn", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcFlagCredACEInn)
            dcCredACEInn = New DataColumn("CredACEInn", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCredACEInn)
            dcCredACEInnDiCui = New DataColumn("CredACEInnDiCui", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCredACEInnDiCui)
            ' The ZES columns come in value and DiCui pairs, all Int64, with no constraint
            ' relating the two members of a pair.
            dcRecuperoZES = New DataColumn("RecuperoZES", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcRecuperoZES)
            dcRecuperoZESDiCui = New DataColumn("RecuperoZESDiCui", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcRecuperoZESDiCui)
            dcReddAgeZES = New DataColumn("ReddAgeZES", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddAgeZES)
            dcReddAgeZESDiCui = New DataColumn("ReddAgeZESDiCui", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddAgeZESDiCui)
            ' These Int64 columns end the data portion of the row. The table applies no rule among
            ' them, so any totals or limits are left to the code that fills them.
            dcRedd_Rid = New DataColumn("Redd_Rid", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcRedd_Rid)
            dcQuoteColl_IrpefPf = New DataColumn("QuoteColl_IrpefPf", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQuoteColl_IrpefPf)
            dcD16Impr_Ires = New DataColumn("D16Impr_Ires", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcD16Impr_Ires)
            dcPerdAnno_Rid = New DataColumn("PerdAnno_Rid", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPerdAnno_Rid)
            dcPerPiena_Ires = New DataColumn("PerPiena_Ires", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPerPiena_Ires)
            dcDiCui_Ires = New DataColumn("DiCui_Ires", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcDiCui_Ires)
            dcPerdImp_Rid = New DataColumn("PerdImp_Rid", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPerdImp_Rid)
            dcRedRid_Ires = New DataColumn("RedRid_Ires", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcRedRid_Ires)
            ' NumModZES is Int16, matching the type of NumMod declared near the start.
            dcNumModZES = New DataColumn("NumModZES", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumModZES)
            ' Sys_NumArc is the third column of the unique key at the end, but unlike ChiavePadre
            ' and ChiaveCustom it has no "PK" extended property. Its 3-character limit applies on
            ' assignment like the other string columns.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is filled by the table for each new row: with seed 1 and step 1, the
            ' first row added gets 1, the next 2, then 3, and so on. Values are not reused after a
            ' row is removed. Setting it explicitly overrides the generated value. The column
            ' itself is not part of the unique constraint, so it does not prevent duplicate keys.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic forbids DBNull and has no DefaultValue or AutoIncrement. A new row must
            ' therefore set it before Rows.Add, or the add fails with a NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The constraint is added last because all three columns must already belong to the
            ' table. Passing True marks it as the table's primary key, which sets PrimaryKey to
            ' these columns in this order and makes them non-nullable. With constraints enforced,
            ' a second row with the same ChiavePadre, ChiaveCustom and Sys_NumArc raises a
            ' ConstraintException, and Rows.Find must be given the three values in this order.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_110", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub
#End Region

    End Class

End Class

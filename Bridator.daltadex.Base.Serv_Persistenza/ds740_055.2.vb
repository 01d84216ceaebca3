' Builds the column layout of one table nested in a typed DataSet. InitClass creates each column
' with its .NET type, gives the text columns a MaxLength, and appends every column to the table's
' Columns collection in a fixed order, which sets the column ordinals. Each new DataColumn is also
' assigned to a field of the table class, so the same object can be reached without a lookup by
' name. After the last column, the method adds a four-column unique constraint marked as primary
' key. Rows can only hold these fields, limits and key rules once InitClass has run. Most columns
' are Int64, a few are Int16 or Int32, and the short codes are String.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_055
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_055DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Private, so only members of this table class can call it. Each column is built the same
        ''' way: create a DataColumn, set the properties it needs, then Add it. The constraint comes
        ''' last because ADO.NET rejects a UniqueConstraint whose columns are not yet in this
        ''' table's collection. Calling the method a second time on the same table would fail at the
        ''' first Add with a DuplicateNameException, because a column named "FLAG" would already be
        ''' present. Columns are only added here, never removed or replaced.
        ''' </summary>
        Private Sub InitClass()
            ' Every column in this method uses the same four-argument constructor. A Nothing
            ' expression makes the column hold stored values instead of computing them, and
            ' MappingType.Element makes WriteXml write it as a child element of the row. With
            ' MaxLength 1, "S" and an empty string are accepted, and assigning "SN" raises an
            ' ArgumentException. DBNull is accepted too, because AllowDBNull keeps its default of
            ' True.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            ' Columns.Add appends to the end, so the order of these Add calls fixes each ordinal:
            ' FLAG is 0, DatVar is 1, OraVar is 2 and FlagEdit is 3. ItemArray and any access by
            ' index follow this order, so inserting or moving a block shifts every later ordinal.
            MyBase.Columns.Add(Me.dcFLAG)

            ' The limit is six characters. "010203" is stored as written, leading zero included,
            ' because the column holds text and not a number. A seven-character value such as
            ' "0102030" is rejected when it is assigned.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            ' The limit is four characters. "0930" fits, and "09300" fails the MaxLength check.
            ' Sorting and comparison on this column are textual, so "930" sorts after "0930" even
            ' though both have the same digits after the zero.
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            ' First of the key columns, up to four characters. The "PK" entry is stored in
            ' ExtendedProperties, a free-form PropertyCollection that ADO.NET keeps with the
            ' column but never acts on. Only code that reads that key sees it. Uniqueness is
            ' enforced only by the constraint added at the end of this method.
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' Impostazione Proprieta Estese
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            ' This key part allows three characters, one fewer than ChiavePadreDic. A value that
            ' is too long is rejected by MaxLength as soon as it is assigned, before any
            ' uniqueness check runs. A five-character code therefore fails with an
            ' ArgumentException and not with a ConstraintException.
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            ' Impostazione Proprieta Estese
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            ' This is the third column tagged "PK". Together with ChiavePadreDic,
            ' ChiavePadreCustom and Sys_NumArc in the final constraint, it makes up the row key. A
            ' key can therefore hold at most 4 + 3 + 3 + 3 = 13 characters of text.
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            ' Impostazione Proprieta Estese
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            ' This column is Int16, unlike the Int64 columns that follow, so its range is -32768
            ' to 32767. An assigned value is converted to the column type, so 40000 does not fit
            ' and the assignment fails. MaxLength is left unset because it only applies to string
            ' columns.
            Me.dcCalc_N = New System.Data.DataColumn("Calc_N", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_N)

            ' This starts a long run of Int64 columns with no extra settings. Their DefaultValue
            ' stays DBNull.Value, so reading this cell on a fresh row gives DBNull and not 0, and
            ' CLng on that result throws an InvalidCastException. Any code that adds these amounts
            ' together must check for DBNull first.
            Me.dcImprOrdRF_Acc = New System.Data.DataColumn("ImprOrdRF_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImprOrdRF_Acc)

            Me.dcImprSemRG_Acc = New System.Data.DataColumn("ImprSemRG_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImprSemRG_Acc)

            Me.dcParteRH_Acc = New System.Data.DataColumn("ParteRH_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcParteRH_Acc)

            Me.dcAllevaRD_Acc = New System.Data.DataColumn("AllevaRD_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAllevaRD_Acc)

            Me.dcImprSemRG_Perd = New System.Data.DataColumn("ImprSemRG_Perd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImprSemRG_Perd)

            Me.dcParteRH_Perd = New System.Data.DataColumn("ParteRH_Perd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcParteRH_Perd)

            ' Because the expression is Nothing, the table does not derive this column from the
            ' amounts created before it. It keeps whatever value was last assigned, and changing
            ' another column leaves it unchanged until some code writes to it again.
            Me.dcTot_Acc = New System.Data.DataColumn("Tot_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTot_Acc)

            Me.dcTot_Perd = New System.Data.DataColumn("Tot_Perd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTot_Perd)

            ' The column is a signed 64-bit integer, so a negative value such as -300 is stored as
            ' is. The range runs from -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807.
            Me.dcDifferenza_Acc = New System.Data.DataColumn("Differenza_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDifferenza_Acc)

            ' Column names are stored exactly as written, underscores included. A lookup by name
            ' such as row("F58_c3_Acc") goes through the DataColumnCollection, while the field
            ' assigned here points to the same DataColumn object.
            Me.dcF58_c3_Acc = New System.Data.DataColumn("F58_c3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcF58_c3_Acc)

            Me.dcG26_c3_Acc = New System.Data.DataColumn("G26_c3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG26_c3_Acc)

            Me.dcH7_c1_Acc = New System.Data.DataColumn("H7_c1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcH7_c1_Acc)

            Me.dcReddMin_Acc = New System.Data.DataColumn("ReddMin_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddMin_Acc)

            Me.dcReddCompl_Acc = New System.Data.DataColumn("ReddCompl_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddCompl_Acc)

            Me.dcReddEccMin_Acc = New System.Data.DataColumn("ReddEccMin_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddEccMin_Acc)

            Me.dcResiduoPerd_Acc = New System.Data.DataColumn("ResiduoPerd_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcResiduoPerd_Acc)

            ' This is a one-character String placed among Int64 columns, with its ordinal right
            ' after ResiduoPerd_Acc. Code that reads ItemArray by position must expect a String
            ' here and not a Long.
            Me.dcParteReddZero = New System.Data.DataColumn("ParteReddZero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParteReddZero.MaxLength = 1
            MyBase.Columns.Add(Me.dcParteReddZero)

            ' Like ParteReddZero, this column is limited to one character. An empty string and
            ' DBNull are different values here: both are allowed, and neither is turned into the
            ' other.
            Me.dcReddDedAuto = New System.Data.DataColumn("ReddDedAuto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcReddDedAuto.MaxLength = 1
            MyBase.Columns.Add(Me.dcReddDedAuto)

            Me.dcN1Est_Acc = New System.Data.DataColumn("N1Est_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1Est_Acc)

            Me.dcN1Perd_Ires = New System.Data.DataColumn("N1Perd_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1Perd_Ires)

            Me.dcN1RedMin_Ires = New System.Data.DataColumn("N1RedMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1RedMin_Ires)

            Me.dcN1_Acc = New System.Data.DataColumn("N1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_Acc)

            Me.dcN2DedAb_Acc = New System.Data.DataColumn("N2DedAb_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2DedAb_Acc)

            Me.dcN3_Acc = New System.Data.DataColumn("N3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_Acc)

            Me.dcN4_Acc = New System.Data.DataColumn("N4_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN4_Acc)

            Me.dcN5_L_Comp_Acc = New System.Data.DataColumn("N5_L_Comp_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_L_Comp_Acc)

            Me.dcN5_L_Ord_Acc = New System.Data.DataColumn("N5_L_Ord_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_L_Ord_Acc)

            Me.dcN5_Acc = New System.Data.DataColumn("N5_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_Acc)

            ' This is another Int16 column. Like Calc_N, it has a small range and accepts DBNull,
            ' so a row can hold DBNull here while the Int64 columns next to it hold values.
            Me.dcCalc_Detr_Ires = New System.Data.DataColumn("Calc_Detr_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_Detr_Ires)

            Me.dcN6c1_Ires = New System.Data.DataColumn("N6c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6c1_Ires)

            Me.dcN6c2_Ires = New System.Data.DataColumn("N6c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6c2_Ires)

            Me.dcN6c4_Ires = New System.Data.DataColumn("N6c4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN6c4_Ires)

            Me.dcN7c1_Ires = New System.Data.DataColumn("N7c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7c1_Ires)

            Me.dcN7c2_Ires = New System.Data.DataColumn("N7c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7c2_Ires)

            ' This is the only String among the N7c columns, limited to one character, and it sits
            ' between N7c2_Ires and N7c4_Ires. A loop over the N7c columns that expects Long
            ' values must handle this ordinal on its own.
            Me.dcN7c3_Ires = New System.Data.DataColumn("N7c3_Ires", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcN7c3_Ires.MaxLength = 1
            MyBase.Columns.Add(Me.dcN7c3_Ires)

            Me.dcN7c4_Ires = New System.Data.DataColumn("N7c4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN7c4_Ires)

            Me.dcN8_Ires = New System.Data.DataColumn("N8_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN8_Ires)

            Me.dcN12c1_Ires = New System.Data.DataColumn("N12c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN12c1_Ires)

            Me.dcN12c2_Ires = New System.Data.DataColumn("N12c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN12c2_Ires)

            Me.dcN12c3_Ires = New System.Data.DataColumn("N12c3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN12c3_Ires)

            ' N13c2_Acc through N13c8_Acc are plain Int64 columns. The N13Ripc2_Acc to
            ' N13Ripc8_Acc series is added much later, so the two series are not at neighbouring
            ' ordinals.
            Me.dcN13c2_Acc = New System.Data.DataColumn("N13c2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13c2_Acc)

            Me.dcN13c3_Acc = New System.Data.DataColumn("N13c3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13c3_Acc)

            Me.dcN13c4_Acc = New System.Data.DataColumn("N13c4_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13c4_Acc)

            Me.dcN13c5_Acc = New System.Data.DataColumn("N13c5_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13c5_Acc)

            Me.dcN13c6_Acc = New System.Data.DataColumn("N13c6_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13c6_Acc)

            Me.dcN13c7_Acc = New System.Data.DataColumn("N13c7_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13c7_Acc)

            Me.dcN13c8_Acc = New System.Data.DataColumn("N13c8_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13c8_Acc)

            Me.dcN14c1_Acc = New System.Data.DataColumn("N14c1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN14c1_Acc)

            Me.dcN16c2_Ires = New System.Data.DataColumn("N16c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN16c2_Ires)

            Me.dcN17Arm_Ires = New System.Data.DataColumn("N17Arm_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN17Arm_Ires)

            Me.dcN17_Ires = New System.Data.DataColumn("N17_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN17_Ires)

            Me.dcN22_Acc = New System.Data.DataColumn("N22_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN22_Acc)

            Me.dcN23_Acc = New System.Data.DataColumn("N23_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN23_Acc)

            Me.dcN24c1_Acc = New System.Data.DataColumn("N24c1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN24c1_Acc)

            Me.dcN24c2_Acc = New System.Data.DataColumn("N24c2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN24c2_Acc)

            Me.dcN24c3_Acc = New System.Data.DataColumn("N24c3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN24c3_Acc)

            Me.dcN24c4_Acc = New System.Data.DataColumn("N24c4_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN24c4_Acc)

            Me.dcN24c5_Acc = New System.Data.DataColumn("N24c5_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN24c5_Acc)

            Me.dcN24c6_Acc = New System.Data.DataColumn("N24c6_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN24c6_Acc)

            Me.dcN24c7_Acc = New System.Data.DataColumn("N24c7_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN24c7_Acc)

            Me.dcN25_Acc = New System.Data.DataColumn("N25_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN25_Acc)

            Me.dcN26_Acc = New System.Data.DataColumn("N26_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN26_Acc)

            Me.dcN27_Acc = New System.Data.DataColumn("N27_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN27_Acc)

            Me.dcN28_Acc = New System.Data.DataColumn("N28_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN28_Acc)

            Me.dcN31_Acc = New System.Data.DataColumn("N31_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN31_Acc)

            Me.dcN29Altro_Acc = New System.Data.DataColumn("N29Altro_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN29Altro_Acc)

            Me.dcN29DaCE_Acc = New System.Data.DataColumn("N29DaCE_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN29DaCE_Acc)

            Me.dcN29Fig_Acc = New System.Data.DataColumn("N29Fig_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN29Fig_Acc)

            ' This Int16 column is created just before N29_Acc, so the small integer sits at the
            ' ordinal next to its Int64 amount. Both default to DBNull, so a row can have the
            ' amount set without this value, or the other way round.
            Me.dcN29_Flag_Acc = New System.Data.DataColumn("N29_Flag_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN29_Flag_Acc)

            Me.dcN29_Acc = New System.Data.DataColumn("N29_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN29_Acc)

            Me.dcN32CR_Acc = New System.Data.DataColumn("N32CR_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32CR_Acc)

            Me.dcN32CFC_RF_Acc = New System.Data.DataColumn("N32CFC_RF_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32CFC_RF_Acc)

            Me.dcN32CFC_RG_Acc = New System.Data.DataColumn("N32CFC_RG_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32CFC_RG_Acc)

            Me.dcN32AltCre_Acc = New System.Data.DataColumn("N32AltCre_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32AltCre_Acc)

            ' This is another Int16 among Int64 columns. A Long such as 7 is converted and stored,
            ' while 70000 cannot be narrowed to Int16 and is rejected when assigned.
            Me.dcN32_Flag_Acc = New System.Data.DataColumn("N32_Flag_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32_Flag_Acc)

            ' Its Int16 counterpart, N32FondiOrd_Acc_Flag, is not created next to this column. It
            ' is added near the end of the method, after N47c47_Acc, so the two ordinals are far
            ' apart.
            Me.dcN32FondiOrd_Acc = New System.Data.DataColumn("N32FondiOrd_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32FondiOrd_Acc)

            Me.dcN32_Acc = New System.Data.DataColumn("N32_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32_Acc)

            Me.dcN32C4_Acc = New System.Data.DataColumn("N32C4_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C4_Acc)

            Me.dcN32C5_Acc = New System.Data.DataColumn("N32C5_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C5_Acc)

            Me.dcN32C6_Acc = New System.Data.DataColumn("N32C6_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C6_Acc)

            Me.dcN32C7_Acc = New System.Data.DataColumn("N32C7_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C7_Acc)

            Me.dcN32C8_Acc = New System.Data.DataColumn("N32C8_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C8_Acc)

            Me.dcN32C10_Acc = New System.Data.DataColumn("N32C10_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C10_Acc)

            Me.dcN32C11_Acc = New System.Data.DataColumn("N32C11_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C11_Acc)

            Me.dcN32C12_Acc = New System.Data.DataColumn("N32C12_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C12_Acc)

            Me.dcN32C13_Acc = New System.Data.DataColumn("N32C13_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C13_Acc)

            Me.dcN32C14_Acc = New System.Data.DataColumn("N32C14_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C14_Acc)

            Me.dcN32C15_Acc = New System.Data.DataColumn("N32C15_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C15_Acc)

            Me.dcN32C16_Acc = New System.Data.DataColumn("N32C16_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C16_Acc)

            Me.dcN32C17_Acc = New System.Data.DataColumn("N32C17_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C17_Acc)

            Me.dcN32C18_Acc = New System.Data.DataColumn("N32C18_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C18_Acc)

            Me.dcN32C19_Acc = New System.Data.DataColumn("N32C19_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32C19_Acc)

            Me.dcN33DiCuiNoUti_Acc = New System.Data.DataColumn("N33DiCuiNoUti_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN33DiCuiNoUti_Acc)

            Me.dcN33Sos_Acc = New System.Data.DataColumn("N33Sos_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN33Sos_Acc)

            Me.dcN33Rit_Acc = New System.Data.DataColumn("N33Rit_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN33Rit_Acc)

            Me.dcN33_Acc = New System.Data.DataColumn("N33_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN33_Acc)

            Me.dcN34_Acc = New System.Data.DataColumn("N34_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN34_Acc)

            Me.dcN47c1_Acc = New System.Data.DataColumn("N47c1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c1_Acc)

            Me.dcN47c2_Acc = New System.Data.DataColumn("N47c2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c2_Acc)

            Me.dcN47c3_Acc = New System.Data.DataColumn("N47c3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c3_Acc)

            ' Here the Int16 column comes directly before its amount column, the same layout as
            ' N29_Flag_Acc and N29_Acc, unlike the N32FondiOrd pair.
            Me.dcN47c6_Acc_Flag = New System.Data.DataColumn("N47c6_Acc_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c6_Acc_Flag)

            Me.dcN47c6_Acc = New System.Data.DataColumn("N47c6_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c6_Acc)

            Me.dcN47c11_Acc = New System.Data.DataColumn("N47c11_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c11_Acc)

            Me.dcN47c12_Acc = New System.Data.DataColumn("N47c12_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c12_Acc)

            Me.dcN47c13_Acc = New System.Data.DataColumn("N47c13_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c13_Acc)

            Me.dcN47c14_Acc = New System.Data.DataColumn("N47c14_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c14_Acc)

            Me.dcN47c15_Acc = New System.Data.DataColumn("N47c15_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c15_Acc)

            Me.dcN47c21_Acc = New System.Data.DataColumn("N47c21_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c21_Acc)

            Me.dcN47c26_Acc = New System.Data.DataColumn("N47c26_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c26_Acc)

            Me.dcN47c27_Acc = New System.Data.DataColumn("N47c27_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c27_Acc)

            Me.dcN47c28_Acc = New System.Data.DataColumn("N47c28_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c28_Acc)

            Me.dcN47c31_Acc = New System.Data.DataColumn("N47c31_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c31_Acc)

            Me.dcN47c32_Acc = New System.Data.DataColumn("N47c32_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c32_Acc)

            Me.dcN47c33_Acc = New System.Data.DataColumn("N47c33_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c33_Acc)

            Me.dcN47c36_Acc = New System.Data.DataColumn("N47c36_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c36_Acc)

            Me.dcN47c37_Acc = New System.Data.DataColumn("N47c37_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c37_Acc)

            Me.dcN47c38_Acc = New System.Data.DataColumn("N47c38_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c38_Acc)

            Me.dcN47c39_Acc = New System.Data.DataColumn("N47c39_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c39_Acc)

            Me.dcN47c40_Acc = New System.Data.DataColumn("N47c40_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c40_Acc)

            Me.dcN47c42_Acc = New System.Data.DataColumn("N47c42_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c42_Acc)

            ' In this block the LM40_c columns go from c1 to c14, then c16, c17 and c40.
            ' LM40_c15_Acc is created later, after ReddCompDedInvRS37, so the order of ordinals
            ' does not follow the numeric suffix.
            Me.dcLM40_c1_Acc = New System.Data.DataColumn("LM40_c1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c1_Acc)

            Me.dcLM40_c2_Acc = New System.Data.DataColumn("LM40_c2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c2_Acc)

            Me.dcLM40_c3_Acc = New System.Data.DataColumn("LM40_c3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c3_Acc)

            Me.dcLM40_c4_Acc = New System.Data.DataColumn("LM40_c4_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c4_Acc)

            Me.dcLM40_c5_Acc = New System.Data.DataColumn("LM40_c5_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c5_Acc)

            Me.dcLM40_c6_Acc = New System.Data.DataColumn("LM40_c6_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c6_Acc)

            Me.dcLM40_c7_Acc = New System.Data.DataColumn("LM40_c7_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c7_Acc)

            Me.dcLM40_c8_Acc = New System.Data.DataColumn("LM40_c8_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c8_Acc)

            Me.dcLM40_c9_Acc = New System.Data.DataColumn("LM40_c9_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c9_Acc)

            Me.dcLM40_c10_Acc = New System.Data.DataColumn("LM40_c10_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c10_Acc)

            Me.dcLM40_c11_Acc = New System.Data.DataColumn("LM40_c11_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c11_Acc)

            Me.dcLM40_c12_Acc = New System.Data.DataColumn("LM40_c12_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c12_Acc)

            Me.dcLM40_c13_Acc = New System.Data.DataColumn("LM40_c13_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c13_Acc)

            Me.dcLM40_c14_Acc = New System.Data.DataColumn("LM40_c14_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c14_Acc)

            Me.dcLM40_c16_Acc = New System.Data.DataColumn("LM40_c16_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c16_Acc)

            Me.dcLM40_c17_Acc = New System.Data.DataColumn("LM40_c17_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c17_Acc)

            Me.dcLM40_c40_Acc = New System.Data.DataColumn("LM40_c40_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c40_Acc)

            Me.dcS37_c10_Acc = New System.Data.DataColumn("S37_c10_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS37_c10_Acc)

            Me.dcH_S37_Acc = New System.Data.DataColumn("H_S37_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcH_S37_Acc)

            Me.dcRedEsIA_Acc = New System.Data.DataColumn("RedEsIA_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRedEsIA_Acc)

            Me.dcPerEsIA_Acc = New System.Data.DataColumn("PerEsIA_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerEsIA_Acc)

            Me.dcProventiM35_Acc = New System.Data.DataColumn("ProventiM35_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProventiM35_Acc)

            Me.dcSpeseM35_Acc = New System.Data.DataColumn("SpeseM35_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeseM35_Acc)

            Me.dcN15_Acc = New System.Data.DataColumn("N15_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN15_Acc)

            ' This column and N21Detrazione_Acc have later counterparts, N21_RP80A_Acc and
            ' N21Detrazione2_Acc, which are created just before the Sys_ columns. The underscore
            ' placement differs between the names, so a lookup by name needs the exact spelling of
            ' each.
            Me.dcN21RP80_Acc = New System.Data.DataColumn("N21RP80_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN21RP80_Acc)

            Me.dcN21Detrazione_Acc = New System.Data.DataColumn("N21Detrazione_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN21Detrazione_Acc)

            Me.dcN13Ripc2_Acc = New System.Data.DataColumn("N13Ripc2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13Ripc2_Acc)

            Me.dcN13Ripc3_Acc = New System.Data.DataColumn("N13Ripc3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13Ripc3_Acc)

            Me.dcN13Ripc4_Acc = New System.Data.DataColumn("N13Ripc4_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13Ripc4_Acc)

            Me.dcN13Ripc5_Acc = New System.Data.DataColumn("N13Ripc5_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13Ripc5_Acc)

            Me.dcN13Ripc6_Acc = New System.Data.DataColumn("N13Ripc6_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13Ripc6_Acc)

            Me.dcN13Ripc7_Acc = New System.Data.DataColumn("N13Ripc7_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13Ripc7_Acc)

            Me.dcN13Ripc8_Acc = New System.Data.DataColumn("N13Ripc8_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13Ripc8_Acc)

            Me.dcProventiRH_Acc = New System.Data.DataColumn("ProventiRH_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProventiRH_Acc)

            ' As with Tot_Acc, no expression links this column to ProventiRH_Acc or any other
            ' column. Any total kept here is stored by code, not computed by the DataTable.
            Me.dcProventiTot_Acc = New System.Data.DataColumn("ProventiTot_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProventiTot_Acc)

            Me.dcN20c1_Acc = New System.Data.DataColumn("N20c1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN20c1_Acc)

            Me.dcN20c2_Acc = New System.Data.DataColumn("N20c2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN20c2_Acc)

            Me.dcN30c1_Acc = New System.Data.DataColumn("N30c1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN30c1_Acc)

            Me.dcN30c2_Acc = New System.Data.DataColumn("N30c2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN30c2_Acc)

            Me.dcN30c3_Acc = New System.Data.DataColumn("N30c3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN30c3_Acc)

            Me.dcHImpQuoRedTer_Acc = New System.Data.DataColumn("HImpQuoRedTer_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcHImpQuoRedTer_Acc)

            Me.dcN18c1_Acc = New System.Data.DataColumn("N18c1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN18c1_Acc)

            Me.dcN18c2_Acc = New System.Data.DataColumn("N18c2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN18c2_Acc)

            Me.dcN19c1_Acc = New System.Data.DataColumn("N19c1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN19c1_Acc)

            Me.dcN19c2_Acc = New System.Data.DataColumn("N19c2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN19c2_Acc)

            Me.dcN30c5_Acc = New System.Data.DataColumn("N30c5_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN30c5_Acc)

            Me.dcN30c6_Acc = New System.Data.DataColumn("N30c6_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN30c6_Acc)

            Me.dcN30c7_Acc = New System.Data.DataColumn("N30c7_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN30c7_Acc)

            Me.dcN30CredUt_Acc = New System.Data.DataColumn("N30CredUt_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN30CredUt_Acc)

            ' This column is created after N13c2_Acc through N13c8_Acc and after N13Ripc8_Acc. Its
            ' ordinal therefore comes after all of them, even though its name sorts first.
            Me.dcN13_Acc = New System.Data.DataColumn("N13_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN13_Acc)

            ' N47c43_Acc through N47c47_Acc are added here, away from N47c42_Acc, and N47c48_Acc
            ' and N47c51_Acc to N47c56_Acc come later still. Any mapping by ordinal has to follow
            ' this creation order and not the number in the name.
            Me.dcN47c43_Acc = New System.Data.DataColumn("N47c43_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c43_Acc)

            Me.dcN47c44_Acc = New System.Data.DataColumn("N47c44_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c44_Acc)

            Me.dcN47c45_Acc = New System.Data.DataColumn("N47c45_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c45_Acc)

            Me.dcN47c46_Acc = New System.Data.DataColumn("N47c46_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c46_Acc)

            Me.dcN47c47_Acc = New System.Data.DataColumn("N47c47_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c47_Acc)

            ' This Int16 column belongs with N32FondiOrd_Acc by name, but it is created here. On a
            ' row it can hold DBNull while N32FondiOrd_Acc holds an amount.
            Me.dcN32FondiOrd_Acc_Flag = New System.Data.DataColumn("N32FondiOrd_Acc_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN32FondiOrd_Acc_Flag)

            Me.dcN1Agev_Ires = New System.Data.DataColumn("N1Agev_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1Agev_Ires)

            Me.dcN5_RS37_Ires = New System.Data.DataColumn("N5_RS37_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN5_RS37_Ires)

            ' From here on the suffixes are different, or there is none, but the columns are still
            ' Int64 that accept DBNull, with no length limit and no expression.
            Me.dcN45_CS = New System.Data.DataColumn("N45_CS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN45_CS)

            Me.dcN46_CS = New System.Data.DataColumn("N46_CS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN46_CS)

            Me.dcReddImpAdd = New System.Data.DataColumn("ReddImpAdd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddImpAdd)

            Me.dcAddRegDov = New System.Data.DataColumn("AddRegDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAddRegDov)

            Me.dcAddRegDebCre = New System.Data.DataColumn("AddRegDebCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAddRegDebCre)

            Me.dcAddComDov = New System.Data.DataColumn("AddComDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAddComDov)

            Me.dcAddComDebCre = New System.Data.DataColumn("AddComDebCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAddComDebCre)

            Me.dcReddFabbr_CS = New System.Data.DataColumn("ReddFabbr_CS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddFabbr_CS)

            Me.dcTotCanoneStab = New System.Data.DataColumn("TotCanoneStab", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotCanoneStab)

            Me.dcTotImponCedSecca = New System.Data.DataColumn("TotImponCedSecca", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotImponCedSecca)

            Me.dcReddCompDedInvRS37 = New System.Data.DataColumn("ReddCompDedInvRS37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddCompDedInvRS37)

            ' This column is created here rather than between LM40_c14_Acc and LM40_c16_Acc, so
            ' its ordinal comes after ReddCompDedInvRS37. Reading the LM40 columns by index in
            ' suffix order would therefore pick up the wrong values.
            Me.dcLM40_c15_Acc = New System.Data.DataColumn("LM40_c15_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcLM40_c15_Acc)

            Me.dcN47c48_Acc = New System.Data.DataColumn("N47c48_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c48_Acc)

            Me.dcN47c51_Acc = New System.Data.DataColumn("N47c51_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c51_Acc)

            Me.dcN47c52_Acc = New System.Data.DataColumn("N47c52_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c52_Acc)

            Me.dcN47c53_Acc = New System.Data.DataColumn("N47c53_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c53_Acc)

            Me.dcN47c54_Acc = New System.Data.DataColumn("N47c54_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c54_Acc)

            Me.dcN47c55_Acc = New System.Data.DataColumn("N47c55_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c55_Acc)

            Me.dcN47c56_Acc = New System.Data.DataColumn("N47c56_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN47c56_Acc)

            Me.dcN21_RP80A_Acc = New System.Data.DataColumn("N21_RP80A_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN21_RP80A_Acc)

            Me.dcN21Detrazione2_Acc = New System.Data.DataColumn("N21Detrazione2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN21Detrazione2_Acc)

            ' This three-character text column takes part in the unique constraint below, even
            ' though it has no "PK" extended property. Code that gathers key columns by that
            ' property finds three columns, while the constraint covers four.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' The DataTable fills this Int32 counter itself. With seed 1 and step 1, the first row
            ' created gets 1, the next gets 2, then 3, and so on. AllowDBNull False makes DBNull
            ' invalid here. The column is not part of the unique constraint, so its values play no
            ' part in the duplicate check.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' This Int32 column must not hold DBNull, but it has no AutoIncrement and no
            ' DefaultValue. Every row must therefore set it explicitly, and adding a row that
            ' leaves it unset raises a NoNullAllowedException.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The final True makes this constraint the table's primary key, so Rows.Find takes the
            ' four values in this order, for example Rows.Find(New Object() {"0001", "AB1", "CD2",
            ' "X01"}). Adding a second row with the same four values raises a ConstraintException,
            ' while a row that differs only in Sys_NumArc is accepted. Text is compared according
            ' to the table's CaseSensitive property, and with its default of False, "ab1" and
            ' "AB1" count as duplicates.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_055", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub


    End Class


End Class

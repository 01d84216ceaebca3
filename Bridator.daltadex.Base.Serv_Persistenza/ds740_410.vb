' Builds the column layout of a strongly typed DataTable nested inside a DataSetBase-derived
' dataset; it reads and writes no data itself. One private routine creates every column in a fixed
' order, keeps each DataColumn in its own field and registers it in the table's Columns
' collection. It then closes with a composite primary-key constraint over three of those columns.
' Nearly all columns are one-character string flags grouped by an "O" number prefix, and a few
' header columns, an auto-numbered integer and a required integer complete the row shape. Option
' Strict Off lets this file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_410
    Inherits DataSetBase

#Region "Class TableAdapters"

    '''<summary>
    ''' Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _740_410DataTable
        Inherits DataTableBase

#Region "Private Methods"
        ''' <summary>
        ''' Must run against a table that has none of these columns yet: a second call would fail at
        ''' the first Columns.Add, because adding a name already in the collection raises
        ''' DuplicateNameException. The order of the Columns.Add calls fixes each column's ordinal,
        ''' so code that reads row values by index depends on this sequence. The constraint comes
        ''' last because every column it names must already belong to the table.
        ''' </summary>
        Private Sub InitClass()
            ' Passing Nothing as the expression makes this a stored column rather than a computed
            ' one. MappingType.Element writes it as a child element when the dataset is serialized
            ' to XML. Every column below is built the same way.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength on a string column is checked when a value is assigned to a row, so
            ' storing "AB" here raises an ArgumentException while "A" or an empty string is
            ' accepted. The same one-character limit applies to every flag column in this routine.
            dcFLAG.MaxLength = 1
            ' The field and the collection entry refer to the same DataColumn object, so a
            ' property later changed through the field is seen by the table too.
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            ' Six characters at most: a seven-character value such as "1234567" is rejected when
            ' assigned, while "123456" fits exactly.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            ' Four characters at most, the same width as the ChiavePadre key part further down.
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            ' FlagEdit is a separate column from FLAG. Both are one-character strings and, like
            ' every column not in the key or the system group, they allow DBNull, so a new row
            ' holds DBNull in each until a value is assigned.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' First part of the row key, four characters at most.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata kept in the column's ExtendedProperties, and
            ' DataTable itself does not act on it. Uniqueness comes from the constraint added at
            ' the end of this routine. Only ChiavePadre and ChiaveCustom carry this marker,
            ' whereas that constraint also includes Sys_NumArc.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            ' Three characters at most, so this key part and Sys_NumArc have the same width.
            dcChiaveCustom.MaxLength = 3
            ' Marked the same way as ChiavePadre. These two marked columns alone do not decide row
            ' uniqueness, because the table's key adds Sys_NumArc as a third column.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            ' From here each flag column name joins an "O" group number, an Opz or Rev part and a
            ' suffix. All of them are nullable one-character strings, so an unset flag reads as
            ' DBNull rather than an empty string.
            dcO1Opz1 = New DataColumn("O1Opz1", GetType(String), Nothing, MappingType.Element)
            dcO1Opz1.MaxLength = 1
            Columns.Add(dcO1Opz1)
            dcO2Opz1 = New DataColumn("O2Opz1", GetType(String), Nothing, MappingType.Element)
            dcO2Opz1.MaxLength = 1
            Columns.Add(dcO2Opz1)
            dcO2Rev2 = New DataColumn("O2Rev2", GetType(String), Nothing, MappingType.Element)
            dcO2Rev2.MaxLength = 1
            Columns.Add(dcO2Rev2)
            ' Group O3 holds six flags whose trailing digits run from 1 to 6, the longest numbered
            ' group before O10.
            dcO3Rin1 = New DataColumn("O3Rin1", GetType(String), Nothing, MappingType.Element)
            dcO3Rin1.MaxLength = 1
            Columns.Add(dcO3Rin1)
            dcO3Rev2 = New DataColumn("O3Rev2", GetType(String), Nothing, MappingType.Element)
            dcO3Rev2.MaxLength = 1
            Columns.Add(dcO3Rev2)
            dcO3Opz3 = New DataColumn("O3Opz3", GetType(String), Nothing, MappingType.Element)
            dcO3Opz3.MaxLength = 1
            Columns.Add(dcO3Opz3)
            dcO3Rev4 = New DataColumn("O3Rev4", GetType(String), Nothing, MappingType.Element)
            dcO3Rev4.MaxLength = 1
            Columns.Add(dcO3Rev4)
            dcO3Opz5 = New DataColumn("O3Opz5", GetType(String), Nothing, MappingType.Element)
            dcO3Opz5.MaxLength = 1
            Columns.Add(dcO3Opz5)
            dcO3Rev6 = New DataColumn("O3Rev6", GetType(String), Nothing, MappingType.Element)
            dcO3Rev6.MaxLength = 1
            Columns.Add(dcO3Rev6)
            ' O4 to O8 each add one Opz1 flag and one Rev2 flag, the same pair layout as O2.
            dcO4Opz1 = New DataColumn("O4Opz1", GetType(String), Nothing, MappingType.Element)
            dcO4Opz1.MaxLength = 1
            Columns.Add(dcO4Opz1)
            dcO4Rev2 = New DataColumn("O4Rev2", GetType(String), Nothing, MappingType.Element)
            dcO4Rev2.MaxLength = 1
            Columns.Add(dcO4Rev2)
            dcO5Opz1 = New DataColumn("O5Opz1", GetType(String), Nothing, MappingType.Element)
            dcO5Opz1.MaxLength = 1
            Columns.Add(dcO5Opz1)
            dcO5Rev2 = New DataColumn("O5Rev2", GetType(String), Nothing, MappingType.Element)
            dcO5Rev2.MaxLength = 1
            Columns.Add(dcO5Rev2)
            dcO6Opz1 = New DataColumn("O6Opz1", GetType(String), Nothing, MappingType.Element)
            dcO6Opz1.MaxLength = 1
            Columns.Add(dcO6Opz1)
            dcO6Rev2 = New DataColumn("O6Rev2", GetType(String), Nothing, MappingType.Element)
            dcO6Rev2.MaxLength = 1
            Columns.Add(dcO6Rev2)
            dcO7Opz1 = New DataColumn("O7Opz1", GetType(String), Nothing, MappingType.Element)
            dcO7Opz1.MaxLength = 1
            Columns.Add(dcO7Opz1)
            dcO7Rev2 = New DataColumn("O7Rev2", GetType(String), Nothing, MappingType.Element)
            dcO7Rev2.MaxLength = 1
            Columns.Add(dcO7Rev2)
            dcO8Opz1 = New DataColumn("O8Opz1", GetType(String), Nothing, MappingType.Element)
            dcO8Opz1.MaxLength = 1
            Columns.Add(dcO8Opz1)
            dcO8Rev2 = New DataColumn("O8Rev2", GetType(String), Nothing, MappingType.Element)
            dcO8Rev2.MaxLength = 1
            Columns.Add(dcO8Rev2)
            ' O9 holds five flags: three Opz parts numbered 1 to 3 and two Rev parts numbered 4
            ' and 5.
            dcO9Opz1 = New DataColumn("O9Opz1", GetType(String), Nothing, MappingType.Element)
            dcO9Opz1.MaxLength = 1
            Columns.Add(dcO9Opz1)
            dcO9Opz2 = New DataColumn("O9Opz2", GetType(String), Nothing, MappingType.Element)
            dcO9Opz2.MaxLength = 1
            Columns.Add(dcO9Opz2)
            dcO9Opz3 = New DataColumn("O9Opz3", GetType(String), Nothing, MappingType.Element)
            dcO9Opz3.MaxLength = 1
            Columns.Add(dcO9Opz3)
            dcO9Rev4 = New DataColumn("O9Rev4", GetType(String), Nothing, MappingType.Element)
            dcO9Rev4.MaxLength = 1
            Columns.Add(dcO9Rev4)
            dcO9Rev5 = New DataColumn("O9Rev5", GetType(String), Nothing, MappingType.Element)
            dcO9Rev5.MaxLength = 1
            Columns.Add(dcO9Rev5)

            ' Start of the O10 block: 28 Opz flags told apart by a two-letter suffix rather than a
            ' digit, with 25 here and three more after the blank line. DataColumnCollection looks
            ' names up without regard to case when no two names differ only by case, so "O10OpzBG"
            ' can also be found as "O10OpzBg".
            dcO10OpzBe = New DataColumn("O10OpzBe", GetType(String), Nothing, MappingType.Element)
            dcO10OpzBe.MaxLength = 1
            Columns.Add(dcO10OpzBe)
            dcO10OpzDe = New DataColumn("O10OpzDe", GetType(String), Nothing, MappingType.Element)
            dcO10OpzDe.MaxLength = 1
            Columns.Add(dcO10OpzDe)
            dcO10OpzDk = New DataColumn("O10OpzDk", GetType(String), Nothing, MappingType.Element)
            dcO10OpzDk.MaxLength = 1
            Columns.Add(dcO10OpzDk)
            dcO10OpzEl = New DataColumn("O10OpzEl", GetType(String), Nothing, MappingType.Element)
            dcO10OpzEl.MaxLength = 1
            Columns.Add(dcO10OpzEl)
            dcO10OpzEs = New DataColumn("O10OpzEs", GetType(String), Nothing, MappingType.Element)
            dcO10OpzEs.MaxLength = 1
            Columns.Add(dcO10OpzEs)
            dcO10OpzFr = New DataColumn("O10OpzFr", GetType(String), Nothing, MappingType.Element)
            dcO10OpzFr.MaxLength = 1
            Columns.Add(dcO10OpzFr)
            ' Xi here, and Sm a few lines below, appear in the O10 and O11 blocks but not in the
            ' O16 and O17 blocks. Those blocks therefore do not line up column for column.
            dcO10OpzXi = New DataColumn("O10OpzXi", GetType(String), Nothing, MappingType.Element)
            dcO10OpzXi.MaxLength = 1
            Columns.Add(dcO10OpzXi)
            dcO10OpzIe = New DataColumn("O10OpzIe", GetType(String), Nothing, MappingType.Element)
            dcO10OpzIe.MaxLength = 1
            Columns.Add(dcO10OpzIe)
            dcO10OpzLu = New DataColumn("O10OpzLu", GetType(String), Nothing, MappingType.Element)
            dcO10OpzLu.MaxLength = 1
            Columns.Add(dcO10OpzLu)
            dcO10OpzNl = New DataColumn("O10OpzNl", GetType(String), Nothing, MappingType.Element)
            dcO10OpzNl.MaxLength = 1
            Columns.Add(dcO10OpzNl)
            dcO10OpzPt = New DataColumn("O10OpzPt", GetType(String), Nothing, MappingType.Element)
            dcO10OpzPt.MaxLength = 1
            Columns.Add(dcO10OpzPt)
            dcO10OpzSm = New DataColumn("O10OpzSm", GetType(String), Nothing, MappingType.Element)
            dcO10OpzSm.MaxLength = 1
            Columns.Add(dcO10OpzSm)
            dcO10OpzAt = New DataColumn("O10OpzAt", GetType(String), Nothing, MappingType.Element)
            dcO10OpzAt.MaxLength = 1
            Columns.Add(dcO10OpzAt)
            dcO10OpzFi = New DataColumn("O10OpzFi", GetType(String), Nothing, MappingType.Element)
            dcO10OpzFi.MaxLength = 1
            Columns.Add(dcO10OpzFi)
            dcO10OpzSe = New DataColumn("O10OpzSe", GetType(String), Nothing, MappingType.Element)
            dcO10OpzSe.MaxLength = 1
            Columns.Add(dcO10OpzSe)
            dcO10OpzCy = New DataColumn("O10OpzCy", GetType(String), Nothing, MappingType.Element)
            dcO10OpzCy.MaxLength = 1
            Columns.Add(dcO10OpzCy)
            dcO10OpzEe = New DataColumn("O10OpzEe", GetType(String), Nothing, MappingType.Element)
            dcO10OpzEe.MaxLength = 1
            Columns.Add(dcO10OpzEe)
            dcO10OpzLv = New DataColumn("O10OpzLv", GetType(String), Nothing, MappingType.Element)
            dcO10OpzLv.MaxLength = 1
            Columns.Add(dcO10OpzLv)
            dcO10OpzLt = New DataColumn("O10OpzLt", GetType(String), Nothing, MappingType.Element)
            dcO10OpzLt.MaxLength = 1
            Columns.Add(dcO10OpzLt)
            dcO10OpzMt = New DataColumn("O10OpzMt", GetType(String), Nothing, MappingType.Element)
            dcO10OpzMt.MaxLength = 1
            Columns.Add(dcO10OpzMt)
            dcO10OpzPl = New DataColumn("O10OpzPl", GetType(String), Nothing, MappingType.Element)
            dcO10OpzPl.MaxLength = 1
            Columns.Add(dcO10OpzPl)
            dcO10OpzCz = New DataColumn("O10OpzCz", GetType(String), Nothing, MappingType.Element)
            dcO10OpzCz.MaxLength = 1
            Columns.Add(dcO10OpzCz)
            dcO10OpzSk = New DataColumn("O10OpzSk", GetType(String), Nothing, MappingType.Element)
            dcO10OpzSk.MaxLength = 1
            Columns.Add(dcO10OpzSk)
            dcO10OpzSi = New DataColumn("O10OpzSi", GetType(String), Nothing, MappingType.Element)
            dcO10OpzSi.MaxLength = 1
            Columns.Add(dcO10OpzSi)
            dcO10OpzHu = New DataColumn("O10OpzHu", GetType(String), Nothing, MappingType.Element)
            dcO10OpzHu.MaxLength = 1
            Columns.Add(dcO10OpzHu)

            ' Three more O10 flags, written with upper-case suffixes unlike the rest of the block.
            ' The casing changes only the stored column name, not how the column behaves.
            dcO10OpzBG = New DataColumn("O10OpzBG", GetType(String), Nothing, MappingType.Element)
            dcO10OpzBG.MaxLength = 1
            Columns.Add(dcO10OpzBG)
            dcO10OpzRO = New DataColumn("O10OpzRO", GetType(String), Nothing, MappingType.Element)
            dcO10OpzRO.MaxLength = 1
            Columns.Add(dcO10OpzRO)
            dcO10OpzHR = New DataColumn("O10OpzHR", GetType(String), Nothing, MappingType.Element)
            dcO10OpzHR.MaxLength = 1
            Columns.Add(dcO10OpzHR)

            ' The O11 block uses Rev instead of Opz but has the same 28 suffixes in the same order
            ' as O10, so each O10 flag has exactly one O11 flag with a matching suffix.
            dcO11RevBe = New DataColumn("O11RevBe", GetType(String), Nothing, MappingType.Element)
            dcO11RevBe.MaxLength = 1
            Columns.Add(dcO11RevBe)
            dcO11RevDe = New DataColumn("O11RevDe", GetType(String), Nothing, MappingType.Element)
            dcO11RevDe.MaxLength = 1
            Columns.Add(dcO11RevDe)
            dcO11RevDk = New DataColumn("O11RevDk", GetType(String), Nothing, MappingType.Element)
            dcO11RevDk.MaxLength = 1
            Columns.Add(dcO11RevDk)
            dcO11RevEl = New DataColumn("O11RevEl", GetType(String), Nothing, MappingType.Element)
            dcO11RevEl.MaxLength = 1
            Columns.Add(dcO11RevEl)
            dcO11RevEs = New DataColumn("O11RevEs", GetType(String), Nothing, MappingType.Element)
            dcO11RevEs.MaxLength = 1
            Columns.Add(dcO11RevEs)
            dcO11RevFr = New DataColumn("O11RevFr", GetType(String), Nothing, MappingType.Element)
            dcO11RevFr.MaxLength = 1
            Columns.Add(dcO11RevFr)
            dcO11RevXi = New DataColumn("O11RevXi", GetType(String), Nothing, MappingType.Element)
            dcO11RevXi.MaxLength = 1
            Columns.Add(dcO11RevXi)
            dcO11RevIe = New DataColumn("O11RevIe", GetType(String), Nothing, MappingType.Element)
            dcO11RevIe.MaxLength = 1
            Columns.Add(dcO11RevIe)
            dcO11RevLu = New DataColumn("O11RevLu", GetType(String), Nothing, MappingType.Element)
            dcO11RevLu.MaxLength = 1
            Columns.Add(dcO11RevLu)
            dcO11RevNl = New DataColumn("O11RevNl", GetType(String), Nothing, MappingType.Element)
            dcO11RevNl.MaxLength = 1
            Columns.Add(dcO11RevNl)
            dcO11RevPt = New DataColumn("O11RevPt", GetType(String), Nothing, MappingType.Element)
            dcO11RevPt.MaxLength = 1
            Columns.Add(dcO11RevPt)
            dcO11RevSm = New DataColumn("O11RevSm", GetType(String), Nothing, MappingType.Element)
            dcO11RevSm.MaxLength = 1
            Columns.Add(dcO11RevSm)
            dcO11RevAt = New DataColumn("O11RevAt", GetType(String), Nothing, MappingType.Element)
            dcO11RevAt.MaxLength = 1
            Columns.Add(dcO11RevAt)

            dcO11RevFi = New DataColumn("O11RevFi", GetType(String), Nothing, MappingType.Element)
            dcO11RevFi.MaxLength = 1
            Columns.Add(dcO11RevFi)
            dcO11RevSe = New DataColumn("O11RevSe", GetType(String), Nothing, MappingType.Element)
            dcO11RevSe.MaxLength = 1
            Columns.Add(dcO11RevSe)
            ' From here the O11 suffixes are upper case (CY, EE, LV…), while O10 spells the same
            ' suffixes in mixed case (Cy, Ee, Lv). A name lookup through the Columns collection
            ' still finds either spelling, but XML element names are case-sensitive, so serialized
            ' data uses exactly the spelling given here.
            dcO11RevCY = New DataColumn("O11RevCY", GetType(String), Nothing, MappingType.Element)
            dcO11RevCY.MaxLength = 1
            Columns.Add(dcO11RevCY)
            dcO11RevEE = New DataColumn("O11RevEE", GetType(String), Nothing, MappingType.Element)
            dcO11RevEE.MaxLength = 1
            Columns.Add(dcO11RevEE)
            dcO11RevLV = New DataColumn("O11RevLV", GetType(String), Nothing, MappingType.Element)
            dcO11RevLV.MaxLength = 1
            Columns.Add(dcO11RevLV)
            dcO11RevLT = New DataColumn("O11RevLT", GetType(String), Nothing, MappingType.Element)
            dcO11RevLT.MaxLength = 1
            Columns.Add(dcO11RevLT)
            dcO11RevMT = New DataColumn("O11RevMT", GetType(String), Nothing, MappingType.Element)
            dcO11RevMT.MaxLength = 1
            Columns.Add(dcO11RevMT)
            dcO11RevPL = New DataColumn("O11RevPL", GetType(String), Nothing, MappingType.Element)
            dcO11RevPL.MaxLength = 1
            Columns.Add(dcO11RevPL)
            dcO11RevCZ = New DataColumn("O11RevCZ", GetType(String), Nothing, MappingType.Element)
            dcO11RevCZ.MaxLength = 1
            Columns.Add(dcO11RevCZ)
            dcO11RevSK = New DataColumn("O11RevSK", GetType(String), Nothing, MappingType.Element)
            dcO11RevSK.MaxLength = 1
            Columns.Add(dcO11RevSK)
            dcO11RevSI = New DataColumn("O11RevSI", GetType(String), Nothing, MappingType.Element)
            dcO11RevSI.MaxLength = 1
            Columns.Add(dcO11RevSI)
            dcO11RevHU = New DataColumn("O11RevHU", GetType(String), Nothing, MappingType.Element)
            dcO11RevHU.MaxLength = 1
            Columns.Add(dcO11RevHU)

            ' The same three trailing suffixes that close the O10 block.
            dcO11RevBG = New DataColumn("O11RevBG", GetType(String), Nothing, MappingType.Element)
            dcO11RevBG.MaxLength = 1
            Columns.Add(dcO11RevBG)
            dcO11RevRO = New DataColumn("O11RevRO", GetType(String), Nothing, MappingType.Element)
            dcO11RevRO.MaxLength = 1
            Columns.Add(dcO11RevRO)
            dcO11RevHR = New DataColumn("O11RevHR", GetType(String), Nothing, MappingType.Element)
            dcO11RevHR.MaxLength = 1
            Columns.Add(dcO11RevHR)

            ' O12 to O15 return to the numbered pattern. O13 has four flags (Opz1, Opz2, Rev3,
            ' Opz4), while O12, O14 and O15 each have an Opz1 and Rev2 pair.
            dcO12Opz1 = New DataColumn("O12Opz1", GetType(String), Nothing, MappingType.Element)
            dcO12Opz1.MaxLength = 1
            Columns.Add(dcO12Opz1)
            dcO12Rev2 = New DataColumn("O12Rev2", GetType(String), Nothing, MappingType.Element)
            dcO12Rev2.MaxLength = 1
            Columns.Add(dcO12Rev2)
            dcO13Opz1 = New DataColumn("O13Opz1", GetType(String), Nothing, MappingType.Element)
            dcO13Opz1.MaxLength = 1
            Columns.Add(dcO13Opz1)
            dcO13Opz2 = New DataColumn("O13Opz2", GetType(String), Nothing, MappingType.Element)
            dcO13Opz2.MaxLength = 1
            Columns.Add(dcO13Opz2)
            dcO13Rev3 = New DataColumn("O13Rev3", GetType(String), Nothing, MappingType.Element)
            dcO13Rev3.MaxLength = 1
            Columns.Add(dcO13Rev3)
            dcO13Opz4 = New DataColumn("O13Opz4", GetType(String), Nothing, MappingType.Element)
            dcO13Opz4.MaxLength = 1
            Columns.Add(dcO13Opz4)
            dcO14Opz1 = New DataColumn("O14Opz1", GetType(String), Nothing, MappingType.Element)
            dcO14Opz1.MaxLength = 1
            Columns.Add(dcO14Opz1)
            dcO14Rev2 = New DataColumn("O14Rev2", GetType(String), Nothing, MappingType.Element)
            dcO14Rev2.MaxLength = 1
            Columns.Add(dcO14Rev2)
            dcO15Opz1 = New DataColumn("O15Opz1", GetType(String), Nothing, MappingType.Element)
            dcO15Opz1.MaxLength = 1
            Columns.Add(dcO15Opz1)
            dcO15Rev2 = New DataColumn("O15Rev2", GetType(String), Nothing, MappingType.Element)
            dcO15Rev2.MaxLength = 1
            Columns.Add(dcO15Rev2)

            ' The O16 block holds 26 Opz flags in the same suffix order as O10 but without Xi and
            ' Sm: 23 here and three after the blank line.
            dcO16OpzBe = New DataColumn("O16OpzBe", GetType(String), Nothing, MappingType.Element)
            dcO16OpzBe.MaxLength = 1
            Columns.Add(dcO16OpzBe)
            dcO16OpzDe = New DataColumn("O16OpzDe", GetType(String), Nothing, MappingType.Element)
            dcO16OpzDe.MaxLength = 1
            Columns.Add(dcO16OpzDe)
            dcO16OpzDk = New DataColumn("O16OpzDk", GetType(String), Nothing, MappingType.Element)
            dcO16OpzDk.MaxLength = 1
            Columns.Add(dcO16OpzDk)
            dcO16OpzEl = New DataColumn("O16OpzEl", GetType(String), Nothing, MappingType.Element)
            dcO16OpzEl.MaxLength = 1
            Columns.Add(dcO16OpzEl)
            dcO16OpzEs = New DataColumn("O16OpzEs", GetType(String), Nothing, MappingType.Element)
            dcO16OpzEs.MaxLength = 1
            Columns.Add(dcO16OpzEs)
            dcO16OpzFr = New DataColumn("O16OpzFr", GetType(String), Nothing, MappingType.Element)
            dcO16OpzFr.MaxLength = 1
            Columns.Add(dcO16OpzFr)
            dcO16OpzIe = New DataColumn("O16OpzIe", GetType(String), Nothing, MappingType.Element)
            dcO16OpzIe.MaxLength = 1
            Columns.Add(dcO16OpzIe)
            dcO16OpzLu = New DataColumn("O16OpzLu", GetType(String), Nothing, MappingType.Element)
            dcO16OpzLu.MaxLength = 1
            Columns.Add(dcO16OpzLu)
            dcO16OpzNl = New DataColumn("O16OpzNl", GetType(String), Nothing, MappingType.Element)
            dcO16OpzNl.MaxLength = 1
            Columns.Add(dcO16OpzNl)
            dcO16OpzPt = New DataColumn("O16OpzPt", GetType(String), Nothing, MappingType.Element)
            dcO16OpzPt.MaxLength = 1
            Columns.Add(dcO16OpzPt)
            dcO16OpzAt = New DataColumn("O16OpzAt", GetType(String), Nothing, MappingType.Element)
            dcO16OpzAt.MaxLength = 1
            Columns.Add(dcO16OpzAt)
            dcO16OpzFi = New DataColumn("O16OpzFi", GetType(String), Nothing, MappingType.Element)
            dcO16OpzFi.MaxLength = 1
            Columns.Add(dcO16OpzFi)
            dcO16OpzSe = New DataColumn("O16OpzSe", GetType(String), Nothing, MappingType.Element)
            dcO16OpzSe.MaxLength = 1
            Columns.Add(dcO16OpzSe)
            dcO16OpzCy = New DataColumn("O16OpzCy", GetType(String), Nothing, MappingType.Element)
            dcO16OpzCy.MaxLength = 1
            Columns.Add(dcO16OpzCy)
            dcO16OpzEe = New DataColumn("O16OpzEe", GetType(String), Nothing, MappingType.Element)
            dcO16OpzEe.MaxLength = 1
            Columns.Add(dcO16OpzEe)
            dcO16OpzLv = New DataColumn("O16OpzLv", GetType(String), Nothing, MappingType.Element)
            dcO16OpzLv.MaxLength = 1
            Columns.Add(dcO16OpzLv)
            dcO16OpzLt = New DataColumn("O16OpzLt", GetType(String), Nothing, MappingType.Element)
            dcO16OpzLt.MaxLength = 1
            Columns.Add(dcO16OpzLt)
            dcO16OpzMt = New DataColumn("O16OpzMt", GetType(String), Nothing, MappingType.Element)
            dcO16OpzMt.MaxLength = 1
            Columns.Add(dcO16OpzMt)
            dcO16OpzPl = New DataColumn("O16OpzPl", GetType(String), Nothing, MappingType.Element)
            dcO16OpzPl.MaxLength = 1
            Columns.Add(dcO16OpzPl)
            dcO16OpzCz = New DataColumn("O16OpzCz", GetType(String), Nothing, MappingType.Element)
            dcO16OpzCz.MaxLength = 1
            Columns.Add(dcO16OpzCz)
            dcO16OpzSk = New DataColumn("O16OpzSk", GetType(String), Nothing, MappingType.Element)
            dcO16OpzSk.MaxLength = 1
            Columns.Add(dcO16OpzSk)
            dcO16OpzSi = New DataColumn("O16OpzSi", GetType(String), Nothing, MappingType.Element)
            dcO16OpzSi.MaxLength = 1
            Columns.Add(dcO16OpzSi)
            dcO16OpzHu = New DataColumn("O16OpzHu", GetType(String), Nothing, MappingType.Element)
            dcO16OpzHu.MaxLength = 1
            Columns.Add(dcO16OpzHu)

            ' As at the end of O10 and O11, the three trailing suffixes are upper case.
            dcO16OpzBG = New DataColumn("O16OpzBG", GetType(String), Nothing, MappingType.Element)
            dcO16OpzBG.MaxLength = 1
            Columns.Add(dcO16OpzBG)
            dcO16OpzRO = New DataColumn("O16OpzRO", GetType(String), Nothing, MappingType.Element)
            dcO16OpzRO.MaxLength = 1
            Columns.Add(dcO16OpzRO)
            dcO16OpzHR = New DataColumn("O16OpzHR", GetType(String), Nothing, MappingType.Element)
            dcO16OpzHR.MaxLength = 1
            Columns.Add(dcO16OpzHR)

            ' O17 uses Rev with the same 26 suffixes in the same order as O16, so each O16 flag
            ' has exactly one O17 partner.
            dcO17RevBe = New DataColumn("O17RevBe", GetType(String), Nothing, MappingType.Element)
            dcO17RevBe.MaxLength = 1
            Columns.Add(dcO17RevBe)
            dcO17RevDe = New DataColumn("O17RevDe", GetType(String), Nothing, MappingType.Element)
            dcO17RevDe.MaxLength = 1
            Columns.Add(dcO17RevDe)
            dcO17RevDk = New DataColumn("O17RevDk", GetType(String), Nothing, MappingType.Element)
            dcO17RevDk.MaxLength = 1
            Columns.Add(dcO17RevDk)
            dcO17RevEl = New DataColumn("O17RevEl", GetType(String), Nothing, MappingType.Element)
            dcO17RevEl.MaxLength = 1
            Columns.Add(dcO17RevEl)
            dcO17RevEs = New DataColumn("O17RevEs", GetType(String), Nothing, MappingType.Element)
            dcO17RevEs.MaxLength = 1
            Columns.Add(dcO17RevEs)
            dcO17RevFr = New DataColumn("O17RevFr", GetType(String), Nothing, MappingType.Element)
            dcO17RevFr.MaxLength = 1
            Columns.Add(dcO17RevFr)
            dcO17RevIe = New DataColumn("O17RevIe", GetType(String), Nothing, MappingType.Element)
            dcO17RevIe.MaxLength = 1
            Columns.Add(dcO17RevIe)
            dcO17RevLu = New DataColumn("O17RevLu", GetType(String), Nothing, MappingType.Element)
            dcO17RevLu.MaxLength = 1
            Columns.Add(dcO17RevLu)
            dcO17RevNl = New DataColumn("O17RevNl", GetType(String), Nothing, MappingType.Element)
            dcO17RevNl.MaxLength = 1
            Columns.Add(dcO17RevNl)
            dcO17RevPt = New DataColumn("O17RevPt", GetType(String), Nothing, MappingType.Element)
            dcO17RevPt.MaxLength = 1
            Columns.Add(dcO17RevPt)
            dcO17RevAt = New DataColumn("O17RevAt", GetType(String), Nothing, MappingType.Element)
            dcO17RevAt.MaxLength = 1
            Columns.Add(dcO17RevAt)
            dcO17RevFi = New DataColumn("O17RevFi", GetType(String), Nothing, MappingType.Element)
            dcO17RevFi.MaxLength = 1
            Columns.Add(dcO17RevFi)
            dcO17RevSe = New DataColumn("O17RevSe", GetType(String), Nothing, MappingType.Element)
            dcO17RevSe.MaxLength = 1
            Columns.Add(dcO17RevSe)
            dcO17RevCy = New DataColumn("O17RevCy", GetType(String), Nothing, MappingType.Element)
            dcO17RevCy.MaxLength = 1
            Columns.Add(dcO17RevCy)
            dcO17RevEe = New DataColumn("O17RevEe", GetType(String), Nothing, MappingType.Element)
            dcO17RevEe.MaxLength = 1
            Columns.Add(dcO17RevEe)
            dcO17RevLv = New DataColumn("O17RevLv", GetType(String), Nothing, MappingType.Element)
            dcO17RevLv.MaxLength = 1
            Columns.Add(dcO17RevLv)
            dcO17RevLt = New DataColumn("O17RevLt", GetType(String), Nothing, MappingType.Element)
            dcO17RevLt.MaxLength = 1
            Columns.Add(dcO17RevLt)
            dcO17RevMt = New DataColumn("O17RevMt", GetType(String), Nothing, MappingType.Element)
            dcO17RevMt.MaxLength = 1
            Columns.Add(dcO17RevMt)
            dcO17RevPl = New DataColumn("O17RevPl", GetType(String), Nothing, MappingType.Element)
            dcO17RevPl.MaxLength = 1
            Columns.Add(dcO17RevPl)
            dcO17RevCz = New DataColumn("O17RevCz", GetType(String), Nothing, MappingType.Element)
            dcO17RevCz.MaxLength = 1
            Columns.Add(dcO17RevCz)
            dcO17RevSk = New DataColumn("O17RevSk", GetType(String), Nothing, MappingType.Element)
            dcO17RevSk.MaxLength = 1
            Columns.Add(dcO17RevSk)
            dcO17RevSi = New DataColumn("O17RevSi", GetType(String), Nothing, MappingType.Element)
            dcO17RevSi.MaxLength = 1
            Columns.Add(dcO17RevSi)
            dcO17RevHu = New DataColumn("O17RevHu", GetType(String), Nothing, MappingType.Element)
            dcO17RevHu.MaxLength = 1
            Columns.Add(dcO17RevHu)

            ' Closing three O17 flags, in the same order as the end of O16.
            dcO17RevBG = New DataColumn("O17RevBG", GetType(String), Nothing, MappingType.Element)
            dcO17RevBG.MaxLength = 1
            Columns.Add(dcO17RevBG)
            dcO17RevRO = New DataColumn("O17RevRO", GetType(String), Nothing, MappingType.Element)
            dcO17RevRO.MaxLength = 1
            Columns.Add(dcO17RevRO)
            dcO17RevHR = New DataColumn("O17RevHR", GetType(String), Nothing, MappingType.Element)
            dcO17RevHR.MaxLength = 1
            Columns.Add(dcO17RevHR)

            ' O18 has a single Opz1 flag. The groups that follow are numbered 20 to 27, 30 to 36,
            ' 40 and 50. Code that builds names from a running group number must handle numbers
            ' with no column, because the collection's string indexer returns Nothing for an
            ' unknown name.
            dcO18Opz1 = New DataColumn("O18Opz1", GetType(String), Nothing, MappingType.Element)
            dcO18Opz1.MaxLength = 1
            Columns.Add(dcO18Opz1)
            ' Opz1 and Rev2 pairs continue for O20 through O26, and O27 has only Opz1.
            dcO20Opz1 = New DataColumn("O20Opz1", GetType(String), Nothing, MappingType.Element)
            dcO20Opz1.MaxLength = 1
            Columns.Add(dcO20Opz1)
            dcO20Rev2 = New DataColumn("O20Rev2", GetType(String), Nothing, MappingType.Element)
            dcO20Rev2.MaxLength = 1
            Columns.Add(dcO20Rev2)
            dcO21Opz1 = New DataColumn("O21Opz1", GetType(String), Nothing, MappingType.Element)
            dcO21Opz1.MaxLength = 1
            Columns.Add(dcO21Opz1)
            dcO21Rev2 = New DataColumn("O21Rev2", GetType(String), Nothing, MappingType.Element)
            dcO21Rev2.MaxLength = 1
            Columns.Add(dcO21Rev2)
            dcO22Opz1 = New DataColumn("O22Opz1", GetType(String), Nothing, MappingType.Element)
            dcO22Opz1.MaxLength = 1
            Columns.Add(dcO22Opz1)
            dcO22Rev2 = New DataColumn("O22Rev2", GetType(String), Nothing, MappingType.Element)
            dcO22Rev2.MaxLength = 1
            Columns.Add(dcO22Rev2)
            dcO23Opz1 = New DataColumn("O23Opz1", GetType(String), Nothing, MappingType.Element)
            dcO23Opz1.MaxLength = 1
            Columns.Add(dcO23Opz1)
            dcO23Rev2 = New DataColumn("O23Rev2", GetType(String), Nothing, MappingType.Element)
            dcO23Rev2.MaxLength = 1
            Columns.Add(dcO23Rev2)
            dcO24Opz1 = New DataColumn("O24Opz1", GetType(String), Nothing, MappingType.Element)
            dcO24Opz1.MaxLength = 1
            Columns.Add(dcO24Opz1)
            dcO24Rev2 = New DataColumn("O24Rev2", GetType(String), Nothing, MappingType.Element)
            dcO24Rev2.MaxLength = 1
            Columns.Add(dcO24Rev2)
            dcO25Opz1 = New DataColumn("O25Opz1", GetType(String), Nothing, MappingType.Element)
            dcO25Opz1.MaxLength = 1
            Columns.Add(dcO25Opz1)
            dcO25Rev2 = New DataColumn("O25Rev2", GetType(String), Nothing, MappingType.Element)
            dcO25Rev2.MaxLength = 1
            Columns.Add(dcO25Rev2)
            dcO26Opz1 = New DataColumn("O26Opz1", GetType(String), Nothing, MappingType.Element)
            dcO26Opz1.MaxLength = 1
            Columns.Add(dcO26Opz1)
            dcO26Rev2 = New DataColumn("O26Rev2", GetType(String), Nothing, MappingType.Element)
            dcO26Rev2.MaxLength = 1
            Columns.Add(dcO26Rev2)
            dcO27Opz1 = New DataColumn("O27Opz1", GetType(String), Nothing, MappingType.Element)
            dcO27Opz1.MaxLength = 1
            Columns.Add(dcO27Opz1)
            ' O30 to O36 each carry an Opz1 and Rev2 pair, and O34 also has a third flag.
            dcO30Opz1 = New DataColumn("O30Opz1", GetType(String), Nothing, MappingType.Element)
            dcO30Opz1.MaxLength = 1
            Columns.Add(dcO30Opz1)
            dcO30Rev2 = New DataColumn("O30Rev2", GetType(String), Nothing, MappingType.Element)
            dcO30Rev2.MaxLength = 1
            Columns.Add(dcO30Rev2)
            dcO31Opz1 = New DataColumn("O31Opz1", GetType(String), Nothing, MappingType.Element)
            dcO31Opz1.MaxLength = 1
            Columns.Add(dcO31Opz1)
            dcO31Rev2 = New DataColumn("O31Rev2", GetType(String), Nothing, MappingType.Element)
            dcO31Rev2.MaxLength = 1
            Columns.Add(dcO31Rev2)
            dcO32Opz1 = New DataColumn("O32Opz1", GetType(String), Nothing, MappingType.Element)
            dcO32Opz1.MaxLength = 1
            Columns.Add(dcO32Opz1)
            dcO32Rev2 = New DataColumn("O32Rev2", GetType(String), Nothing, MappingType.Element)
            dcO32Rev2.MaxLength = 1
            Columns.Add(dcO32Rev2)
            dcO33Opz1 = New DataColumn("O33Opz1", GetType(String), Nothing, MappingType.Element)
            dcO33Opz1.MaxLength = 1
            Columns.Add(dcO33Opz1)
            dcO33Rev2 = New DataColumn("O33Rev2", GetType(String), Nothing, MappingType.Element)
            dcO33Rev2.MaxLength = 1
            Columns.Add(dcO33Rev2)
            dcO34Opz1 = New DataColumn("O34Opz1", GetType(String), Nothing, MappingType.Element)
            dcO34Opz1.MaxLength = 1
            Columns.Add(dcO34Opz1)
            dcO34Rev2 = New DataColumn("O34Rev2", GetType(String), Nothing, MappingType.Element)
            dcO34Rev2.MaxLength = 1
            Columns.Add(dcO34Rev2)
            ' O34 is the only group in this range with a Rev3 flag.
            dcO34Rev3 = New DataColumn("O34Rev3", GetType(String), Nothing, MappingType.Element)
            dcO34Rev3.MaxLength = 1
            Columns.Add(dcO34Rev3)
            dcO35Opz1 = New DataColumn("O35Opz1", GetType(String), Nothing, MappingType.Element)
            dcO35Opz1.MaxLength = 1
            Columns.Add(dcO35Opz1)
            dcO35Rev2 = New DataColumn("O35Rev2", GetType(String), Nothing, MappingType.Element)
            dcO35Rev2.MaxLength = 1
            Columns.Add(dcO35Rev2)
            dcO36Opz1 = New DataColumn("O36Opz1", GetType(String), Nothing, MappingType.Element)
            dcO36Opz1.MaxLength = 1
            Columns.Add(dcO36Opz1)
            dcO36Rev2 = New DataColumn("O36Rev2", GetType(String), Nothing, MappingType.Element)
            dcO36Rev2.MaxLength = 1
            Columns.Add(dcO36Rev2)
            ' O40 and O50 each add an Opz1 and Rev2 pair, which completes the flag columns.
            dcO40Opz1 = New DataColumn("O40Opz1", GetType(String), Nothing, MappingType.Element)
            dcO40Opz1.MaxLength = 1
            Columns.Add(dcO40Opz1)
            dcO40Rev2 = New DataColumn("O40Rev2", GetType(String), Nothing, MappingType.Element)
            dcO40Rev2.MaxLength = 1
            Columns.Add(dcO40Rev2)
            dcO50Opz1 = New DataColumn("O50Opz1", GetType(String), Nothing, MappingType.Element)
            dcO50Opz1.MaxLength = 1
            Columns.Add(dcO50Opz1)
            dcO50Rev2 = New DataColumn("O50Rev2", GetType(String), Nothing, MappingType.Element)
            dcO50Rev2.MaxLength = 1
            Columns.Add(dcO50Rev2)

            ' Third part of the primary key, so two rows that share ChiavePadre and ChiaveCustom
            ' are told apart only by this value.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            ' With the widths set above, a full key is at most 4 + 3 + 3 = 10 characters across
            ' its three parts.
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            ' Because AutoIncrement is on, each new row receives a value automatically, so the
            ' non-null rule is met without the caller setting this column.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' Seed 1 and step 1 mean the first row added gets 1, the second 2 and the third 3.
            ' This number is not part of the table's key.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Integer column that, unlike Sys_Identity, has no auto-increment and no default.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            ' The column's default value is DBNull, so adding a row without assigning Sys_NumDic
            ' fails with NoNullAllowedException. Callers must set it before the row is added to
            ' Rows.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Passing True makes this constraint the table's primary key, which also sets
            ' AllowDBNull to False on all three columns. For example, a row with "A1", "X", "001"
            ' can sit beside one with "A1", "X", "002". A second "A1", "X", "001" row raises
            ' ConstraintException when added, and string matching follows the table's
            ' CaseSensitive setting. The name "Uqc740_410" identifies the constraint in the
            ' Constraints collection.
            Constraints.Add(New UniqueConstraint("Uqc740_410", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub
#End Region
    End Class

#End Region

End Class

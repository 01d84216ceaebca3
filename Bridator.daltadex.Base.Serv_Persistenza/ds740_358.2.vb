Partial Public Class ds740_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "DataTable"
    Partial Public Class _740_358DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Creates every column of the table, then its unique key. Columns take their ordinals in
        ''' the order they are added here. Moving or inserting a line shifts the ordinal of every
        ''' column after it, so anything that reads by index or writes columns in sequence would see
        ''' a different layout. The third constructor argument is Nothing and no DefaultValue is
        ''' set, so no column is computed. A cell that is never filled holds DBNull, not zero or an
        ''' empty string. AllowDBNull keeps its default of True everywhere except Sys_Identity.
        ''' MappingType.Element means each column is written as a child element of its row when the
        ''' DataSet is saved as XML.
        ''' </summary>
        Private Sub InitClass()
            ' The field is assigned before Columns.Add so that the MaxLength step and the Add both
            ' act on one DataColumn instance. After the Add, dcFLAG and the table's "FLAG" entry
            ' are the same object, so a change made through either is seen through the other.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength counts characters. Assigning a longer string raises an ArgumentException
            ' and does not truncate, so this column accepts one character at most. Each string
            ' column below follows the same rule with its own limit.
            Me.dcFLAG.MaxLength = 1
            ' Columns.Add ties the column to this table. A column that already belongs to another
            ' table is refused. A second column named FLAG in this table raises a
            ' DuplicateNameException, so running InitClass twice on the same table stops at this
            ' first Add.
            MyBase.Columns.Add(Me.dcFLAG)
            ' ChiavePadre is created, limited, tagged and then added. The limit and the tag can be
            ' set before the Add because neither needs the column to belong to a table yet.
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' This column allows at most 4 characters, ChiaveCustom 3 and ChiaveMov 4. An
            ' over-long key value fails on assignment, before the unique key is ever checked.
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a tag in ExtendedProperties, and the DataTable neither reads
            ' nor enforces it. Uniqueness of these columns comes from the constraint added at the
            ' end of this method. That constraint also covers Sys_ProcessId and Sys_UserNumber,
            ' although those two carry no tag. Changing the key in one place does not change it in
            ' the other.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' The unique key at the end of the method is built from the fields dcChiavePadre,
            ' dcChiaveCustom and dcChiaveMov, not by looking up names. These fields must therefore
            ' still hold these same column objects when that line runs.
            MyBase.Columns.Add(Me.dcChiavePadre)
            ' ChiaveCustom repeats the ChiavePadre pattern: no expression, the Element mapping, a
            ' length limit and the "PK" tag, all set before the column joins the table.
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            ' ExtendedProperties is a hashtable-based collection, so Add raises an
            ' ArgumentException if this column already has a "PK" entry. A second tagging of the
            ' same column fails here instead of overwriting the first.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' The key columns are added in the order Padre, Custom, Mov, straight after FLAG. That
            ' order fixes only their ordinals. The order of the key values comes from the array
            ' given to the constraint at the end of the method.
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' ChiaveMov is the last of the three tagged record-key columns. Together with
            ' Sys_ProcessId and Sys_UserNumber, added at the very end, it completes the five
            ' columns of Uqc740_358.
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            ' G_BarArt is a one-character String like FLAG. No constraint or expression limits
            ' which character is stored. For example, "X" and the empty string are both accepted,
            ' "XY" is refused, and the empty string is a value distinct from DBNull.
            Me.dcG_BarArt = New System.Data.DataColumn("G_BarArt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG_BarArt.MaxLength = 1
            MyBase.Columns.Add(Me.dcG_BarArt)
            ' G_Impatriati follows the same one-character rule. It is not part of the unique key,
            ' so two rows that differ only in this column still count as duplicates under
            ' Uqc740_358.
            Me.dcG_Impatriati = New System.Data.DataColumn("G_Impatriati", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG_Impatriati.MaxLength = 1
            MyBase.Columns.Add(Me.dcG_Impatriati)
            ' At most six characters; a longer code is rejected, not cut.
            Me.dcG1_Codif = New System.Data.DataColumn("G1_Codif", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG1_Codif.MaxLength = 6
            ' From here until the G10 block, each column stands alone with no code column before
            ' it. Only the G10 and G22 blocks use code/amount pairs.
            MyBase.Columns.Add(Me.dcG1_Codif)
            ' Short holds only -32768 to 32767, unlike the Long amounts around it. A number
            ' outside that range cannot be stored. G37_Situazione, G41_Art167 and G26_ReddPart_c3D
            ' follow the same limit.
            Me.dcG1_CausaEsclStudi = New System.Data.DataColumn("G1_CausaEsclStudi", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Assigning a value that cannot be converted to Short, such as 40000 or the text
            ' "abc", raises an ArgumentException, and the cell keeps its earlier content.
            MyBase.Columns.Add(Me.dcG1_CausaEsclStudi)
            ' Amounts are Long (Int64), so they hold whole numbers only and no fractional part
            ' survives storage. Their range is about plus or minus 9.2 × 10^18.
            Me.dcG2_RicArt85_c1 = New System.Data.DataColumn("G2_RicArt85_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' G2_RicArt85_c1 and G2_RicArt85_c2 are independent columns. The table neither
            ' compares nor combines them, so either one may hold a value while the other stays
            ' DBNull.
            MyBase.Columns.Add(Me.dcG2_RicArt85_c1)
            Me.dcG2_RicArt85_c2 = New System.Data.DataColumn("G2_RicArt85_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG2_RicArt85_c2)
            ' G3_AltriRicavi is the only G3 column. The numbering then jumps to G5, and no G4
            ' column exists in this table.
            Me.dcG3_AltriRicavi = New System.Data.DataColumn("G3_AltriRicavi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG3_AltriRicavi)
            ' G5_AdegParStudi and G5_RicNoAnnotati share a prefix but are separate Long columns.
            ' Neither limits the other, and no G5 total column exists.
            Me.dcG5_AdegParStudi = New System.Data.DataColumn("G5_AdegParStudi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG5_AdegParStudi)
            Me.dcG5_RicNoAnnotati = New System.Data.DataColumn("G5_RicNoAnnotati", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG5_RicNoAnnotati)
            ' The two G6 columns, c1 and c2, likewise have no total column here. Anything that
            ' needs their sum must read both cells and handle DBNull in either one.
            Me.dcG6_PlusvAut_c1 = New System.Data.DataColumn("G6_PlusvAut_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG6_PlusvAut_c1)
            Me.dcG6_PlusvAut_c2 = New System.Data.DataColumn("G6_PlusvAut_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG6_PlusvAut_c2)
            ' G7_ContrAut is the last single amount before the G10 block. The table has no G8 or
            ' G9 columns, so the G10 codes follow it directly by ordinal.
            Me.dcG7_ContrAut = New System.Data.DataColumn("G7_ContrAut", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG7_ContrAut)
            ' Codes and amounts in this block come in pairs: a two-character code column, then the
            ' amount column that belongs to it. Most amount columns are named G10_VarAumValNN
            ' after their code. The amounts for codes 03, 08, 09, 10, 11 and 99 carry descriptive
            ' names instead, so only their position next to the code links them, and a lookup by
            ' the ValNN name pattern does not find them. The NN numbers are not contiguous: 05,
            ' 07, 18, 19, 20 and 23 have no columns here.
            Me.dcG10_VarAumCod01 = New System.Data.DataColumn("G10_VarAumCod01", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A two-character code fits exactly, and a three-character one is refused. A shorter
            ' value is stored as given, with no padding, so "1" and "01" are different strings to
            ' the table and to any comparison made on this column.
            Me.dcG10_VarAumCod01.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod01)
            ' The table does not link this amount to its code. An amount can be stored while
            ' G10_VarAumCod01 is DBNull, and a code can be stored with no amount.
            Me.dcG10_VarAumVal01 = New System.Data.DataColumn("G10_VarAumVal01", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal01)
            ' Code 02 repeats the shape of code 01: a String column limited to two characters,
            ' followed by its Long amount named after the same number.
            Me.dcG10_VarAumCod02 = New System.Data.DataColumn("G10_VarAumCod02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod02.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod02)
            Me.dcG10_VarAumVal02 = New System.Data.DataColumn("G10_VarAumVal02", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal02)
            Me.dcG10_VarAumCod03 = New System.Data.DataColumn("G10_VarAumCod03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod03.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod03)
            ' This is the amount paired with G10_VarAumCod03; no G10_VarAumVal03 exists.
            Me.dcG10_AlloggiSociali = New System.Data.DataColumn("G10_AlloggiSociali", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_AlloggiSociali)
            ' Code 04 is followed directly by code 06 in this block. A routine that steps through
            ' consecutive code numbers must check that a column exists before it reads it.
            Me.dcG10_VarAumCod04 = New System.Data.DataColumn("G10_VarAumCod04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod04.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod04)
            Me.dcG10_VarAumVal04 = New System.Data.DataColumn("G10_VarAumVal04", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal04)
            Me.dcG10_VarAumCod06 = New System.Data.DataColumn("G10_VarAumCod06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod06.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod06)
            Me.dcG10_VarAumVal06 = New System.Data.DataColumn("G10_VarAumVal06", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal06)
            Me.dcG10_VarAumCod08 = New System.Data.DataColumn("G10_VarAumCod08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod08.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod08)
            ' This is the amount paired with G10_VarAumCod08. It carries a descriptive name
            ' instead of G10_VarAumVal08, so only its position after the code links the two.
            Me.dcG10_UtiliSoggEstero = New System.Data.DataColumn("G10_UtiliSoggEstero", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_UtiliSoggEstero)
            Me.dcG10_VarAumCod09 = New System.Data.DataColumn("G10_VarAumCod09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod09.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod09)
            ' This is the amount paired with G10_VarAumCod09. No G10_VarAumVal09 column exists.
            Me.dcG10_RedditoDaTrust = New System.Data.DataColumn("G10_RedditoDaTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_RedditoDaTrust)
            Me.dcG10_VarAumCod10 = New System.Data.DataColumn("G10_VarAumCod10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod10.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod10)
            ' This is the amount paired with G10_VarAumCod10. No G10_VarAumVal10 column exists.
            Me.dcG10_RecRetiImprese = New System.Data.DataColumn("G10_RecRetiImprese", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_RecRetiImprese)
            Me.dcG10_VarAumCod11 = New System.Data.DataColumn("G10_VarAumCod11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod11.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod11)
            ' This is the amount paired with G10_VarAumCod11. It is the last pair of the block
            ' whose amount has a descriptive name, until code 99.
            Me.dcG10_PlusvResidenzaEs = New System.Data.DataColumn("G10_PlusvResidenzaEs", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_PlusvResidenzaEs)
            ' From code 12 through code 17, every amount again follows the G10_VarAumValNN naming,
            ' so a name built from the code number finds it.
            Me.dcG10_VarAumCod12 = New System.Data.DataColumn("G10_VarAumCod12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod12.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod12)
            Me.dcG10_VarAumVal12 = New System.Data.DataColumn("G10_VarAumVal12", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal12)
            Me.dcG10_VarAumCod13 = New System.Data.DataColumn("G10_VarAumCod13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod13.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod13)
            Me.dcG10_VarAumVal13 = New System.Data.DataColumn("G10_VarAumVal13", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal13)
            Me.dcG10_VarAumCod14 = New System.Data.DataColumn("G10_VarAumCod14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod14.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod14)
            Me.dcG10_VarAumVal14 = New System.Data.DataColumn("G10_VarAumVal14", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal14)
            Me.dcG10_VarAumCod15 = New System.Data.DataColumn("G10_VarAumCod15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod15.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod15)
            Me.dcG10_VarAumVal15 = New System.Data.DataColumn("G10_VarAumVal15", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal15)
            Me.dcG10_VarAumCod16 = New System.Data.DataColumn("G10_VarAumCod16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod16.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod16)
            Me.dcG10_VarAumVal16 = New System.Data.DataColumn("G10_VarAumVal16", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal16)
            Me.dcG10_VarAumCod17 = New System.Data.DataColumn("G10_VarAumCod17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod17.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod17)
            Me.dcG10_VarAumVal17 = New System.Data.DataColumn("G10_VarAumVal17", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal17)
            ' Filler01 and Filler02 have the same shape as a code/amount pair: a String of up to 2
            ' characters, then a Long. They sit in the G10 sequence between codes 17 and 21.
            Me.dcFiller01 = New System.Data.DataColumn("Filler01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller01.MaxLength = 2
            MyBase.Columns.Add(Me.dcFiller01)
            Me.dcFiller02 = New System.Data.DataColumn("Filler02", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller02)
            ' After the two Filler columns the numbering resumes at code 21, and the pairs from 21
            ' to 26 again use ValNN names.
            Me.dcG10_VarAumCod21 = New System.Data.DataColumn("G10_VarAumCod21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod21.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod21)
            Me.dcG10_VarAumVal21 = New System.Data.DataColumn("G10_VarAumVal21", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal21)
            Me.dcG10_VarAumCod22 = New System.Data.DataColumn("G10_VarAumCod22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod22.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod22)
            Me.dcG10_VarAumVal22 = New System.Data.DataColumn("G10_VarAumVal22", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal22)
            ' Code 24 follows code 22 with no column for 23. Codes 25 and 26 after it keep the
            ' ValNN naming.
            Me.dcG10_VarAumCod24 = New System.Data.DataColumn("G10_VarAumCod24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod24.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod24)
            Me.dcG10_VarAumVal24 = New System.Data.DataColumn("G10_VarAumVal24", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal24)
            Me.dcG10_VarAumCod25 = New System.Data.DataColumn("G10_VarAumCod25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod25.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod25)
            Me.dcG10_VarAumVal25 = New System.Data.DataColumn("G10_VarAumVal25", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal25)
            Me.dcG10_VarAumCod26 = New System.Data.DataColumn("G10_VarAumCod26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod26.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod26)
            Me.dcG10_VarAumVal26 = New System.Data.DataColumn("G10_VarAumVal26", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_VarAumVal26)
            ' Code 99 is the last code of the G10 block. Its amount is G10_AltriCompPosDivS, added
            ' next, and not a column built from the number 99.
            Me.dcG10_VarAumCod99 = New System.Data.DataColumn("G10_VarAumCod99", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG10_VarAumCod99.MaxLength = 2
            MyBase.Columns.Add(Me.dcG10_VarAumCod99)
            ' This is the amount paired with G10_VarAumCod99; no G10_VarAumVal99 exists.
            Me.dcG10_AltriCompPosDivS = New System.Data.DataColumn("G10_AltriCompPosDivS", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_AltriCompPosDivS)
            ' This total is a plain stored column with no Expression. The same holds for
            ' G12_TotCompPos, G13_TotEsistIniziali, G22_TotAltriCompNeg, G24_TotCompNeg,
            ' G26_ReddPart_TOT and G27_PerdPart_TOT. The table does not keep any of them equal to
            ' the sum of their parts. For example, entering 100 and 250 in two G10 amounts leaves
            ' this column at DBNull, or at its earlier value, until something writes 350 to it.
            Me.dcG10_TotAltriCompPos = New System.Data.DataColumn("G10_TotAltriCompPos", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG10_TotAltriCompPos)
            Me.dcG12_TotCompPos = New System.Data.DataColumn("G12_TotCompPos", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG12_TotCompPos)
            ' The three G13 values and G13_TotEsistIniziali are independent stored cells. Reading
            ' a part that was never set gives DBNull, and converting DBNull to Long raises an
            ' InvalidCastException. Code that adds the parts must therefore test each cell first.
            ' For example, with 1000 and 500 set and the Art94 cell empty, a plain sum of all
            ' three cells fails.
            Me.dcG13_EsistInizArt92 = New System.Data.DataColumn("G13_EsistInizArt92", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG13_EsistInizArt92)
            Me.dcG13_EsistInizArt93 = New System.Data.DataColumn("G13_EsistInizArt93", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG13_EsistInizArt93)
            Me.dcG13_EsistInizArt94 = New System.Data.DataColumn("G13_EsistInizArt94", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG13_EsistInizArt94)
            Me.dcG13_TotEsistIniziali = New System.Data.DataColumn("G13_TotEsistIniziali", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG13_TotEsistIniziali)
            ' G15 through G20 are single amounts with no code columns. The table has no G14 or G21
            ' column, so G20_CanoniLocFinanzi is followed directly by the G22 codes.
            Me.dcG15_CostiMatPrime = New System.Data.DataColumn("G15_CostiMatPrime", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG15_CostiMatPrime)
            Me.dcG16_TotSpeseLavDip = New System.Data.DataColumn("G16_TotSpeseLavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG16_TotSpeseLavDip)
            Me.dcG17_UtiliAssociati = New System.Data.DataColumn("G17_UtiliAssociati", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG17_UtiliAssociati)
            Me.dcG18_QuoteAmmortament = New System.Data.DataColumn("G18_QuoteAmmortament", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG18_QuoteAmmortament)
            Me.dcG19_BeniNoSupEuro516 = New System.Data.DataColumn("G19_BeniNoSupEuro516", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG19_BeniNoSupEuro516)
            Me.dcG20_CanoniLocFinanzi = New System.Data.DataColumn("G20_CanoniLocFinanzi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG20_CanoniLocFinanzi)
            ' This block uses the same code/amount pairing as the G10 block, with numbering
            ' starting at 02. The amounts for codes 08, 14, 15 and 23 are G22_TotSpeRapp,
            ' G22_IrapVirtuale10, G22_IrapDipendente and G22_ImuDed, not G22_VarDimValNN. The
            ' pairs for codes 49 and 50 are added after the G41 columns, so their ordinals are not
            ' next to the rest of G22.
            Me.dcG22_VarDimCod02 = New System.Data.DataColumn("G22_VarDimCod02", GetType(String), Nothing, System.Data.MappingType.Element)
            ' G22 code columns have the same two-character limit as the G10 codes but are separate
            ' columns. A row can hold the same code text in both blocks without any clash, because
            ' neither block is in the unique key.
            Me.dcG22_VarDimCod02.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod02)
            Me.dcG22_VarDimVal02 = New System.Data.DataColumn("G22_VarDimVal02", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal02)
            Me.dcG22_VarDimCod03 = New System.Data.DataColumn("G22_VarDimCod03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod03.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod03)
            Me.dcG22_VarDimVal03 = New System.Data.DataColumn("G22_VarDimVal03", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal03)
            Me.dcG22_VarDimCod04 = New System.Data.DataColumn("G22_VarDimCod04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod04.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod04)
            Me.dcG22_VarDimVal04 = New System.Data.DataColumn("G22_VarDimVal04", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal04)
            Me.dcG22_VarDimCod05 = New System.Data.DataColumn("G22_VarDimCod05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod05.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod05)
            Me.dcG22_VarDimVal05 = New System.Data.DataColumn("G22_VarDimVal05", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal05)
            Me.dcG22_VarDimCod06 = New System.Data.DataColumn("G22_VarDimCod06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod06.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod06)
            Me.dcG22_VarDimVal06 = New System.Data.DataColumn("G22_VarDimVal06", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal06)
            Me.dcG22_VarDimCod07 = New System.Data.DataColumn("G22_VarDimCod07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod07.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod07)
            Me.dcG22_VarDimVal07 = New System.Data.DataColumn("G22_VarDimVal07", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal07)
            Me.dcG22_VarDimCod08 = New System.Data.DataColumn("G22_VarDimCod08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod08.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod08)
            ' This is the amount paired with G22_VarDimCod08; no G22_VarDimVal08 exists.
            Me.dcG22_TotSpeRapp = New System.Data.DataColumn("G22_TotSpeRapp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_TotSpeRapp)
            ' After the named amount for code 08, code 09 returns to the G22_VarDimValNN naming.
            ' It keeps that naming until code 14.
            Me.dcG22_VarDimCod09 = New System.Data.DataColumn("G22_VarDimCod09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod09.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod09)
            Me.dcG22_VarDimVal09 = New System.Data.DataColumn("G22_VarDimVal09", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal09)
            Me.dcG22_VarDimCod10 = New System.Data.DataColumn("G22_VarDimCod10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod10.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod10)
            Me.dcG22_VarDimVal10 = New System.Data.DataColumn("G22_VarDimVal10", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal10)
            Me.dcG22_VarDimCod11 = New System.Data.DataColumn("G22_VarDimCod11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod11.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod11)
            Me.dcG22_VarDimVal11 = New System.Data.DataColumn("G22_VarDimVal11", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal11)
            Me.dcG22_VarDimCod12 = New System.Data.DataColumn("G22_VarDimCod12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod12.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod12)
            Me.dcG22_VarDimVal12 = New System.Data.DataColumn("G22_VarDimVal12", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal12)
            Me.dcG22_VarDimCod13 = New System.Data.DataColumn("G22_VarDimCod13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod13.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod13)
            Me.dcG22_VarDimVal13 = New System.Data.DataColumn("G22_VarDimVal13", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal13)
            ' Codes 14 and 15 come one after the other, and both take named amounts,
            ' G22_IrapVirtuale10 and G22_IrapDipendente. A lookup of G22_VarDimVal14 or
            ' G22_VarDimVal15 finds no column.
            Me.dcG22_VarDimCod14 = New System.Data.DataColumn("G22_VarDimCod14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod14.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod14)
            ' This is the amount paired with G22_VarDimCod14.
            Me.dcG22_IrapVirtuale10 = New System.Data.DataColumn("G22_IrapVirtuale10", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_IrapVirtuale10)
            Me.dcG22_VarDimCod15 = New System.Data.DataColumn("G22_VarDimCod15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod15.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod15)
            ' This is the amount paired with G22_VarDimCod15.
            Me.dcG22_IrapDipendente = New System.Data.DataColumn("G22_IrapDipendente", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_IrapDipendente)
            Me.dcG22_VarDimCod16 = New System.Data.DataColumn("G22_VarDimCod16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod16.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod16)
            ' Code 16 returns to the ValNN naming. Its amount is G22_VarDimVal16, added right
            ' after the code.
            Me.dcG22_VarDimVal16 = New System.Data.DataColumn("G22_VarDimVal16", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal16)
            Me.dcG22_VarDimCod17 = New System.Data.DataColumn("G22_VarDimCod17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod17.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod17)
            Me.dcG22_VarDimVal17 = New System.Data.DataColumn("G22_VarDimVal17", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal17)
            ' No column exists for code 18, so the block skips from 17 to 19. It later skips 24,
            ' 25, 32, 33, 35, 39, 40, 46 and 48 as well. A loop over consecutive code numbers must
            ' check that each column exists before reading it.
            Me.dcG22_VarDimCod19 = New System.Data.DataColumn("G22_VarDimCod19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod19.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod19)
            Me.dcG22_VarDimVal19 = New System.Data.DataColumn("G22_VarDimVal19", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal19)
            Me.dcG22_VarDimCod20 = New System.Data.DataColumn("G22_VarDimCod20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod20.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod20)
            Me.dcG22_VarDimVal20 = New System.Data.DataColumn("G22_VarDimVal20", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal20)
            Me.dcG22_VarDimCod21 = New System.Data.DataColumn("G22_VarDimCod21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod21.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod21)
            Me.dcG22_VarDimVal21 = New System.Data.DataColumn("G22_VarDimVal21", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal21)
            Me.dcG22_VarDimCod22 = New System.Data.DataColumn("G22_VarDimCod22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod22.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod22)
            Me.dcG22_VarDimVal22 = New System.Data.DataColumn("G22_VarDimVal22", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal22)
            Me.dcG22_VarDimCod23 = New System.Data.DataColumn("G22_VarDimCod23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod23.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod23)
            ' This is the amount paired with G22_VarDimCod23.
            Me.dcG22_ImuDed = New System.Data.DataColumn("G22_ImuDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_ImuDed)
            ' After code 23 and its named amount G22_ImuDed, the numbering jumps to 26. The pairs
            ' from 26 to 31 follow one another without gaps.
            Me.dcG22_VarDimCod26 = New System.Data.DataColumn("G22_VarDimCod26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod26.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod26)
            Me.dcG22_VarDimVal26 = New System.Data.DataColumn("G22_VarDimVal26", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal26)
            Me.dcG22_VarDimCod27 = New System.Data.DataColumn("G22_VarDimCod27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod27.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod27)
            Me.dcG22_VarDimVal27 = New System.Data.DataColumn("G22_VarDimVal27", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal27)
            Me.dcG22_VarDimCod28 = New System.Data.DataColumn("G22_VarDimCod28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod28.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod28)
            Me.dcG22_VarDimVal28 = New System.Data.DataColumn("G22_VarDimVal28", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal28)
            Me.dcG22_VarDimCod29 = New System.Data.DataColumn("G22_VarDimCod29", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod29.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod29)
            Me.dcG22_VarDimVal29 = New System.Data.DataColumn("G22_VarDimVal29", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal29)
            Me.dcG22_VarDimCod30 = New System.Data.DataColumn("G22_VarDimCod30", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod30.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod30)
            Me.dcG22_VarDimVal30 = New System.Data.DataColumn("G22_VarDimVal30", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal30)
            Me.dcG22_VarDimCod31 = New System.Data.DataColumn("G22_VarDimCod31", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod31.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod31)
            Me.dcG22_VarDimVal31 = New System.Data.DataColumn("G22_VarDimVal31", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal31)
            ' Code 34 follows code 31 because no columns exist for 32 and 33. Code 36 then follows
            ' it with no 35.
            Me.dcG22_VarDimCod34 = New System.Data.DataColumn("G22_VarDimCod34", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod34.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod34)
            Me.dcG22_VarDimVal34 = New System.Data.DataColumn("G22_VarDimVal34", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal34)
            Me.dcG22_VarDimCod36 = New System.Data.DataColumn("G22_VarDimCod36", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod36.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod36)
            Me.dcG22_VarDimVal36 = New System.Data.DataColumn("G22_VarDimVal36", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal36)
            Me.dcG22_VarDimCod37 = New System.Data.DataColumn("G22_VarDimCod37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod37.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod37)
            Me.dcG22_VarDimVal37 = New System.Data.DataColumn("G22_VarDimVal37", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal37)
            Me.dcG22_VarDimCod38 = New System.Data.DataColumn("G22_VarDimCod38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod38.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod38)
            Me.dcG22_VarDimVal38 = New System.Data.DataColumn("G22_VarDimVal38", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal38)
            ' Code 41 follows code 38, with no columns for 39 and 40. The pairs run on to 45, then
            ' 47.
            Me.dcG22_VarDimCod41 = New System.Data.DataColumn("G22_VarDimCod41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod41.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod41)
            Me.dcG22_VarDimVal41 = New System.Data.DataColumn("G22_VarDimVal41", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal41)
            Me.dcG22_VarDimCod42 = New System.Data.DataColumn("G22_VarDimCod42", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod42.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod42)
            Me.dcG22_VarDimVal42 = New System.Data.DataColumn("G22_VarDimVal42", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal42)
            Me.dcG22_VarDimCod43 = New System.Data.DataColumn("G22_VarDimCod43", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod43.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod43)
            Me.dcG22_VarDimVal43 = New System.Data.DataColumn("G22_VarDimVal43", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal43)
            Me.dcG22_VarDimCod44 = New System.Data.DataColumn("G22_VarDimCod44", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod44.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod44)
            Me.dcG22_VarDimVal44 = New System.Data.DataColumn("G22_VarDimVal44", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal44)
            Me.dcG22_VarDimCod45 = New System.Data.DataColumn("G22_VarDimCod45", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod45.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod45)
            Me.dcG22_VarDimVal45 = New System.Data.DataColumn("G22_VarDimVal45", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal45)
            Me.dcG22_VarDimCod47 = New System.Data.DataColumn("G22_VarDimCod47", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod47.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod47)
            Me.dcG22_VarDimVal47 = New System.Data.DataColumn("G22_VarDimVal47", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal47)
            ' Unlike the G10 block, code 99 here has an amount named after its number,
            ' G22_VarDimVal99. A name pattern that finds no amount for G10 code 99 does find one
            ' for G22 code 99.
            Me.dcG22_VarDimCod99 = New System.Data.DataColumn("G22_VarDimCod99", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod99.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod99)
            Me.dcG22_VarDimVal99 = New System.Data.DataColumn("G22_VarDimVal99", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal99)
            ' This total follows code 99 directly, although codes 49 and 50 are added much later.
            ' Summing the pairs by ordinal from code 02 up to this column therefore leaves out
            ' those two pairs.
            Me.dcG22_TotAltriCompNeg = New System.Data.DataColumn("G22_TotAltriCompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_TotAltriCompNeg)
            ' The G23 columns here run from G23_BonusCap to G23_ReddDetTOT. G23_ReddAttTrasf is
            ' added near the end of the method, so an ordinal range over this group does not
            ' include it.
            Me.dcG23_BonusCap = New System.Data.DataColumn("G23_BonusCap", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG23_BonusCap)
            Me.dcG23_PatentBox_c2 = New System.Data.DataColumn("G23_PatentBox_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG23_PatentBox_c2)
            Me.dcG23_Documentazione = New System.Data.DataColumn("G23_Documentazione", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG23_Documentazione)
            Me.dcG23_EsNaviPescaC3 = New System.Data.DataColumn("G23_EsNaviPescaC3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG23_EsNaviPescaC3)
            Me.dcG23_NaviRegrInt = New System.Data.DataColumn("G23_NaviRegrInt", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG23_NaviRegrInt)
            Me.dcG23_NaviCrociera = New System.Data.DataColumn("G23_NaviCrociera", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG23_NaviCrociera)
            ' G23_ReddDetTOT is stored like the other totals, with no expression. Filling the six
            ' G23 columns before it does not set it, and setting it does not change them.
            Me.dcG23_ReddDetTOT = New System.Data.DataColumn("G23_ReddDetTOT", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG23_ReddDetTOT)
            Me.dcG24_TotCompNeg = New System.Data.DataColumn("G24_TotCompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG24_TotCompNeg)
            ' G25_Differenza has no expression tying it to G12_TotCompPos and G24_TotCompNeg. For
            ' example, with 1000 in the first and 400 in the second, this cell stays as it was
            ' until something writes 600 to it.
            Me.dcG25_Differenza = New System.Data.DataColumn("G25_Differenza", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG25_Differenza)
            ' G26 has c1, c2 and c3 followed by G26_ReddPart_TOT. The c3A to c3D columns are added
            ' after the G41 group, so the total sits before all four of them by ordinal.
            Me.dcG26_ReddPart_c1 = New System.Data.DataColumn("G26_ReddPart_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG26_ReddPart_c1)
            Me.dcG26_ReddPart_c2 = New System.Data.DataColumn("G26_ReddPart_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG26_ReddPart_c2)
            Me.dcG26_ReddPart_c3 = New System.Data.DataColumn("G26_ReddPart_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG26_ReddPart_c3)
            Me.dcG26_ReddPart_TOT = New System.Data.DataColumn("G26_ReddPart_TOT", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG26_ReddPart_TOT)
            ' G27 has c1, c2 and G27_PerdPart_TOT here. G27_PerdPart_c2A is added near the end of
            ' the method, after the G26 c3 columns.
            Me.dcG27_PerdPart_c1 = New System.Data.DataColumn("G27_PerdPart_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG27_PerdPart_c1)
            Me.dcG27_PerdPart_c2 = New System.Data.DataColumn("G27_PerdPart_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG27_PerdPart_c2)
            Me.dcG27_PerdPart_TOT = New System.Data.DataColumn("G27_PerdPart_TOT", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG27_PerdPart_TOT)
            ' G28 has two columns, with no total. G28_PerditeNoComp and G28_ReddLordo_c2 are
            ' stored independently.
            Me.dcG28_PerditeNoComp = New System.Data.DataColumn("G28_PerditeNoComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG28_PerditeNoComp)
            Me.dcG28_ReddLordo_c2 = New System.Data.DataColumn("G28_ReddLordo_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG28_ReddLordo_c2)
            ' G29, G30 and G31 each have a single column. No G32 column exists, so G33_ConiugalePF
            ' follows G31 directly.
            Me.dcG29_ErogLib_c2 = New System.Data.DataColumn("G29_ErogLib_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG29_ErogLib_c2)
            Me.dcG30_ProvEse_c2 = New System.Data.DataColumn("G30_ProvEse_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG30_ProvEse_c2)
            Me.dcG31_ReddPerd_EncSpPf = New System.Data.DataColumn("G31_ReddPerd_EncSpPf", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG31_ReddPerd_EncSpPf)
            ' G33_ConiugalePF is the only G33 column in this part of the method. The three
            ' G33_ConiugaleCPB columns are the last data columns added before the Sys columns.
            Me.dcG33_ConiugalePF = New System.Data.DataColumn("G33_ConiugalePF", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG33_ConiugalePF)
            ' G34 has G34_ReddEstero and G34_ReddImprPF here. G34_ReddEsodati comes later, after
            ' the G22 code 50 pair.
            Me.dcG34_ReddEstero = New System.Data.DataColumn("G34_ReddEstero", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG34_ReddEstero)
            Me.dcG34_ReddImprPF = New System.Data.DataColumn("G34_ReddImprPF", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG34_ReddImprPF)
            ' The G35 columns are c2, c3 and c4, and no c1 exists. No G35 column ends in c5
            ' either. The value named G37_G35c5 is a separate G37 column with no link to these
            ' three.
            Me.dcG35_PerditeComp_c2 = New System.Data.DataColumn("G35_PerditeComp_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG35_PerditeComp_c2)
            Me.dcG35_PerditeComp_c3 = New System.Data.DataColumn("G35_PerditeComp_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG35_PerditeComp_c3)
            Me.dcG35_PerditeComp_c4 = New System.Data.DataColumn("G35_PerditeComp_c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG35_PerditeComp_c4)
            Me.dcG36_Reddito_ENC_PF = New System.Data.DataColumn("G36_Reddito_ENC_PF", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG36_Reddito_ENC_PF)
            Me.dcG37_Situazione = New System.Data.DataColumn("G37_Situazione", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG37_Situazione)
            ' All seven G37_AV columns end in C2, and the table holds no C1 counterparts for them.
            ' Each is an independent Long, with G37_Situazione, a Short, before them.
            Me.dcG37_AV_CreFondC2 = New System.Data.DataColumn("G37_AV_CreFondC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG37_AV_CreFondC2)
            Me.dcG37_AV_CreEsteroC2 = New System.Data.DataColumn("G37_AV_CreEsteroC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG37_AV_CreEsteroC2)
            Me.dcG37_AV_CreAltriC2 = New System.Data.DataColumn("G37_AV_CreAltriC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG37_AV_CreAltriC2)
            ' G37_G35c5 is a stored Long like its neighbours. The table does not read or copy any
            ' G35 value into it.
            Me.dcG37_G35c5 = New System.Data.DataColumn("G37_G35c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG37_G35c5)
            Me.dcG37_AV_RitC2 = New System.Data.DataColumn("G37_AV_RitC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG37_AV_RitC2)
            Me.dcG37_AV_EccTrasC2 = New System.Data.DataColumn("G37_AV_EccTrasC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG37_AV_EccTrasC2)
            Me.dcG37_AV_AccTrasC2 = New System.Data.DataColumn("G37_AV_AccTrasC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG37_AV_AccTrasC2)
            Me.dcG37_AV_ImpEstereC2 = New System.Data.DataColumn("G37_AV_ImpEstereC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG37_AV_ImpEstereC2)
            ' G38_InsusRimanenze holds one character at most. The three G38 amounts after it use
            ' the suffixes Art92, Art93 and Art94, like the G13 columns, but nothing links the two
            ' groups.
            Me.dcG38_InsusRimanenze = New System.Data.DataColumn("G38_InsusRimanenze", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG38_InsusRimanenze.MaxLength = 1
            MyBase.Columns.Add(Me.dcG38_InsusRimanenze)
            Me.dcG38_RimFinaliArt92 = New System.Data.DataColumn("G38_RimFinaliArt92", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG38_RimFinaliArt92)
            Me.dcG38_RimFinaliArt93 = New System.Data.DataColumn("G38_RimFinaliArt93", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG38_RimFinaliArt93)
            Me.dcG38_RimFinaliArt94 = New System.Data.DataColumn("G38_RimFinaliArt94", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG38_RimFinaliArt94)
            Me.dcG41_Art167 = New System.Data.DataColumn("G41_Art167", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG41_Art167)
            ' Up to 20 characters, the longest string limit in the table; G41_CodEst next to it
            ' allows 3.
            Me.dcG41_CodIdEst = New System.Data.DataColumn("G41_CodIdEst", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG41_CodIdEst.MaxLength = 20
            MyBase.Columns.Add(Me.dcG41_CodIdEst)
            ' G41_CodEst allows at most three characters. A four-character value is refused on
            ' assignment, while G41_CodIdEst before it accepts up to twenty.
            Me.dcG41_CodEst = New System.Data.DataColumn("G41_CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG41_CodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcG41_CodEst)
            ' The G41_Periodo columns are added from 5 down to 1, so G41_Periodo5 has the lowest
            ' ordinal of the five and G41_Periodo1 the highest.
            Me.dcG41_Periodo5 = New System.Data.DataColumn("G41_Periodo5", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG41_Periodo5)
            Me.dcG41_Periodo4 = New System.Data.DataColumn("G41_Periodo4", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG41_Periodo4)
            Me.dcG41_Periodo3 = New System.Data.DataColumn("G41_Periodo3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG41_Periodo3)
            Me.dcG41_Periodo2 = New System.Data.DataColumn("G41_Periodo2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG41_Periodo2)
            Me.dcG41_Periodo1 = New System.Data.DataColumn("G41_Periodo1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG41_Periodo1)
            ' G41_PerdNetta, G41_ReddImp and G41_PerdNettaRes are stored independently of the five
            ' period columns. For example, 100 in each period leaves these three cells unchanged.
            Me.dcG41_PerdNetta = New System.Data.DataColumn("G41_PerdNetta", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG41_PerdNetta)
            Me.dcG41_ReddImp = New System.Data.DataColumn("G41_ReddImp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG41_ReddImp)
            Me.dcG41_PerdNettaRes = New System.Data.DataColumn("G41_PerdNettaRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG41_PerdNettaRes)
            ' This pair is part of the G22 sequence, but it is added after the G41 columns, so by
            ' ordinal it and code 50 follow G41_PerdNettaRes. Other columns are also out of line
            ' with their prefixes and come after this point: G34_ReddEsodati, G23_ReddAttTrasf,
            ' the G26 c3A to c3D columns, G27_PerdPart_c2A and the G33 CPB columns.
            Me.dcG22_VarDimCod49 = New System.Data.DataColumn("G22_VarDimCod49", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod49.MaxLength = 2
            ' The code 49 pair keeps the G22 shape: a two-character String code, then
            ' G22_VarDimVal49 as a Long.
            MyBase.Columns.Add(Me.dcG22_VarDimCod49)
            Me.dcG22_VarDimVal49 = New System.Data.DataColumn("G22_VarDimVal49", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal49)
            ' The code 50 pair is the last of the G22 codes by ordinal. Code 99 and
            ' G22_TotAltriCompNeg come before it.
            Me.dcG22_VarDimCod50 = New System.Data.DataColumn("G22_VarDimCod50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG22_VarDimCod50.MaxLength = 2
            MyBase.Columns.Add(Me.dcG22_VarDimCod50)
            Me.dcG22_VarDimVal50 = New System.Data.DataColumn("G22_VarDimVal50", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG22_VarDimVal50)
            ' G34_ReddEsodati is a single Long. By ordinal it sits after the G22 code 50 amount,
            ' far from the other G34 columns.
            Me.dcG34_ReddEsodati = New System.Data.DataColumn("G34_ReddEsodati", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG34_ReddEsodati)
            ' G23_ReddAttTrasf comes after G23_ReddDetTOT by ordinal. A sum over the G23 group by
            ' position up to the total does not include it.
            Me.dcG23_ReddAttTrasf = New System.Data.DataColumn("G23_ReddAttTrasf", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG23_ReddAttTrasf)
            ' G26_ReddPart_c3A to c3C are Long columns added after G26_ReddPart_TOT. The table
            ' keeps no sum of them in that total.
            Me.dcG26_ReddPart_c3A = New System.Data.DataColumn("G26_ReddPart_c3A", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG26_ReddPart_c3A)
            Me.dcG26_ReddPart_c3B = New System.Data.DataColumn("G26_ReddPart_c3B", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG26_ReddPart_c3B)
            Me.dcG26_ReddPart_c3C = New System.Data.DataColumn("G26_ReddPart_c3C", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG26_ReddPart_c3C)
            ' This column is Short, while c3A to c3C beside it are Long, so it holds only -32768
            ' to 32767.
            Me.dcG26_ReddPart_c3D = New System.Data.DataColumn("G26_ReddPart_c3D", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG26_ReddPart_c3D)
            ' G27_PerdPart_c2A comes after G27_PerdPart_TOT by ordinal, and the table keeps no
            ' link between the two.
            Me.dcG27_PerdPart_c2A = New System.Data.DataColumn("G27_PerdPart_c2A", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG27_PerdPart_c2A)
            ' The three G33 CPB columns are the last data columns added. Only the three Sys
            ' columns come after them.
            Me.dcG33_ConiugaleCPBc1 = New System.Data.DataColumn("G33_ConiugaleCPBc1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG33_ConiugaleCPBc1)
            Me.dcG33_ConiugaleCPBc2 = New System.Data.DataColumn("G33_ConiugaleCPBc2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG33_ConiugaleCPBc2)
            Me.dcG33_ConiugaleCPBc3 = New System.Data.DataColumn("G33_ConiugaleCPBc3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcG33_ConiugaleCPBc3)
            ' With AutoIncrement, the row receives its value when it is created, not from the
            ' caller, and AllowDBNull False forbids clearing it. With seed 1 and step 1, the first
            ' row created in a fresh table gets 1, the next gets 2, and so on. The column is
            ' Integer, so the sequence cannot pass 2,147,483,647. It is not in the unique key, so
            ' two rows with different identities can still clash on the five key columns.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            ' The counter belongs to this column in this table instance. A second table built by
            ' InitClass starts again at 1, so Sys_Identity values repeat across separate tables.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' The three Sys columns are the last ones added by this method, so they hold the
            ' highest ordinals of the columns it creates.
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Neither Sys_ProcessId nor Sys_UserNumber is filled automatically. Both are in the
            ' unique key, so rows with the same record keys are kept apart only by these two
            ' values. A row with DBNull here is compared on that DBNull, not on any default
            ' number.
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' As an Integer column, Sys_ProcessId holds values from -2,147,483,648 to
            ' 2,147,483,647. A larger number is refused on assignment.
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_UserNumber is the last column added and the fifth value of the unique key. A
            ' lookup through the primary key must supply it last, after Sys_ProcessId.
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' The five columns must already be in Columns when this constraint is added, which is
            ' why it comes last. A constraint over columns that belong to no table, or to another
            ' table, is refused. Passing True makes it the table's primary key, so a second
            ' primary-key constraint cannot be added. Rows.Find then expects the values in this
            ' order: ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber. While
            ' EnforceConstraints is on, adding or editing a row so that all five values equal
            ' those of another row raises a ConstraintException. Rows that share the three record
            ' keys can still coexist if their process or user differs. For example, keys "A1",
            ' "B", "C1" under process 7 can appear once for user 1 and once for user 2. The name
            ' Uqc740_358 must stay unique within Constraints, or adding the constraint fails with
            ' a duplicate-name error.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_358", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub

    End Class

#End Region

End Class

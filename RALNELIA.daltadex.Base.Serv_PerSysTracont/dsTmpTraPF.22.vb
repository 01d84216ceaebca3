Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraPF
    Inherits DataSetBase

    Partial Public Class X810ECDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the table's full column set. Each Columns.Add appends, so a column's ordinal
        ''' is its position in this method. Anything that reads fields by index, or copies them
        ''' positionally, depends on this exact order. Run it only once per table instance: a
        ''' second call adds a column with a name already present, which throws
        ''' DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()
            ' A Nothing expression makes this a stored column rather than a computed one.
            ' MappingType.Element makes it a child element, not an attribute, when the data
            ' set is written as XML.
            dcX810_DB7402023TCO = New DataColumn("X810_DB7402023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ExtendedProperties is a plain property bag. The DataTable stores these five
            ' entries but enforces none of them, so a length or type recorded here limits
            ' nothing by itself. Adding the same key twice to one column throws, because the
            ' collection is a Hashtable.
            dcX810_DB7402023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            ' The ExtTipoCampoOrg value 0 added just above appears on this column alone; every
            ' other column in the table carries 1, 2 or 4. Code that groups columns by that key
            ' therefore finds this column in a group of its own, and a Select Case over the value
            ' needs a branch or a Case Else that covers 0.
            dcX810_DB7402023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' ExtLenDec is 2 on every column of this table, including the text, date and flag
            ' columns. Its value alone does not tell an amount column from any other.
            dcX810_DB7402023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            ' ExtTipoValidita is 0 on every column this method builds, so within this table the
            ' key never tells one column from another. A reader that branches on it takes the same
            ' path for all 84 columns, and a column given any other value would be the first to
            ' leave that path.
            dcX810_DB7402023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Descriptions are free text and can hold punctuation such as the apostrophe in this
            ' one. Code that places them inside a single-quoted SQL literal or a similar quoted
            ' string has to escape that character, or the text ends early at the apostrophe.
            dcX810_DB7402023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "EX QUADRO EC (Contabilita')")
            ' This first column is the only string column with no MaxLength, so it accepts
            ' text of any length. Its ExtLenCampoOrg of 0 matches that. In every other string
            ' column the MaxLength and the ExtLenCampoOrg value are the same number.
            MyBase.Columns.Add(dcX810_DB7402023TCO)

            'dcX810_FLAG
            dcX810_FLAG = New DataColumn("X810_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Unlike the ExtendedProperties, MaxLength is enforced: assigning a longer string
            ' throws. If either this value or ExtLenCampoOrg below changes, change the other
            ' to match so the two limits stay the same.
            dcX810_FLAG.MaxLength = 1
            ' The ExtTipoCampoOrg value 1 is used only here, on the record identifier. With
            ' MaxLength 1 a value such as "A" is stored and "AB" throws ArgumentException, while
            ' "" is stored as an empty string, which is a different value from DBNull when rows
            ' are filtered or compared.
            dcX810_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            ' ExtendedProperties looks keys up with the Hashtable's default comparer, which is
            ' case-sensitive for strings. Reading "extlencampoorg" returns Nothing rather than the
            ' 1 stored under "ExtLenCampoOrg", so every reader must spell each key exactly as it
            ' is added in this method.
            dcX810_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Each column built here receives all five keys, in the same order, so a reader can
            ' index ExtendedProperties by any of these names on any column of this table and get a
            ' value rather than Nothing.
            dcX810_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            ' Columns.Add gives the column to this table. A DataColumn can belong to only one
            ' table, so these instances cannot be added to a second table; a copy needs a new
            ' DataColumn.
            MyBase.Columns.Add(dcX810_FLAG)

            'dcX810_Chiave
            dcX810_Chiave = New DataColumn("X810_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Several descriptions mark their column as (CHIAVE), but this method sets no
            ' PrimaryKey and no UniqueConstraint. The table therefore accepts two rows with
            ' identical key values. Rows.Find cannot be used on it, because Find needs a
            ' primary key.
            dcX810_Chiave.MaxLength = 2
            ' Chiave gets ExtTipoCampoOrg 4, the same value as CodFis, SubIns, Simulazione and
            ' every _Bar flag. That group mixes String and Boolean columns, so the value does not
            ' reveal the .NET type; code that needs the type has to read DataColumn.DataType
            ' instead.
            dcX810_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX810_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Unlike CodFis, SubIns, ImpDal, ImpAl, Simulazione and TipoDich, this column's
            ' description carries no "(CHIAVE)" marker, only the word "KEY". A search of the
            ' descriptions for that marker returns those six columns and misses this one.
            dcX810_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            ' Chiave takes ordinal 2, after DB7402023TCO at 0 and FLAG at 1. With MaxLength 2,
            ' "01" is accepted and "001" throws. Each dc field is assigned here as its column is
            ' created, and InitVars later looks the same column up by this exact name string, so
            ' renaming a column here without changing the matching string there leaves that field
            ' Nothing after InitVars runs.
            MyBase.Columns.Add(dcX810_Chiave)

            'dcX810_CodFis
            dcX810_CodFis = New DataColumn("X810_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Worked example: with MaxLength 16, a 16-character value is accepted and a
            ' 17-character one throws ArgumentException on assignment. Values are stored as
            ' given, neither padded to 16 nor trimmed.
            dcX810_CodFis.MaxLength = 16
            ' CodFis takes ordinal 3. Apart from the length, nothing here checks its content:
            ' letters, digits and case are stored exactly as given, so a lowercase value stays
            ' lowercase and a value with spaces keeps them.
            dcX810_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX810_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            MyBase.Columns.Add(dcX810_CodFis)

            'dcX810_SubIns
            dcX810_SubIns = New DataColumn("X810_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SubIns takes ordinal 4. Its single character is not limited to digits: "7" and "A"
            ' are both stored, "10" throws because it has two characters, and a new row holds
            ' DBNull here until a value is set.
            dcX810_SubIns.MaxLength = 1
            ' SubIns and TipoDich are both one-character text columns marked as keys, yet SubIns
            ' carries ExtTipoCampoOrg 4 and TipoDich carries 2. Code that treats columns alike by
            ' that value puts these two in different groups even though their .NET type and length
            ' are the same.
            dcX810_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            ' AllowDBNull is left True on every column built here, so Rows.Add accepts a row
            ' before any key field is set. Such a row holds DBNull in every text, date and amount
            ' column, and only Simulazione and the _Bar flags hold a value, False.
            MyBase.Columns.Add(dcX810_SubIns)

            'dcX810_ImpDal
            dcX810_ImpDal = New DataColumn("X810_ImpDal", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' There is no DefaultValue, so a new row holds DBNull here until a date is
            ' assigned.
            dcX810_ImpDal.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            ' ExtLenCampoOrg 8 on a DateTime column limits nothing, since MaxLength is not set and
            ' a DateTime value has no length. The full value, time of day included, is kept
            ' whatever this number says.
            dcX810_ImpDal.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX810_ImpDal.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_ImpDal.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_ImpDal.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            ' ImpDal takes ordinal 5 and ImpAl, added next, takes ordinal 6. Code that reads the
            ' period by position uses those two indexes and would read the wrong columns if any
            ' column were ever inserted before them in this method.
            MyBase.Columns.Add(dcX810_ImpDal)

            'dcX810_ImpAl
            dcX810_ImpAl = New DataColumn("X810_ImpAl", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' Nothing ties this column to ImpDal, so a period that ends before it starts is
            ' accepted. DateTime keeps a time of day: two values on the same day but with
            ' different times compare as unequal.
            dcX810_ImpAl.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            ' ImpAl carries the same five values as ImpDal except for its description, so only the
            ' column name or the description tells the start date from the end date.
            dcX810_ImpAl.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX810_ImpAl.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_ImpAl.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_ImpAl.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(dcX810_ImpAl)

            'dcX810_Simulazione
            dcX810_Simulazione = New DataColumn("X810_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' With DefaultValue False, a newly created row reads False here instead of DBNull,
            ' so readers can convert the field straight to Boolean. AllowDBNull is left at its
            ' default of True, so DBNull can still be stored explicitly and then has to be
            ' handled on read. The column holds True or False, not the mark the description
            ' mentions.
            dcX810_Simulazione.DefaultValue = False
            ' Simulazione is a Boolean column, yet it carries ExtLenCampoOrg 1 and no MaxLength is
            ' set on it. The 1 is metadata only; the column holds a Boolean whatever the number
            ' says, and the same holds for each _Bar flag below.
            dcX810_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            ' Simulazione takes ordinal 7. Of the columns whose descriptions are marked
            ' "(CHIAVE)", it is the only one with a DefaultValue, so on a fresh row it is the only
            ' key-marked field that is not DBNull.
            MyBase.Columns.Add(dcX810_Simulazione)

            'dcX810_TipoDich
            dcX810_TipoDich = New DataColumn("X810_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A one-character string key. Any code longer than one character throws on
            ' assignment, for the reason given at the MaxLength lines above.
            dcX810_TipoDich.MaxLength = 1
            ' TipoDich carries ExtTipoCampoOrg 2, the value also used on both date columns and on
            ' every amount, while the other short text columns carry 1 or 4. That value alone
            ' therefore does not separate this text column from the date and Decimal columns.
            dcX810_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            ' TipoDich takes ordinal 8 and closes the nine header columns at ordinals 0 to 8. The
            ' first flag, EC1_Bar, takes ordinal 9.
            MyBase.Columns.Add(dcX810_TipoDich)

            'dcX810_EC1_Bar
            dcX810_EC1_Bar = New DataColumn("X810_EC1_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' The flags for rows 1 to 6 are added as one block, before any of their amounts.
            ' Each flag therefore does not sit next to the four amounts of its own row. Like
            ' Simulazione, each flag starts as False on a new row.
            dcX810_EC1_Bar.DefaultValue = False
            ' Flag ordinals in this first group follow 9 + (n - 1) for row n, so EC1_Bar is 9,
            ' EC4_Bar is 12 and EC6_Bar is 14.
            dcX810_EC1_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC1_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC1_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC1_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Flag descriptions carry no RIGO number and name the item in full, where the amount
            ' descriptions use an abbreviation after the number, such as "Beni Mat." for this row.
            ' Matching a flag to its amounts by description text therefore fails; the EC number
            ' inside the column name is what the flag and its four amounts share.
            dcX810_EC1_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Beni materiali")
            MyBase.Columns.Add(dcX810_EC1_Bar)

            'dcX810_EC2_Bar
            dcX810_EC2_Bar = New DataColumn("X810_EC2_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC2_Bar.DefaultValue = False
            dcX810_EC2_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC2_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC2_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC2_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC2_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Impianti e macchinari")
            ' EC2_Bar, ordinal 10, and the flags for rows 3 to 6 that follow repeat EC1_Bar's
            ' settings exactly: Boolean, DefaultValue False, ExtTipoCampoOrg 4 and ExtLenCampoOrg
            ' 1. Only the name and the description change from one flag to the next.
            MyBase.Columns.Add(dcX810_EC2_Bar)

            'dcX810_EC3_Bar
            dcX810_EC3_Bar = New DataColumn("X810_EC3_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC3_Bar.DefaultValue = False
            dcX810_EC3_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC3_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC3_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC3_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC3_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Fabbricati strumentali")
            ' EC3_Bar takes ordinal 11; reading index 11 of a row gives this flag, not any amount
            ' of row 3.
            MyBase.Columns.Add(dcX810_EC3_Bar)

            'dcX810_EC4_Bar
            dcX810_EC4_Bar = New DataColumn("X810_EC4_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC4_Bar.DefaultValue = False
            dcX810_EC4_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC4_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC4_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC4_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC4_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Beni immateriali")
            MyBase.Columns.Add(dcX810_EC4_Bar)

            'dcX810_EC5_Bar
            dcX810_EC5_Bar = New DataColumn("X810_EC5_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC5_Bar.DefaultValue = False
            dcX810_EC5_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC5_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC5_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC5_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC5_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Spese ric. sviluppo")
            MyBase.Columns.Add(dcX810_EC5_Bar)

            'dcX810_EC6_Bar
            dcX810_EC6_Bar = New DataColumn("X810_EC6_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC6_Bar.DefaultValue = False
            dcX810_EC6_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC6_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC6_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC6_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC6_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Avviamento")
            ' EC6_Bar takes ordinal 14 and ends the first flag block. The next column,
            ' EC1_EccPreg, takes 15, so the first amount of row 1 sits six places after its own
            ' flag rather than next to it.
            MyBase.Columns.Add(dcX810_EC6_Bar)

            'dcX810_EC1_EccPreg
            dcX810_EC1_EccPreg = New DataColumn("X810_EC1_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Amount columns have no DefaultValue, so every amount on a new row is DBNull
            ' until set. Totals over these columns must skip or replace DBNull before adding.
            ' Decimal keeps two-place values such as 1234.56 exactly, with no binary rounding.
            dcX810_EC1_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            ' ExtLenCampoOrg 12 is not checked by the Decimal column. A value with more digits
            ' than that is stored without error.
            dcX810_EC1_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            ' ExtLenDec 2 is not applied either: the Decimal column keeps the scale it is given,
            ' so 10.005 is stored as 10.005 and 10.5 as 10.5, with neither rounding nor padding to
            ' two places. Any rounding has to happen before the value is assigned.
            dcX810_EC1_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC1_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Each row's amounts are added in the same order: EccPreg, Dec, the civil value,
            ' then ValFis. The number in the column name matches the RIGO number in the
            ' description, which is the only link from a column back to its row.
            dcX810_EC1_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1 Beni Mat.     -Ecc. pregressa")
            ' EC1_EccPreg takes ordinal 15. For rows 1 to 6 the amounts of row n start at 15 + 4 *
            ' (n - 1) and run EccPreg, Dec, ValCiv, ValFis at offsets 0 to 3; for row 3 that gives
            ' EccPreg at 23 and ValCiv at 25.
            MyBase.Columns.Add(dcX810_EC1_EccPreg)

            'dcX810_EC1_Dec
            dcX810_EC1_Dec = New DataColumn("X810_EC1_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC1_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            ' An unset amount reads back as DBNull.Value, and converting that to Decimal with
            ' CType or CDec throws InvalidCastException. A reader must either test IsNull first or
            ' catch that exception, as the typed properties of X808AC2Row do, returning a fallback
            ' such as zero.
            dcX810_EC1_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC1_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC1_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' No constraint limits the sign or size of any amount here, so a negative decrement
            ' such as -250.00 is stored as given; the table keeps whatever sign the caller
            ' supplies.
            dcX810_EC1_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1 Beni Mat.     -Decrementi")
            MyBase.Columns.Add(dcX810_EC1_Dec)

            'dcX810_EC1_ValCiv
            dcX810_EC1_ValCiv = New DataColumn("X810_EC1_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC1_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC1_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC1_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC1_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' None of the four amounts of a row is derived from another. Changing EC1_ValCiv,
            ' ordinal 17, leaves EC1_ValFis at ordinal 18 and every other amount as it was until
            ' code sets it.
            dcX810_EC1_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1 Beni Mat.     -Valore civile")
            MyBase.Columns.Add(dcX810_EC1_ValCiv)

            'dcX810_EC1_ValFis
            dcX810_EC1_ValFis = New DataColumn("X810_EC1_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC1_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC1_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC1_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC1_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC1_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1 Beni Mat.     -Valore fiscale")
            MyBase.Columns.Add(dcX810_EC1_ValFis)

            'dcX810_EC2_EccPreg
            dcX810_EC2_EccPreg = New DataColumn("X810_EC2_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC2_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC2_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC2_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC2_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC2_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2 Imp. e macch. -Ecc. pregressa")
            ' Row 2's amounts take ordinals 19 to 22, four places past row 1's block of 15 to 18,
            ' as the 15 + 4 * (n - 1) pattern gives for n = 2.
            MyBase.Columns.Add(dcX810_EC2_EccPreg)

            'dcX810_EC2_Dec
            dcX810_EC2_Dec = New DataColumn("X810_EC2_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC2_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC2_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC2_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC2_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC2_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2 Imp. e macch. -Decrementi")
            MyBase.Columns.Add(dcX810_EC2_Dec)

            'dcX810_EC2_ValCiv
            dcX810_EC2_ValCiv = New DataColumn("X810_EC2_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC2_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC2_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC2_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC2_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC2_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2 Imp. e macch. -Valore civile")
            MyBase.Columns.Add(dcX810_EC2_ValCiv)

            'dcX810_EC2_ValFis
            dcX810_EC2_ValFis = New DataColumn("X810_EC2_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC2_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC2_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC2_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC2_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC2_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2 Imp. e macch. -Valore fiscale")
            MyBase.Columns.Add(dcX810_EC2_ValFis)

            'dcX810_EC3_EccPreg
            dcX810_EC3_EccPreg = New DataColumn("X810_EC3_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC3_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC3_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC3_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC3_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC3_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3 Fabb. strum.  -Ecc. pregressa")
            ' Row 3's amounts take ordinals 23 to 26, so EC3_Dec sits at 24.
            MyBase.Columns.Add(dcX810_EC3_EccPreg)

            'dcX810_EC3_Dec
            dcX810_EC3_Dec = New DataColumn("X810_EC3_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC3_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC3_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC3_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC3_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC3_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3 Fabb. strum.  -Decrementi")
            MyBase.Columns.Add(dcX810_EC3_Dec)

            'dcX810_EC3_ValCiv
            dcX810_EC3_ValCiv = New DataColumn("X810_EC3_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC3_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC3_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC3_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC3_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC3_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3 Fabb. strum.  -Valore civile")
            MyBase.Columns.Add(dcX810_EC3_ValCiv)

            'dcX810_EC3_ValFis
            dcX810_EC3_ValFis = New DataColumn("X810_EC3_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC3_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC3_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC3_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC3_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC3_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3 Fabb. strum.  -Valore fiscale")
            MyBase.Columns.Add(dcX810_EC3_ValFis)

            'dcX810_EC4_EccPreg
            dcX810_EC4_EccPreg = New DataColumn("X810_EC4_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC4_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC4_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC4_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC4_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC4_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4 Beni immat.   -Ecc. pregressa")
            ' Row 4's amounts take ordinals 27 to 30, EccPreg first and ValFis last.
            MyBase.Columns.Add(dcX810_EC4_EccPreg)

            'dcX810_EC4_Dec
            dcX810_EC4_Dec = New DataColumn("X810_EC4_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC4_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC4_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC4_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC4_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC4_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4 Beni immat.   -Decrementi")
            MyBase.Columns.Add(dcX810_EC4_Dec)

            'dcX810_EC4_ValCiv
            dcX810_EC4_ValCiv = New DataColumn("X810_EC4_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC4_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC4_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC4_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC4_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC4_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4 Beni immat.   -Valore civile")
            MyBase.Columns.Add(dcX810_EC4_ValCiv)

            'dcX810_EC4_ValFis
            dcX810_EC4_ValFis = New DataColumn("X810_EC4_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC4_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC4_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC4_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC4_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC4_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4 Beni immat.   -Valore fiscale")
            MyBase.Columns.Add(dcX810_EC4_ValFis)

            'dcX810_EC5_EccPreg
            dcX810_EC5_EccPreg = New DataColumn("X810_EC5_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC5_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC5_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC5_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC5_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC5_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5 Sp. ric.e svil-Ecc. pregressa")
            ' Row 5's amounts take ordinals 31 to 34.
            MyBase.Columns.Add(dcX810_EC5_EccPreg)

            'dcX810_EC5_Dec
            dcX810_EC5_Dec = New DataColumn("X810_EC5_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC5_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC5_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC5_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC5_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC5_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5 Sp. ric.e svil-Decrementi")
            MyBase.Columns.Add(dcX810_EC5_Dec)

            'dcX810_EC5_ValCiv
            dcX810_EC5_ValCiv = New DataColumn("X810_EC5_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC5_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC5_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC5_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC5_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC5_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5 Sp. ric.e svil-Valore civile")
            MyBase.Columns.Add(dcX810_EC5_ValCiv)

            'dcX810_EC5_ValFis
            dcX810_EC5_ValFis = New DataColumn("X810_EC5_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC5_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC5_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC5_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC5_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC5_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5 Sp. ric.e svil-Valore fiscale")
            MyBase.Columns.Add(dcX810_EC5_ValFis)

            'dcX810_EC6_EccPreg
            dcX810_EC6_EccPreg = New DataColumn("X810_EC6_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC6_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC6_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC6_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC6_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC6_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6 Avviamento    -Ecc. pregressa")
            ' Row 6's amounts take ordinals 35 to 38, the last amounts of the first group.
            MyBase.Columns.Add(dcX810_EC6_EccPreg)

            'dcX810_EC6_Dec
            dcX810_EC6_Dec = New DataColumn("X810_EC6_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC6_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC6_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC6_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC6_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC6_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6 Avviamento    -Decrementi")
            MyBase.Columns.Add(dcX810_EC6_Dec)

            'dcX810_EC6_ValCiv
            dcX810_EC6_ValCiv = New DataColumn("X810_EC6_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC6_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC6_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC6_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC6_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC6_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6 Avviamento    -Valore civile")
            MyBase.Columns.Add(dcX810_EC6_ValCiv)

            'dcX810_EC6_ValFis
            dcX810_EC6_ValFis = New DataColumn("X810_EC6_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC6_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC6_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC6_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC6_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC6_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6 Avviamento    -Valore fiscale")
            ' EC6_ValFis takes ordinal 38. The next column built is EC8_Bar at ordinal 39, so the
            ' ordinals run on without a gap even though the row numbers in the names jump from 6
            ' to 8.
            MyBase.Columns.Add(dcX810_EC6_ValFis)

            'dcX810_EC8_Bar
            dcX810_EC8_Bar = New DataColumn("X810_EC8_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' Second-group flags follow 39 + (n - 8) for row n, so EC8_Bar is 39 and EC11_Bar is
            ' 42. This group has four rows where the first had six.
            dcX810_EC8_Bar.DefaultValue = False
            dcX810_EC8_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC8_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC8_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC8_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC8_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Opere e servizi ultrannuali")
            MyBase.Columns.Add(dcX810_EC8_Bar)

            'dcX810_EC9_Bar
            dcX810_EC9_Bar = New DataColumn("X810_EC9_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC9_Bar.DefaultValue = False
            dcX810_EC9_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC9_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC9_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC9_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC9_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Titoli obbligaz. e similari")
            MyBase.Columns.Add(dcX810_EC9_Bar)

            'dcX810_EC10_Bar
            dcX810_EC10_Bar = New DataColumn("X810_EC10_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC10_Bar.DefaultValue = False
            dcX810_EC10_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC10_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC10_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC10_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC10_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Partecipazioni immobilizzate")
            MyBase.Columns.Add(dcX810_EC10_Bar)

            'dcX810_EC11_Bar
            dcX810_EC11_Bar = New DataColumn("X810_EC11_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC11_Bar.DefaultValue = False
            dcX810_EC11_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC11_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC11_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC11_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC11_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Partecipazioni del circolante")
            ' EC11_Bar takes ordinal 42 and ends the second flag block; the amounts for row 8
            ' begin at 43.
            MyBase.Columns.Add(dcX810_EC11_Bar)

            'dcX810_EC8_EccPreg
            dcX810_EC8_EccPreg = New DataColumn("X810_EC8_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC8_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC8_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC8_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC8_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Descriptions are padded with spaces so the dash before the value label lines up
            ' across rows; row 8 and later have two spaces after the number. Code that matches
            ' a column by its description must keep this spacing exactly.
            dcX810_EC8_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Op./serv. ul. -Ecc. pregressa")
            ' EC8_EccPreg takes ordinal 43. For rows 8 to 11 the amounts of row n start at 43 + 4
            ' * (n - 8), with EccPreg, Dec, Man and ValFis at offsets 0 to 3; for row 10 that puts
            ' EC10_Man at 53.
            MyBase.Columns.Add(dcX810_EC8_EccPreg)

            'dcX810_EC8_Dec
            dcX810_EC8_Dec = New DataColumn("X810_EC8_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC8_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC8_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC8_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC8_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC8_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Op./serv. ul. -Decrementi")
            MyBase.Columns.Add(dcX810_EC8_Dec)

            'dcX810_EC8_Man
            dcX810_EC8_Man = New DataColumn("X810_EC8_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The _Man column carries the description "Valore civile", the same wording as _ValCiv
            ' in rows 1 to 6. A lookup by description finds it, while a name built as "X810_EC" &
            ' n & "_ValCiv" finds no column for n from 8 on, so code serving both groups has to
            ' choose the suffix by row.
            dcX810_EC8_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC8_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC8_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC8_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC8_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Op./serv. ul. -Valore civile")
            ' EC8_Man takes ordinal 45, offset 2 within its row block, the same offset that ValCiv
            ' holds in rows 1 to 6, so positional code can treat the two suffixes alike.
            MyBase.Columns.Add(dcX810_EC8_Man)

            'dcX810_EC8_ValFis
            dcX810_EC8_ValFis = New DataColumn("X810_EC8_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC8_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC8_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC8_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC8_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC8_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Op./serv. ul. -Valore fiscale")
            ' EC8_ValFis, ordinal 46, closes row 8; row 9 begins at 47.
            MyBase.Columns.Add(dcX810_EC8_ValFis)

            'dcX810_EC9_EccPreg
            dcX810_EC9_EccPreg = New DataColumn("X810_EC9_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC9_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC9_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC9_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC9_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC9_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Tit.obbl./sim.-Ecc. pregressa")
            MyBase.Columns.Add(dcX810_EC9_EccPreg)

            'dcX810_EC9_Dec
            dcX810_EC9_Dec = New DataColumn("X810_EC9_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC9_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC9_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC9_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC9_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC9_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Tit.obbl./sim.-Decrementi")
            MyBase.Columns.Add(dcX810_EC9_Dec)

            'dcX810_EC9_Man
            dcX810_EC9_Man = New DataColumn("X810_EC9_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC9_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC9_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC9_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC9_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC9_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Tit.obbl./sim.-Valore civile")
            ' EC9_Man takes ordinal 49, offset 2 in row 9's block of 47 to 50.
            MyBase.Columns.Add(dcX810_EC9_Man)

            'dcX810_EC9_ValFis
            dcX810_EC9_ValFis = New DataColumn("X810_EC9_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC9_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC9_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC9_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC9_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC9_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Tit.obbl./sim.-Valore fiscale")
            MyBase.Columns.Add(dcX810_EC9_ValFis)

            'dcX810_EC10_EccPreg
            dcX810_EC10_EccPreg = New DataColumn("X810_EC10_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC10_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC10_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC10_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC10_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC10_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Partec. imm.  -Ecc. pregressa")
            ' Row 10's amounts take ordinals 51 to 54.
            MyBase.Columns.Add(dcX810_EC10_EccPreg)

            'dcX810_EC10_Dec
            dcX810_EC10_Dec = New DataColumn("X810_EC10_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC10_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC10_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC10_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC10_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC10_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Partec. imm.  -Decrementi")
            MyBase.Columns.Add(dcX810_EC10_Dec)

            'dcX810_EC10_Man
            dcX810_EC10_Man = New DataColumn("X810_EC10_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC10_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC10_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC10_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC10_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC10_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Partec. imm.  -Valore civile")
            MyBase.Columns.Add(dcX810_EC10_Man)

            'dcX810_EC10_ValFis
            dcX810_EC10_ValFis = New DataColumn("X810_EC10_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC10_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC10_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC10_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC10_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC10_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Partec. imm.  -Valore fiscale")
            MyBase.Columns.Add(dcX810_EC10_ValFis)

            'dcX810_EC11_EccPreg
            dcX810_EC11_EccPreg = New DataColumn("X810_EC11_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC11_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC11_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC11_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC11_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC11_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Partec. cir.  -Ecc. pregressa")
            ' Row 11's amounts take ordinals 55 to 58, the last amounts of the second group.
            MyBase.Columns.Add(dcX810_EC11_EccPreg)

            'dcX810_EC11_Dec
            dcX810_EC11_Dec = New DataColumn("X810_EC11_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC11_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC11_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC11_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC11_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC11_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Partec. cir.  -Decrementi")
            MyBase.Columns.Add(dcX810_EC11_Dec)

            'dcX810_EC11_Man
            dcX810_EC11_Man = New DataColumn("X810_EC11_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC11_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC11_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC11_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC11_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC11_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Partec. cir.  -Valore civile")
            MyBase.Columns.Add(dcX810_EC11_Man)

            'dcX810_EC11_ValFis
            dcX810_EC11_ValFis = New DataColumn("X810_EC11_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC11_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC11_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC11_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC11_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC11_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Partec. cir.  -Valore fiscale")
            ' EC11_ValFis takes ordinal 58. Nothing is built for row 12, so EC13_Bar follows
            ' directly at 59.
            MyBase.Columns.Add(dcX810_EC11_ValFis)

            'dcX810_EC13_Bar
            dcX810_EC13_Bar = New DataColumn("X810_EC13_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' The third group, rows 13 to 17, uses the same layout: five flags first, then
            ' four amounts per row, with the civil value under the _Man suffix.
            dcX810_EC13_Bar.DefaultValue = False
            dcX810_EC13_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC13_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC13_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC13_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Third-group flags follow 59 + (n - 13) for row n, so EC13_Bar is 59 and EC17_Bar is
            ' 63. Their descriptions begin with "F. do" and, like the earlier flags, carry no RIGO
            ' number.
            dcX810_EC13_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do rischi e svalutaz. crediti")
            MyBase.Columns.Add(dcX810_EC13_Bar)

            'dcX810_EC14_Bar
            dcX810_EC14_Bar = New DataColumn("X810_EC14_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC14_Bar.DefaultValue = False
            dcX810_EC14_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC14_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC14_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC14_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC14_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do spese lavori ciclici")
            MyBase.Columns.Add(dcX810_EC14_Bar)

            'dcX810_EC15_Bar
            dcX810_EC15_Bar = New DataColumn("X810_EC15_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC15_Bar.DefaultValue = False
            dcX810_EC15_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC15_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC15_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC15_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC15_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do spese ripristino e sost.")
            MyBase.Columns.Add(dcX810_EC15_Bar)

            'dcX810_EC16_Bar
            dcX810_EC16_Bar = New DataColumn("X810_EC16_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC16_Bar.DefaultValue = False
            dcX810_EC16_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC16_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC16_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC16_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC16_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do op. e concorsi a premio")
            MyBase.Columns.Add(dcX810_EC16_Bar)

            'dcX810_EC17_Bar
            dcX810_EC17_Bar = New DataColumn("X810_EC17_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX810_EC17_Bar.DefaultValue = False
            dcX810_EC17_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX810_EC17_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX810_EC17_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC17_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC17_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do per imposte ded.")
            ' EC17_Bar takes ordinal 63 and ends the last flag block; amounts resume at 64.
            MyBase.Columns.Add(dcX810_EC17_Bar)

            'dcX810_EC13_EccPreg
            dcX810_EC13_EccPreg = New DataColumn("X810_EC13_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC13_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC13_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC13_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC13_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC13_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 F. ris/sval. -Ecc. pregressa")
            ' EC13_EccPreg takes ordinal 64. For rows 13 to 17 the amounts of row n start at 64 +
            ' 4 * (n - 13); for row 16 that puts EC16_EccPreg at 76 and EC16_Man at 78.
            MyBase.Columns.Add(dcX810_EC13_EccPreg)

            'dcX810_EC13_Dec
            dcX810_EC13_Dec = New DataColumn("X810_EC13_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC13_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC13_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC13_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC13_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC13_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 F. ris/sval. -Decrementi")
            MyBase.Columns.Add(dcX810_EC13_Dec)

            'dcX810_EC13_Man
            dcX810_EC13_Man = New DataColumn("X810_EC13_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC13_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC13_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC13_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC13_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC13_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 F. ris/sval. -Valore civile")
            ' EC13_Man takes ordinal 66; as in the second group, the civil value uses the _Man
            ' suffix with the "Valore civile" description.
            MyBase.Columns.Add(dcX810_EC13_Man)

            'dcX810_EC13_ValFis
            dcX810_EC13_ValFis = New DataColumn("X810_EC13_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC13_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC13_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC13_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC13_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC13_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 F. ris/sval. -Valore fiscale")
            MyBase.Columns.Add(dcX810_EC13_ValFis)

            'dcX810_EC14_EccPreg
            dcX810_EC14_EccPreg = New DataColumn("X810_EC14_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC14_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC14_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC14_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC14_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC14_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 F. spese lav.-Ecc. pregressa")
            ' Row 14's amounts take ordinals 68 to 71.
            MyBase.Columns.Add(dcX810_EC14_EccPreg)

            'dcX810_EC14_Dec
            dcX810_EC14_Dec = New DataColumn("X810_EC14_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC14_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC14_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC14_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC14_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC14_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 F. spese lav.-Decrementi")
            MyBase.Columns.Add(dcX810_EC14_Dec)

            'dcX810_EC14_Man
            dcX810_EC14_Man = New DataColumn("X810_EC14_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC14_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC14_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC14_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC14_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC14_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 F. spese lav.-Valore civile")
            MyBase.Columns.Add(dcX810_EC14_Man)

            'dcX810_EC14_ValFis
            dcX810_EC14_ValFis = New DataColumn("X810_EC14_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC14_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC14_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC14_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC14_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC14_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 F. spese lav.-Valore fiscale")
            MyBase.Columns.Add(dcX810_EC14_ValFis)

            'dcX810_EC15_EccPreg
            dcX810_EC15_EccPreg = New DataColumn("X810_EC15_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC15_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC15_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC15_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC15_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC15_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 F. rip./sost.-Ecc. pregressa")
            ' Row 15's amounts take ordinals 72 to 75.
            MyBase.Columns.Add(dcX810_EC15_EccPreg)

            'dcX810_EC15_Dec
            dcX810_EC15_Dec = New DataColumn("X810_EC15_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC15_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC15_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC15_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC15_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC15_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 F. rip./sost.-Decrementi")
            MyBase.Columns.Add(dcX810_EC15_Dec)

            'dcX810_EC15_Man
            dcX810_EC15_Man = New DataColumn("X810_EC15_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC15_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC15_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC15_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC15_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC15_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 F. rip./sost.-Valore civile")
            MyBase.Columns.Add(dcX810_EC15_Man)

            'dcX810_EC15_ValFis
            dcX810_EC15_ValFis = New DataColumn("X810_EC15_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC15_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC15_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC15_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC15_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC15_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 F. rip./sost.-Valore fiscale")
            MyBase.Columns.Add(dcX810_EC15_ValFis)

            'dcX810_EC16_EccPreg
            dcX810_EC16_EccPreg = New DataColumn("X810_EC16_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC16_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC16_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC16_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC16_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC16_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 F. op./conc. -Ecc. pregressa")
            ' Row 16's amounts take ordinals 76 to 79.
            MyBase.Columns.Add(dcX810_EC16_EccPreg)

            'dcX810_EC16_Dec
            dcX810_EC16_Dec = New DataColumn("X810_EC16_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC16_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC16_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC16_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC16_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC16_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 F. op./conc. -Decrementi")
            MyBase.Columns.Add(dcX810_EC16_Dec)

            'dcX810_EC16_Man
            dcX810_EC16_Man = New DataColumn("X810_EC16_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC16_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC16_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC16_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC16_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC16_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 F. op./conc. -Valore civile")
            MyBase.Columns.Add(dcX810_EC16_Man)

            'dcX810_EC16_ValFis
            dcX810_EC16_ValFis = New DataColumn("X810_EC16_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC16_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC16_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC16_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC16_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC16_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 F. op./conc. -Valore fiscale")
            MyBase.Columns.Add(dcX810_EC16_ValFis)

            'dcX810_EC17_EccPreg
            dcX810_EC17_EccPreg = New DataColumn("X810_EC17_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC17_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC17_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC17_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC17_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC17_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 F. imp. ded. -Ecc. pregressa")
            ' Row 17's amounts take ordinals 80 to 83.
            MyBase.Columns.Add(dcX810_EC17_EccPreg)

            'dcX810_EC17_Dec
            dcX810_EC17_Dec = New DataColumn("X810_EC17_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC17_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC17_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC17_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC17_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC17_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 F. imp. ded. -Decrementi")
            MyBase.Columns.Add(dcX810_EC17_Dec)

            'dcX810_EC17_Man
            dcX810_EC17_Man = New DataColumn("X810_EC17_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC17_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC17_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC17_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC17_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX810_EC17_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 F. imp. ded. -Valore civile")
            ' EC17_Man takes ordinal 82, offset 2 in the last row block.
            MyBase.Columns.Add(dcX810_EC17_Man)

            'dcX810_EC17_ValFis
            dcX810_EC17_ValFis = New DataColumn("X810_EC17_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX810_EC17_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX810_EC17_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX810_EC17_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX810_EC17_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' EC17_ValFis takes ordinal 83, so a table built by this method holds 84 columns: 9
            ' header columns, 15 flags across the three groups, and 60 amounts in 15 rows of four.
            ' That count equals the number of dc fields declared for this table, each assigned
            ' once here.
            dcX810_EC17_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 F. imp. ded. -Valore fiscale")
            ' This is the last column added, so its ordinal is the highest in the table. A
            ' column added after it gets the next ordinal and leaves every existing index
            ' unchanged. A column inserted anywhere earlier shifts every ordinal after it.
            MyBase.Columns.Add(dcX810_EC17_ValFis)

        End Sub

    End Class

End Class

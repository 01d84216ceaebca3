' Builds the column schema of the X801AnagraDataTable nested in dsTmpTraPF through a single
' method, InitClass, which creates 76 DataColumns one after another. Each column is stored in its
' dc-prefixed field, tagged with the same five extended properties and appended to the table's
' Columns. The append order fixes each column's ordinal, so X801_DB7402023TCO comes first and
' X801_Telefono last. All columns are plain stored columns that are written as XML elements.
' String columns are capped with MaxLength, Boolean flags default to False, and DateTime and
' Decimal columns get no length cap. InitClass must run only once per table instance, because a
' second run would add column names that Columns already holds.
Imports System
Imports System.Data

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X801AnagraDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column block does the same five things: construct with the name and .NET type,
        ''' optionally set MaxLength or DefaultValue, add the five extended properties, then append
        ''' to Columns. ExtLenDec is 2 and ExtTipoValidita is 0 on every column here, so only
        ''' ExtTipoCampoOrg, ExtLenCampoOrg and ExtDescrizioneOrg differ between columns.
        ''' ExtendedProperties is a Hashtable-based collection whose Add throws on a repeated key,
        ''' so each key may appear once per column. Columns.Add throws DuplicateNameException for a
        ''' name already present, which is why the method can only succeed once on a given table.
        ''' </summary>
        Private Sub InitClass()

            ' X801_DB7402023TCO is the only column tagged 0 for both ExtTipoCampoOrg and
            ' ExtLenCampoOrg. It is also the only String column left without MaxLength, so its
            ' MaxLength stays at the DataColumn default of -1 and text of any length is accepted.
            ' With no DefaultValue, a new row holds DBNull here until something assigns it.
            dcX801_DB7402023TCO = New DataColumn("X801_DB7402023TCO", GetType(String), Nothing, MappingType.Element)
            dcX801_DB7402023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX801_DB7402023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX801_DB7402023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DB7402023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DB7402023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "ANAGRAFICA PF (Contabilita')")
            ' Columns.Add appends, so this column takes the first ordinal this method hands out
            ' and every later column follows in source order. Inserting a new block anywhere but
            ' the end shifts the ordinal of every column below it, which breaks any reader that
            ' addresses row items by index instead of by name.
            Me.Columns.Add(dcX801_DB7402023TCO)

            ' X801_FLAG is the only column tagged with ExtTipoCampoOrg 1. Its MaxLength of 1 means
            ' that assigning a two-character string throws ArgumentException at set time; the
            ' DataTable does not truncate the value.
            dcX801_FLAG = New DataColumn("X801_FLAG", GetType(String), Nothing, MappingType.Element)
            dcX801_FLAG.MaxLength = 1
            dcX801_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX801_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(dcX801_FLAG)

            ' X801_Chiave accepts at most two characters. Its description reads KEY, yet this
            ' method sets no PrimaryKey, Unique flag or AllowDBNull=False on it, so duplicate or
            ' DBNull values pass the table unchecked.
            dcX801_Chiave = New DataColumn("X801_Chiave", GetType(String), Nothing, MappingType.Element)
            dcX801_Chiave.MaxLength = 2
            dcX801_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX801_Chiave)

            ' The columns whose description ends in (CHIAVE) are X801_CodFis, X801_SubIns,
            ' X801_ImpDal, X801_ImpAl, X801_Simulazione and X801_TipoDich. In this method they are
            ' ordinary columns with no key or uniqueness constraint. Two rows with identical
            ' values in all six are accepted by the table. X801_CodFis is capped at 16 characters,
            ' so a 17-character value is rejected on assignment.
            dcX801_CodFis = New DataColumn("X801_CodFis", GetType(String), Nothing, MappingType.Element)
            dcX801_CodFis.MaxLength = 16
            dcX801_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(dcX801_CodFis)

            ' X801_SubIns holds a single character. Any longer value raises ArgumentException when
            ' it is set, not later when the row is added.
            dcX801_SubIns = New DataColumn("X801_SubIns", GetType(String), Nothing, MappingType.Element)
            dcX801_SubIns.MaxLength = 1
            dcX801_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(dcX801_SubIns)

            ' X801_ImpDal and X801_ImpAl are DateTime columns, so MaxLength is not set and the
            ' typed value, including its time part, is stored. ExtLenCampoOrg 8 is metadata only;
            ' the DataTable itself never checks it.
            dcX801_ImpDal = New DataColumn("X801_ImpDal", GetType(DateTime), Nothing, MappingType.Element)
            dcX801_ImpDal.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_ImpDal.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_ImpDal.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ImpDal.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ImpDal.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX801_ImpDal)

            dcX801_ImpAl = New DataColumn("X801_ImpAl", GetType(DateTime), Nothing, MappingType.Element)
            dcX801_ImpAl.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_ImpAl.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_ImpAl.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ImpAl.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ImpAl.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX801_ImpAl)

            ' X801_Simulazione is the first of 16 Boolean columns, and each of them gets
            ' DefaultValue False. A freshly created row therefore reads False here, while String,
            ' DateTime and Decimal columns read DBNull until assigned. Its description speaks of
            ' marking with an X, but the column stores True or False, not a character.
            dcX801_Simulazione = New DataColumn("X801_Simulazione", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_Simulazione.DefaultValue = False
            dcX801_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(dcX801_Simulazione)

            ' X801_TipoDich is a one-character String although its ExtTipoCampoOrg is 2, the same
            ' tag every DateTime column carries. The tag therefore does not determine the
            ' DataColumn type; only the GetType argument does.
            dcX801_TipoDich = New DataColumn("X801_TipoDich", GetType(String), Nothing, MappingType.Element)
            dcX801_TipoDich.MaxLength = 1
            dcX801_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(dcX801_TipoDich)

            ' X801_CodAnaEvol allows up to 12 characters, and its ExtLenCampoOrg of 12 equals
            ' MaxLength. That equality holds for every String column that has a MaxLength in this
            ' method.
            dcX801_CodAnaEvol = New DataColumn("X801_CodAnaEvol", GetType(String), Nothing, MappingType.Element)
            dcX801_CodAnaEvol.MaxLength = 12
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER (UTILIZZATO SOLO PER TRASF.")
            Me.Columns.Add(dcX801_CodAnaEvol)

            ' X801_Cognome is capped at 24 characters and X801_Nome at 20. For example, a
            ' 25-character surname assigned to a row raises ArgumentException, so callers filling
            ' these columns from wider sources must shorten the value first.
            dcX801_Cognome = New DataColumn("X801_Cognome", GetType(String), Nothing, MappingType.Element)
            dcX801_Cognome.MaxLength = 24
            dcX801_Cognome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Cognome.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            dcX801_Cognome.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Cognome.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Cognome.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome")
            Me.Columns.Add(dcX801_Cognome)

            dcX801_Nome = New DataColumn("X801_Nome", GetType(String), Nothing, MappingType.Element)
            dcX801_Nome.MaxLength = 20
            dcX801_Nome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Nome.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_Nome.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Nome.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Nome.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
            Me.Columns.Add(dcX801_Nome)

            ' X801_Sesso accepts any single character. The M/F in its description is text only,
            ' and nothing in this method restricts the column to those two letters.
            dcX801_Sesso = New DataColumn("X801_Sesso", GetType(String), Nothing, MappingType.Element)
            dcX801_Sesso.MaxLength = 1
            dcX801_Sesso.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Sesso.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Sesso.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Sesso.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Sesso.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
            Me.Columns.Add(dcX801_Sesso)

            ' X801_DatNas stores a DateTime, while its description gives an eight-character
            ' day-month-year layout, which matches ExtLenCampoOrg 8. For example, the text
            ' 25121990 stands for 25 December 1990. The table keeps only the DateTime, so any
            ' conversion to or from that text happens outside InitClass.
            dcX801_DatNas = New DataColumn("X801_DatNas", GetType(DateTime), Nothing, MappingType.Element)
            dcX801_DatNas.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNas.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di Nascita (GGMMAAAA)")
            Me.Columns.Add(dcX801_DatNas)

            ' X801_CodCom, X801_ComNas and X801_ProNas form a 4/28/2 character group. Residence
            ' (CodComRes, ComRes, ProRes) and both fiscal-domicile blocks repeat the same widths,
            ' so a value that fits one group fits the matching column of the others.
            dcX801_CodCom = New DataColumn("X801_CodCom", GetType(String), Nothing, MappingType.Element)
            dcX801_CodCom.MaxLength = 4
            dcX801_CodCom.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodCom.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodCom.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodCom.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodCom.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            Me.Columns.Add(dcX801_CodCom)

            dcX801_ComNas = New DataColumn("X801_ComNas", GetType(String), Nothing, MappingType.Element)
            dcX801_ComNas.MaxLength = 28
            dcX801_ComNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNas.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
            Me.Columns.Add(dcX801_ComNas)

            dcX801_ProNas = New DataColumn("X801_ProNas", GetType(String), Nothing, MappingType.Element)
            dcX801_ProNas.MaxLength = 2
            dcX801_ProNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNas.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia di nascita")
            Me.Columns.Add(dcX801_ProNas)

            ' X801_ParIva is a String of at most 11 characters even though it is tagged 2. Being
            ' text, a value beginning with 0 keeps all 11 characters, whereas a numeric column
            ' would drop the leading zero.
            dcX801_ParIva = New DataColumn("X801_ParIva", GetType(String), Nothing, MappingType.Element)
            dcX801_ParIva.MaxLength = 11
            dcX801_ParIva.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_ParIva.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX801_ParIva.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ParIva.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ParIva.ExtendedProperties.Add("ExtDescrizioneOrg", "Partita Iva")
            Me.Columns.Add(dcX801_ParIva)

            ' X801_EveNat is the only Decimal column. The DataTable does not enforce
            ' ExtLenCampoOrg 2, so a value such as 123 is accepted. A code written with a leading
            ' zero, such as 03, is stored as the number 3.
            dcX801_EveNat = New DataColumn("X801_EveNat", GetType(Decimal), Nothing, MappingType.Element)
            dcX801_EveNat.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_EveNat.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_EveNat.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_EveNat.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_EveNat.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice eventi eccezionali")
            Me.Columns.Add(dcX801_EveNat)

            ' X801_DatVarRes opens the residence block, which continues through CodComRes, ComRes,
            ' ProRes, CapRes, IndRes and FrazRes. Its DateTime type and ExtLenCampoOrg 8 match the
            ' other date columns.
            dcX801_DatVarRes = New DataColumn("X801_DatVarRes", GetType(DateTime), Nothing, MappingType.Element)
            dcX801_DatVarRes.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatVarRes.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatVarRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatVarRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatVarRes.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di Variazione res. (GGMMAAAA)(*)")
            Me.Columns.Add(dcX801_DatVarRes)

            ' X801_CodComRes carries the same description text as X801_CodCom. Only the ColumnName
            ' tells the two apart, so lookups keyed on ExtDescrizioneOrg would find both.
            dcX801_CodComRes = New DataColumn("X801_CodComRes", GetType(String), Nothing, MappingType.Element)
            dcX801_CodComRes.MaxLength = 4
            dcX801_CodComRes.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComRes.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComRes.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            Me.Columns.Add(dcX801_CodComRes)

            dcX801_ComRes = New DataColumn("X801_ComRes", GetType(String), Nothing, MappingType.Element)
            dcX801_ComRes.MaxLength = 28
            dcX801_ComRes.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComRes.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComRes.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune")
            Me.Columns.Add(dcX801_ComRes)

            dcX801_ProRes = New DataColumn("X801_ProRes", GetType(String), Nothing, MappingType.Element)
            dcX801_ProRes.MaxLength = 2
            dcX801_ProRes.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProRes.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProRes.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            Me.Columns.Add(dcX801_ProRes)

            ' X801_CapRes is a five-character String tagged 2. As text it keeps leading zeros; for
            ' example, 01234 stays five characters long.
            dcX801_CapRes = New DataColumn("X801_CapRes", GetType(String), Nothing, MappingType.Element)
            dcX801_CapRes.MaxLength = 5
            dcX801_CapRes.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapRes.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapRes.ExtendedProperties.Add("ExtDescrizioneOrg", "C.a.p.")
            Me.Columns.Add(dcX801_CapRes)

            ' X801_IndRes and X801_FrazRes each allow 30 characters. A longer value throws at
            ' assignment rather than being cut to fit.
            dcX801_IndRes = New DataColumn("X801_IndRes", GetType(String), Nothing, MappingType.Element)
            dcX801_IndRes.MaxLength = 30
            dcX801_IndRes.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndRes.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndRes.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo")
            Me.Columns.Add(dcX801_IndRes)

            dcX801_FrazRes = New DataColumn("X801_FrazRes", GetType(String), Nothing, MappingType.Element)
            dcX801_FrazRes.MaxLength = 30
            dcX801_FrazRes.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_FrazRes.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_FrazRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FrazRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_FrazRes.ExtendedProperties.Add("ExtDescrizioneOrg", "Frazione Residenza")
            Me.Columns.Add(dcX801_FrazRes)

            ' X801_DomicilioNoRes is a Boolean flag defaulting to False. The flag and the
            ' residence columns above are independent columns, and this method adds no constraint
            ' or expression tying them together.
            dcX801_DomicilioNoRes = New DataColumn("X801_DomicilioNoRes", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_DomicilioNoRes.DefaultValue = False
            dcX801_DomicilioNoRes.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_DomicilioNoRes.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_DomicilioNoRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DomicilioNoRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DomicilioNoRes.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. domicilio diverso da residenza")
            Me.Columns.Add(dcX801_DomicilioNoRes)

            ' X801_VediIstruz and X801_VarCiv follow the same Boolean pattern: DefaultValue False,
            ' ExtTipoCampoOrg 4, ExtLenCampoOrg 1. Each stays False unless explicitly set.
            dcX801_VediIstruz = New DataColumn("X801_VediIstruz", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_VediIstruz.DefaultValue = False
            dcX801_VediIstruz.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VediIstruz.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VediIstruz.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VediIstruz.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VediIstruz.ExtendedProperties.Add("ExtDescrizioneOrg", "Dich. presentata per la prima volta")
            Me.Columns.Add(dcX801_VediIstruz)

            dcX801_VarCiv = New DataColumn("X801_VarCiv", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_VarCiv.DefaultValue = False
            dcX801_VarCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarCiv.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura Var. Dati del contribuente")
            Me.Columns.Add(dcX801_VarCiv)

            ' X801_StaCiv is a one-character String. The digits listed in its description are not
            ' enforced, so a value such as 9 or a letter is accepted as long as it is one
            ' character.
            dcX801_StaCiv = New DataColumn("X801_StaCiv", GetType(String), Nothing, MappingType.Element)
            dcX801_StaCiv.MaxLength = 1
            dcX801_StaCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_StaCiv.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_StaCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_StaCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_StaCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "Stato civile (1/2/3/4/5/6/7/8)")
            Me.Columns.Add(dcX801_StaCiv)

            ' X801_DatVarCiv is DateTime like the other date columns, so it is DBNull in a new row
            ' until assigned. ExtLenCampoOrg 8 again matches the eight-character date layout named
            ' in its description.
            dcX801_DatVarCiv = New DataColumn("X801_DatVarCiv", GetType(DateTime), Nothing, MappingType.Element)
            dcX801_DatVarCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatVarCiv.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatVarCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatVarCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatVarCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "Data decesso contribuente (GGMMAAAA)")
            Me.Columns.Add(dcX801_DatVarCiv)

            ' X801_AccEred is a one-character String rather than a Boolean, so it keeps whichever
            ' character is assigned instead of collapsing to True or False.
            dcX801_AccEred = New DataColumn("X801_AccEred", GetType(String), Nothing, MappingType.Element)
            dcX801_AccEred.MaxLength = 1
            dcX801_AccEred.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_AccEred.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_AccEred.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_AccEred.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_AccEred.ExtendedProperties.Add("ExtDescrizioneOrg", "Accettazione eredita' giacente")
            Me.Columns.Add(dcX801_AccEred)

            ' X801_LiqVol is a Boolean defaulting to False. The neighbouring X801_SatoLiq is a
            ' separate one-character String tagged 2, and nothing here links the two.
            dcX801_LiqVol = New DataColumn("X801_LiqVol", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_LiqVol.DefaultValue = False
            dcX801_LiqVol.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_LiqVol.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_LiqVol.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_LiqVol.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_LiqVol.ExtendedProperties.Add("ExtDescrizioneOrg", "Liquidazione volontaria (X)")
            Me.Columns.Add(dcX801_LiqVol)

            dcX801_SatoLiq = New DataColumn("X801_SatoLiq", GetType(String), Nothing, MappingType.Element)
            dcX801_SatoLiq.MaxLength = 1
            dcX801_SatoLiq.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_SatoLiq.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SatoLiq.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SatoLiq.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SatoLiq.ExtendedProperties.Add("ExtDescrizioneOrg", "Stato")
            Me.Columns.Add(dcX801_SatoLiq)

            ' X801_Filler01 through X801_Filler07 repeat, in order, the types, widths and
            ' ExtTipoCampoOrg tags of X801_DatVarRes, CodComRes, ComRes, ProRes, CapRes, IndRes
            ' and FrazRes: DateTime, then 4, 28, 2, 5, 30 and 30 characters. Filler01 is therefore
            ' a DateTime even though its description is FILLER. Removing a filler still shifts
            ' every later ordinal.
            dcX801_Filler01 = New DataColumn("X801_Filler01", GetType(DateTime), Nothing, MappingType.Element)
            dcX801_Filler01.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler01.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_Filler01.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler01.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler01.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler01)

            dcX801_Filler02 = New DataColumn("X801_Filler02", GetType(String), Nothing, MappingType.Element)
            dcX801_Filler02.MaxLength = 4
            dcX801_Filler02.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Filler02.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler02.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler02.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler02.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler02)

            dcX801_Filler03 = New DataColumn("X801_Filler03", GetType(String), Nothing, MappingType.Element)
            dcX801_Filler03.MaxLength = 28
            dcX801_Filler03.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Filler03.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_Filler03.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler03.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler03.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler03)

            dcX801_Filler04 = New DataColumn("X801_Filler04", GetType(String), Nothing, MappingType.Element)
            dcX801_Filler04.MaxLength = 2
            dcX801_Filler04.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Filler04.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_Filler04.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler04.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler04.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler04)

            dcX801_Filler05 = New DataColumn("X801_Filler05", GetType(String), Nothing, MappingType.Element)
            dcX801_Filler05.MaxLength = 5
            dcX801_Filler05.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler05.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_Filler05.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler05.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler05.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler05)

            dcX801_Filler06 = New DataColumn("X801_Filler06", GetType(String), Nothing, MappingType.Element)
            dcX801_Filler06.MaxLength = 30
            dcX801_Filler06.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Filler06.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_Filler06.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler06.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler06.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler06)

            dcX801_Filler07 = New DataColumn("X801_Filler07", GetType(String), Nothing, MappingType.Element)
            dcX801_Filler07.MaxLength = 30
            dcX801_Filler07.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Filler07.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_Filler07.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler07.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler07.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler07)

            ' X801_Filler08 is a two-character String tagged 2. That is the same width as
            ' X801_ProRes but a different tag, so it falls outside the mirrored run above.
            dcX801_Filler08 = New DataColumn("X801_Filler08", GetType(String), Nothing, MappingType.Element)
            dcX801_Filler08.MaxLength = 2
            dcX801_Filler08.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler08.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_Filler08.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler08.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler08.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler08)

            ' X801_VarTel is a Boolean flag defaulting to False. It sits between the filler
            ' columns and the phone and e-mail columns, and its position fixes the ordinals of
            ' everything after it.
            dcX801_VarTel = New DataColumn("X801_VarTel", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_VarTel.DefaultValue = False
            dcX801_VarTel.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarTel.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarTel.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarTel.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarTel.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura Var. Tel. e posta eletr.")
            Me.Columns.Add(dcX801_VarTel)

            ' X801_Filler09 (4 characters) and X801_Filler10 (10 characters) are both tagged 2.
            ' Like every String column here, they start as DBNull in a new row.
            dcX801_Filler09 = New DataColumn("X801_Filler09", GetType(String), Nothing, MappingType.Element)
            dcX801_Filler09.MaxLength = 4
            dcX801_Filler09.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler09.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler09.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler09.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler09.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler09)

            dcX801_Filler10 = New DataColumn("X801_Filler10", GetType(String), Nothing, MappingType.Element)
            dcX801_Filler10.MaxLength = 10
            dcX801_Filler10.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler10.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler10.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler10.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler10.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler10)

            ' X801_NumTelCel is a 12-character String, so a leading + or leading zeros are kept
            ' exactly as assigned, and a 13-character number is rejected.
            dcX801_NumTelCel = New DataColumn("X801_NumTelCel", GetType(String), Nothing, MappingType.Element)
            dcX801_NumTelCel.MaxLength = 12
            dcX801_NumTelCel.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_NumTelCel.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX801_NumTelCel.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NumTelCel.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NumTelCel.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero Telefono cellulare")
            Me.Columns.Add(dcX801_NumTelCel)

            ' X801_EMail, at 50 characters, has the widest MaxLength in the table. It is the only
            ' column where values longer than 36 characters fit.
            dcX801_EMail = New DataColumn("X801_EMail", GetType(String), Nothing, MappingType.Element)
            dcX801_EMail.MaxLength = 50
            dcX801_EMail.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_EMail.ExtendedProperties.Add("ExtLenCampoOrg", 50)
            dcX801_EMail.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_EMail.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_EMail.ExtendedProperties.Add("ExtDescrizioneOrg", "E-mail (Posta elettronica)")
            Me.Columns.Add(dcX801_EMail)

            ' X801_BarVarFisc opens the first fiscal-domicile block: flag, CodComFis (4), ComFis
            ' (28), ProFis (2), then CodReg (2) and FusioneComuniOld (4). The block at
            ' X801_BarVarFisc2 repeats the flag/4/28/2 part and ends with FusioneComuni, with no
            ' region code column.
            dcX801_BarVarFisc = New DataColumn("X801_BarVarFisc", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_BarVarFisc.DefaultValue = False
            dcX801_BarVarFisc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_BarVarFisc.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_BarVarFisc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_BarVarFisc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_BarVarFisc.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. var. dom. fis. al 01/01/2022")
            Me.Columns.Add(dcX801_BarVarFisc)

            dcX801_CodComFis = New DataColumn("X801_CodComFis", GetType(String), Nothing, MappingType.Element)
            dcX801_CodComFis.MaxLength = 4
            dcX801_CodComFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComFis.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComFis.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune domicilio fiscale")
            Me.Columns.Add(dcX801_CodComFis)

            dcX801_ComFis = New DataColumn("X801_ComFis", GetType(String), Nothing, MappingType.Element)
            dcX801_ComFis.MaxLength = 28
            dcX801_ComFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComFis.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The description string contains a run of spaces inside it, and ExtDescrizioneOrg
            ' keeps it verbatim. Code that compares or displays this property sees those spaces;
            ' the X801_ProFis description below has the same kind of run.
            dcX801_ComFis.ExtendedProperties.Add("ExtDescrizioneOrg", "Com. di domicilio             fiscale")
            Me.Columns.Add(dcX801_ComFis)

            dcX801_ProFis = New DataColumn("X801_ProFis", GetType(String), Nothing, MappingType.Element)
            dcX801_ProFis.MaxLength = 2
            dcX801_ProFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProFis.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProFis.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia di domicilio        fiscale")
            Me.Columns.Add(dcX801_ProFis)

            ' X801_CodReg is a two-character String tagged 2. It appears only in the first
            ' fiscal-domicile block.
            dcX801_CodReg = New DataColumn("X801_CodReg", GetType(String), Nothing, MappingType.Element)
            dcX801_CodReg.MaxLength = 2
            dcX801_CodReg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodReg.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_CodReg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodReg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodReg.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice regione domicilio fiscale")
            Me.Columns.Add(dcX801_CodReg)

            ' X801_FusioneComuniOld and X801_FusioneComuni have identical type, MaxLength, tags
            ' and description. Only ColumnName distinguishes them, so renaming either one changes
            ' which column a name-based reader reaches.
            dcX801_FusioneComuniOld = New DataColumn("X801_FusioneComuniOld", GetType(String), Nothing, MappingType.Element)
            dcX801_FusioneComuniOld.MaxLength = 4
            dcX801_FusioneComuniOld.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_FusioneComuniOld.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_FusioneComuniOld.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FusioneComuniOld.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_FusioneComuniOld.ExtendedProperties.Add("ExtDescrizioneOrg", "Fusione Comuni")
            Me.Columns.Add(dcX801_FusioneComuniOld)

            ' X801_BarVarFisc2 starts the second fiscal-domicile block. Its columns mirror
            ' CodComFis, ComFis and ProFis with the suffix 2, so both sets of values can live in
            ' one row side by side.
            dcX801_BarVarFisc2 = New DataColumn("X801_BarVarFisc2", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_BarVarFisc2.DefaultValue = False
            dcX801_BarVarFisc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_BarVarFisc2.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_BarVarFisc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_BarVarFisc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_BarVarFisc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. var. dom. fis. al 01/01/2023")
            Me.Columns.Add(dcX801_BarVarFisc2)

            dcX801_CodComFis2 = New DataColumn("X801_CodComFis2", GetType(String), Nothing, MappingType.Element)
            dcX801_CodComFis2.MaxLength = 4
            dcX801_CodComFis2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComFis2.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComFis2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComFis2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComFis2.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune")
            Me.Columns.Add(dcX801_CodComFis2)

            dcX801_ComFis2 = New DataColumn("X801_ComFis2", GetType(String), Nothing, MappingType.Element)
            dcX801_ComFis2.MaxLength = 28
            dcX801_ComFis2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComFis2.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComFis2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComFis2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComFis2.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune")
            Me.Columns.Add(dcX801_ComFis2)

            dcX801_ProFis2 = New DataColumn("X801_ProFis2", GetType(String), Nothing, MappingType.Element)
            dcX801_ProFis2.MaxLength = 2
            dcX801_ProFis2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProFis2.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProFis2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProFis2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProFis2.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            Me.Columns.Add(dcX801_ProFis2)

            dcX801_FusioneComuni = New DataColumn("X801_FusioneComuni", GetType(String), Nothing, MappingType.Element)
            dcX801_FusioneComuni.MaxLength = 4
            dcX801_FusioneComuni.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_FusioneComuni.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_FusioneComuni.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FusioneComuni.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_FusioneComuni.ExtendedProperties.Add("ExtDescrizioneOrg", "Fusione Comuni")
            Me.Columns.Add(dcX801_FusioneComuni)

            ' The foreign-residence group uses its own widths: FisEst 20, StaEst 24, CodEst 3,
            ' StatoFed 36, ComEst 21 and IndEst 35. A value sized for the domestic columns may
            ' therefore not fit here, and the reverse also holds.
            dcX801_FisEst = New DataColumn("X801_FisEst", GetType(String), Nothing, MappingType.Element)
            dcX801_FisEst.MaxLength = 20
            dcX801_FisEst.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_FisEst.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_FisEst.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FisEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_FisEst.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale stato estero")
            Me.Columns.Add(dcX801_FisEst)

            dcX801_StaEst = New DataColumn("X801_StaEst", GetType(String), Nothing, MappingType.Element)
            dcX801_StaEst.MaxLength = 24
            dcX801_StaEst.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_StaEst.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            dcX801_StaEst.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_StaEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_StaEst.ExtendedProperties.Add("ExtDescrizioneOrg", "Stato estero residenza")
            Me.Columns.Add(dcX801_StaEst)

            ' X801_CodEst is a three-character String tagged 2, with the same settings as
            ' X801_CodEstContr further down. As text, a code such as 012 keeps its leading zero.
            dcX801_CodEst = New DataColumn("X801_CodEst", GetType(String), Nothing, MappingType.Element)
            dcX801_CodEst.MaxLength = 3
            dcX801_CodEst.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodEst.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX801_CodEst.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodEst.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice stato estero residenza")
            Me.Columns.Add(dcX801_CodEst)

            dcX801_StatoFed = New DataColumn("X801_StatoFed", GetType(String), Nothing, MappingType.Element)
            dcX801_StatoFed.MaxLength = 36
            dcX801_StatoFed.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_StatoFed.ExtendedProperties.Add("ExtLenCampoOrg", 36)
            dcX801_StatoFed.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_StatoFed.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_StatoFed.ExtendedProperties.Add("ExtDescrizioneOrg", "Stato federato")
            Me.Columns.Add(dcX801_StatoFed)

            dcX801_ComEst = New DataColumn("X801_ComEst", GetType(String), Nothing, MappingType.Element)
            dcX801_ComEst.MaxLength = 21
            dcX801_ComEst.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComEst.ExtendedProperties.Add("ExtLenCampoOrg", 21)
            dcX801_ComEst.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComEst.ExtendedProperties.Add("ExtDescrizioneOrg", "Localita' stato estero residenza")
            Me.Columns.Add(dcX801_ComEst)

            dcX801_IndEst = New DataColumn("X801_IndEst", GetType(String), Nothing, MappingType.Element)
            dcX801_IndEst.MaxLength = 35
            dcX801_IndEst.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndEst.ExtendedProperties.Add("ExtLenCampoOrg", 35)
            dcX801_IndEst.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndEst.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo stato estero residenza")
            Me.Columns.Add(dcX801_IndEst)

            ' X801_BarCas1 and X801_BarCas2 are two independent Booleans, each defaulting to
            ' False. Nothing in this method stops both from being True in the same row.
            dcX801_BarCas1 = New DataColumn("X801_BarCas1", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_BarCas1.DefaultValue = False
            dcX801_BarCas1.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_BarCas1.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_BarCas1.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_BarCas1.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_BarCas1.ExtendedProperties.Add("ExtDescrizioneOrg", "(X) Barratura nazionalita' estera")
            Me.Columns.Add(dcX801_BarCas1)

            dcX801_BarCas2 = New DataColumn("X801_BarCas2", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_BarCas2.DefaultValue = False
            dcX801_BarCas2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_BarCas2.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_BarCas2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_BarCas2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_BarCas2.ExtendedProperties.Add("ExtDescrizioneOrg", "(X) Barratura nazionalita' italiana")
            Me.Columns.Add(dcX801_BarCas2)

            ' X801_NonResSchumi is another Boolean flag with DefaultValue False and ExtLenCampoOrg
            ' 1, like the other flags in this part of the table.
            dcX801_NonResSchumi = New DataColumn("X801_NonResSchumi", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_NonResSchumi.DefaultValue = False
            dcX801_NonResSchumi.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NonResSchumi.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_NonResSchumi.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NonResSchumi.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NonResSchumi.ExtendedProperties.Add("ExtDescrizioneOrg", "(X) Barr. Non residenti Schumacker")
            Me.Columns.Add(dcX801_NonResSchumi)

            dcX801_VarStuPar = New DataColumn("X801_VarStuPar", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_VarStuPar.DefaultValue = False
            dcX801_VarStuPar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarStuPar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarStuPar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarStuPar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarStuPar.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrare con X per aggiornare")
            Me.Columns.Add(dcX801_VarStuPar)

            ' X801_ImprGiovMob and X801_RegimeForfettario follow the same Boolean pattern. Each
            ' reads False in a new row and must be set explicitly to become True.
            dcX801_ImprGiovMob = New DataColumn("X801_ImprGiovMob", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_ImprGiovMob.DefaultValue = False
            dcX801_ImprGiovMob.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ImprGiovMob.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_ImprGiovMob.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ImprGiovMob.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ImprGiovMob.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura Impr. giovanile e mobilita'")
            Me.Columns.Add(dcX801_ImprGiovMob)

            dcX801_RegimeForfettario = New DataColumn("X801_RegimeForfettario", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_RegimeForfettario.DefaultValue = False
            dcX801_RegimeForfettario.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_RegimeForfettario.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_RegimeForfettario.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_RegimeForfettario.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_RegimeForfettario.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. Regime forfetario L.190/2014")
            Me.Columns.Add(dcX801_RegimeForfettario)

            ' X801_TipoApp is a one-character String. The values listed in its description are not
            ' enforced, so any single character is stored.
            dcX801_TipoApp = New DataColumn("X801_TipoApp", GetType(String), Nothing, MappingType.Element)
            dcX801_TipoApp.MaxLength = 1
            dcX801_TipoApp.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_TipoApp.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoApp.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoApp.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoApp.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipologia apparecchio 1/2/3")
            Me.Columns.Add(dcX801_TipoApp)

            ' Unlike the Boolean flags, X801_CessAtt is a one-character String even though its
            ' description refers to an X mark. The row therefore holds the character itself, or
            ' DBNull until one is assigned.
            dcX801_CessAtt = New DataColumn("X801_CessAtt", GetType(String), Nothing, MappingType.Element)
            dcX801_CessAtt.MaxLength = 1
            dcX801_CessAtt.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CessAtt.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_CessAtt.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CessAtt.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CessAtt.ExtendedProperties.Add("ExtDescrizioneOrg", "(X) Barr. Cessazione attivita'")
            Me.Columns.Add(dcX801_CessAtt)

            ' X801_CodEstContr has the same settings as X801_CodEst: three characters, tagged 2.
            ' Neither column is tied to the other by any constraint in this method.
            dcX801_CodEstContr = New DataColumn("X801_CodEstContr", GetType(String), Nothing, MappingType.Element)
            dcX801_CodEstContr.MaxLength = 3
            dcX801_CodEstContr.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodEstContr.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX801_CodEstContr.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodEstContr.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodEstContr.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice stato estero contribuente")
            Me.Columns.Add(dcX801_CodEstContr)

            ' X801_IntErroriCont is a Boolean flag defaulting to False.
            dcX801_IntErroriCont = New DataColumn("X801_IntErroriCont", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_IntErroriCont.DefaultValue = False
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura integ. err. contab.")
            Me.Columns.Add(dcX801_IntErroriCont)

            ' X801_Filler11 is the only Boolean filler. Because of its DefaultValue False it is
            ' never DBNull in a new row, unlike the String and DateTime fillers.
            dcX801_Filler11 = New DataColumn("X801_Filler11", GetType(Boolean), Nothing, MappingType.Element)
            dcX801_Filler11.DefaultValue = False
            dcX801_Filler11.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Filler11.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Filler11.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler11.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler11.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX801_Filler11)

            ' X801_Telefono, at 14 characters, is the 76th and last column this method adds.
            ' Columns appended after this block leave every existing ordinal unchanged, while
            ' inserting one above it shifts the ordinals of all following columns.
            dcX801_Telefono = New DataColumn("X801_Telefono", GetType(String), Nothing, MappingType.Element)
            dcX801_Telefono.MaxLength = 14
            dcX801_Telefono.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Telefono.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_Telefono.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Telefono.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Telefono.ExtendedProperties.Add("ExtDescrizioneOrg", "Telefono")
            Me.Columns.Add(dcX801_Telefono)

        End Sub

    End Class

End Class

' Builds the column schema of the X802REDataTable nested in dsTmpTraPF. InitClass creates each
' DataColumn, stores it in its dc field, gives it a type and either a character limit or a default
' value, attaches the same five ExtendedProperties keys, and then appends it to the base Columns
' collection. The order of the Columns.Add calls fixes each column's position, so any code that
' reads columns by ordinal depends on that order. String columns carry a MaxLength equal to their
' ExtLenCampoOrg entry, except the first column. Boolean columns start as False and all other
' columns start as DBNull. InitClass must run once per table instance, because each run adds the
' same column names again.
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraPF
   Inherits DataSetBase

   Partial Public Class X802REDataTable
       Inherits DataTableBase
       Implements IEnumerable
   
   
#Region "Inizializzatore della classe"
   
       '''<summary>
       ''' Inizializzatore della classe
       '''</summary>
       Private Sub InitClass()
       
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_DB7402023TCO= New DataColumn("X802_DB7402023TCO", GetType(System.String), Nothing, MappingType.Element)
           ' The first column is the only String column here without MaxLength, so its limit stays
           ' at the DataColumn default of -1 and text of any length is accepted. It is also the
           ' only column whose ExtTipoCampoOrg and ExtLenCampoOrg entries are 0. Every column in
           ' InitClass gets the same five keys in the same order. ExtendedProperties.Add throws
           ' ArgumentException on a key that is already present, so adding one of these keys a
           ' second time to the same column fails during setup.
           dcX802_DB7402023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(0))
           ' For the other String columns, ExtLenCampoOrg repeats the MaxLength set just above it.
           ' The key itself is only stored: the DataColumn never checks a value against it, so the
           ' 0 here limits nothing.
           dcX802_DB7402023TCO.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(0))
           ' ExtLenDec is 2 on every column in InitClass, including Strings, Booleans and
           ' DateTimes. Its value does not change with the DataType, so it cannot be used to tell
           ' one column from another.
           dcX802_DB7402023TCO.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           ' This entry is a bare literal while its neighbours go through Convert.ToInt32. A VB
           ' integer literal is already an Int32, though, so ExtTipoValidita is boxed as Int32
           ' exactly like the other numeric keys, and DirectCast(value, Integer) works on any of
           ' them. It is 0 on every column.
           dcX802_DB7402023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
           ' ExtDescrizioneOrg is the only key that holds a String. Several descriptions mark
           ' their column as (CHIAVE), but InitClass sets no PrimaryKey or unique constraint, so
           ' the table itself accepts two rows with identical values in those columns.
           dcX802_DB7402023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO RE (Contabilita')")
           ' This is the first Columns.Add in InitClass, so this column comes before everything
           ' else the method appends. Each later Add places the next column one position further
           ' on, so moving or removing a block shifts the ordinal of every column after it.
           ' Running InitClass a second time would add a column with this same name again, which a
           ' System.Data column collection rejects with a DuplicateNameException.
           MyBase.Columns.Add(dcX802_DB7402023TCO)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_FLAG= New DataColumn("X802_FLAG", GetType(System.String), Nothing, MappingType.Element)
           ' MaxLength 1 makes the column reject any assigned string longer than one character
           ' with an ArgumentException. "AB" fails, while "A" or an empty string is stored.
           ' X802_FLAG is also the only column whose ExtTipoCampoOrg is 1.
           Me.dcX802_FLAG.MaxLength = 1
           dcX802_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(1))
           dcX802_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_FLAG.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
           MyBase.Columns.Add(dcX802_FLAG)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Chiave= New DataColumn("X802_Chiave", GetType(System.String), Nothing, MappingType.Element)
           ' The two-character limit equals the ExtLenCampoOrg of 2. The limit counts characters
           ' by String length, not bytes in any encoding, so a two-character value with accented
           ' letters still fits.
           Me.dcX802_Chiave.MaxLength = 2
           dcX802_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(2))
           dcX802_Chiave.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
           MyBase.Columns.Add(dcX802_Chiave)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_CodFis= New DataColumn("X802_CodFis", GetType(System.String), Nothing, MappingType.Element)
           ' With MaxLength 16, a 17-character string is rejected when it is assigned. A shorter
           ' one, for example 11 characters, is stored as given: nothing in InitClass pads or
           ' trims values to the ExtLenCampoOrg width of 16.
           Me.dcX802_CodFis.MaxLength = 16
           dcX802_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(16))
           dcX802_CodFis.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
           MyBase.Columns.Add(dcX802_CodFis)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_SubIns= New DataColumn("X802_SubIns", GetType(System.String), Nothing, MappingType.Element)
           ' Like X802_FLAG, this column holds at most one character, but its ExtTipoCampoOrg is 4
           ' instead of 1. The two keys are set independently of MaxLength and of the DataType, so
           ' equal limits do not imply equal key values.
           Me.dcX802_SubIns.MaxLength = 1
           dcX802_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_SubIns.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
           MyBase.Columns.Add(dcX802_SubIns)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_ImpDal= New DataColumn("X802_ImpDal", GetType(System.DateTime), Nothing, MappingType.Element)
           ' No MaxLength is set because that limit applies only to text columns. The
           ' ExtLenCampoOrg of 8 on this DateTime column is stored but never checked by the table.
           ' With no DefaultValue, a new row holds DBNull here until a date is assigned, so
           ' reading it through a direct DateTime conversion throws InvalidCastException until
           ' then.
           dcX802_ImpDal.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_ImpDal.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(8))
           dcX802_ImpDal.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_ImpDal.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_ImpDal.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
           MyBase.Columns.Add(dcX802_ImpDal)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_ImpAl= New DataColumn("X802_ImpAl", GetType(System.DateTime), Nothing, MappingType.Element)
           ' This column has the same type and key values as X802_ImpDal apart from its name and
           ' description. InitClass adds no constraint between the two dates, so a row whose
           ' X802_ImpAl is earlier than its X802_ImpDal is stored without complaint.
           dcX802_ImpAl.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_ImpAl.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(8))
           dcX802_ImpAl.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_ImpAl.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_ImpAl.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
           MyBase.Columns.Add(dcX802_ImpAl)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Simulazione= New DataColumn("X802_Simulazione", GetType(System.Boolean), Nothing, MappingType.Element)
           ' Worked trace: CType(0, System.Boolean) gives False, Convert.ChangeType(False,
           ' GetType(Boolean)) returns that same False boxed, and the outer CType unboxes it
           ' again, so DefaultValue ends up as plain False. A row made by NewRow therefore holds
           ' False here instead of DBNull. DBNull can still appear if it is written explicitly.
           Me.dcX802_Simulazione.DefaultValue = CType(Convert.ChangeType(CType(0,System.Boolean), GetType(System.Boolean)), System.Boolean)
           ' ExtTipoCampoOrg 4 and ExtLenCampoOrg 1 are the values given to each Boolean column in
           ' this table. They match those of several one-character String columns, so these keys
           ' alone do not tell a flag column from a text column; the DataType does.
           dcX802_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_Simulazione.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
           MyBase.Columns.Add(dcX802_Simulazione)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_TipoDich= New DataColumn("X802_TipoDich", GetType(System.String), Nothing, MappingType.Element)
           ' This is a one-character String, but its ExtTipoCampoOrg is 2, the value carried by
           ' most Decimal and DateTime columns. The key therefore does not follow the .NET
           ' DataType, and a check on the DataType cannot stand in for a check on this key, or the
           ' other way round.
           Me.dcX802_TipoDich.MaxLength = 1
           dcX802_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_TipoDich.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
           MyBase.Columns.Add(dcX802_TipoDich)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_RipCodif= New DataColumn("X802_RipCodif", GetType(System.Boolean), Nothing, MappingType.Element)
           ' The False default is built through the same CType/ChangeType chain as
           ' X802_Simulazione. Changing the literal 0 to any non-zero number, such as 1 or -1,
           ' would make the default True, because CType turns every non-zero numeric value into
           ' True.
           Me.dcX802_RipCodif.DefaultValue = CType(Convert.ChangeType(CType(0,System.Boolean), GetType(System.Boolean)), System.Boolean)
           dcX802_RipCodif.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_RipCodif.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_RipCodif.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_RipCodif.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_RipCodif.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrare con X per rip. Descrizione")
           MyBase.Columns.Add(dcX802_RipCodif)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E1DesAt= New DataColumn("X802_E1DesAt", GetType(System.String), Nothing, MappingType.Element)
           ' At 46 characters this is the widest text column in the table. A 47-character value
           ' throws on assignment instead of being cut short, so text copied in from a longer
           ' source must already fit before it is set on the row.
           Me.dcX802_E1DesAt.MaxLength = 46
           dcX802_E1DesAt.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_E1DesAt.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(46))
           dcX802_E1DesAt.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E1DesAt.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E1DesAt.ExtendedProperties.Add("ExtDescrizioneOrg", "RE1  Descrizione attivita'")
           MyBase.Columns.Add(dcX802_E1DesAt)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E1Codif= New DataColumn("X802_E1Codif", GetType(System.String), Nothing, MappingType.Element)
           ' This is a six-character String. Because it is text, leading zeros in a value such as
           ' "012345" are kept exactly, and any sorting or filtering on this column compares
           ' strings, not numbers.
           Me.dcX802_E1Codif.MaxLength = 6
           dcX802_E1Codif.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_E1Codif.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(6))
           dcX802_E1Codif.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E1Codif.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E1Codif.ExtendedProperties.Add("ExtDescrizioneOrg", "RE1  Codice attivita'")
           MyBase.Columns.Add(dcX802_E1Codif)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_TraStudi= New DataColumn("X802_TraStudi", GetType(System.Boolean), Nothing, MappingType.Element)
           ' Another Boolean that defaults to False. The DefaultValue applies only to rows created
           ' after InitClass has set it, through NewRow or Rows.Add. It does not change rows that
           ' already hold a value.
           Me.dcX802_TraStudi.DefaultValue = CType(Convert.ChangeType(CType(0,System.Boolean), GetType(System.Boolean)), System.Boolean)
           dcX802_TraStudi.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_TraStudi.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_TraStudi.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_TraStudi.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_TraStudi.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrare con X per trasf. progr. 93")
           MyBase.Columns.Add(dcX802_TraStudi)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E1CauseStu= New DataColumn("X802_E1CauseStu", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This Decimal column has an ExtLenCampoOrg of only 2. Decimal imposes no such width,
           ' so the table accepts a three-digit value such as 123, or a fractional one such as
           ' 1.5, without complaint.
           dcX802_E1CauseStu.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E1CauseStu.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(2))
           dcX802_E1CauseStu.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E1CauseStu.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E1CauseStu.ExtendedProperties.Add("ExtDescrizioneOrg", "Cause di esclusione ISA")
           MyBase.Columns.Add(dcX802_E1CauseStu)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_VarAttE= New DataColumn("X802_VarAttE", GetType(System.Boolean), Nothing, MappingType.Element)
           ' The Boolean columns are scattered through the order: in the key block, after the RE1
           ' text, before the address and once more before the H amounts. Code that looks for the
           ' flags should go by column name or DataType, not by a range of ordinals.
           Me.dcX802_VarAttE.DefaultValue = CType(Convert.ChangeType(CType(0,System.Boolean), GetType(System.Boolean)), System.Boolean)
           dcX802_VarAttE.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_VarAttE.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_VarAttE.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_VarAttE.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_VarAttE.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrare con X se var. risp. PF 2022")
           MyBase.Columns.Add(dcX802_VarAttE)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_CodComAt= New DataColumn("X802_CodComAt", GetType(System.String), Nothing, MappingType.Element)
           ' This column has a four-character limit. An empty string passes MaxLength and is
           ' stored as an empty string. That is different from DBNull, which is what a new row
           ' holds here until something is assigned.
           Me.dcX802_CodComAt.MaxLength = 4
           dcX802_CodComAt.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_CodComAt.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(4))
           dcX802_CodComAt.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_CodComAt.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_CodComAt.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
           MyBase.Columns.Add(dcX802_CodComAt)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_ComAt= New DataColumn("X802_ComAt", GetType(System.String), Nothing, MappingType.Element)
           ' The 28-character limit matches its ExtLenCampoOrg. A 29-character value raises an
           ' ArgumentException on assignment, so a long name must be shortened before it reaches
           ' the row.
           Me.dcX802_ComAt.MaxLength = 28
           dcX802_ComAt.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_ComAt.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(28))
           dcX802_ComAt.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_ComAt.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_ComAt.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune esercizio attivita'")
           MyBase.Columns.Add(dcX802_ComAt)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_IndAt= New DataColumn("X802_IndAt", GetType(System.String), Nothing, MappingType.Element)
           ' At 30 characters, this is the second widest text column after X802_E1DesAt. MaxLength
           ' is checked when a value is set on the row, not when the row is added to the table, so
           ' the exception surfaces at the assignment itself.
           Me.dcX802_IndAt.MaxLength = 30
           dcX802_IndAt.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_IndAt.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(30))
           dcX802_IndAt.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_IndAt.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_IndAt.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo esercizio attivita'")
           MyBase.Columns.Add(dcX802_IndAt)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_CapAt= New DataColumn("X802_CapAt", GetType(System.String), Nothing, MappingType.Element)
           ' This five-character String carries ExtTipoCampoOrg 2, like the numeric columns.
           ' Stored as text, a value such as "01234" keeps its leading zero and its length of 5,
           ' where a Decimal column would hold 1234.
           Me.dcX802_CapAt.MaxLength = 5
           dcX802_CapAt.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_CapAt.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(5))
           dcX802_CapAt.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_CapAt.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_CapAt.ExtendedProperties.Add("ExtDescrizioneOrg", "C.A.P. esercizio attivita'")
           MyBase.Columns.Add(dcX802_CapAt)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_ProAt= New DataColumn("X802_ProAt", GetType(System.String), Nothing, MappingType.Element)
           ' The two-character limit is the same as X802_Chiave's. Nothing here changes letter
           ' case, so "ab" and "AB" are each stored exactly as given and compare as different
           ' strings.
           Me.dcX802_ProAt.MaxLength = 2
           dcX802_ProAt.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_ProAt.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(2))
           dcX802_ProAt.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_ProAt.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_ProAt.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia esercizio attivita'")
           MyBase.Columns.Add(dcX802_ProAt)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_DatCessAtt= New DataColumn("X802_DatCessAtt", GetType(System.DateTime), Nothing, MappingType.Element)
           ' The description names an eight-character pattern, and 8 is also the ExtLenCampoOrg
           ' value. The DataColumn itself stores a DateTime, not text in that pattern, so
           ' InitClass does no conversion between the two.
           dcX802_DatCessAtt.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_DatCessAtt.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(8))
           dcX802_DatCessAtt.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_DatCessAtt.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_DatCessAtt.ExtendedProperties.Add("ExtDescrizioneOrg", "Data cessata attivita' (GGMMAAAA)")
           MyBase.Columns.Add(dcX802_DatCessAtt)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_ContrMin= New DataColumn("X802_ContrMin", GetType(System.Boolean), Nothing, MappingType.Element)
           ' The False default comes from the same conversion chain as the other flags. This is
           ' the last Boolean before the long run of Decimal amount columns that starts with
           ' X802_E2Red.
           Me.dcX802_ContrMin.DefaultValue = CType(Convert.ChangeType(CType(0,System.Boolean), GetType(System.Boolean)), System.Boolean)
           dcX802_ContrMin.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_ContrMin.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_ContrMin.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_ContrMin.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_ContrMin.ExtendedProperties.Add("ExtDescrizioneOrg", "(X) Reg.forf. L.190/14 anno succ.")
           MyBase.Columns.Add(dcX802_ContrMin)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E2Red= New DataColumn("X802_E2Red", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This is the first of the Decimal amount columns with ExtLenCampoOrg 10. No Decimal
           ' column in InitClass has a DefaultValue, so a new row holds DBNull in each of them. A
           ' sum over these columns has to treat DBNull explicitly, for example as zero, or a
           ' direct Decimal conversion will throw.
           dcX802_E2Red.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E2Red.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E2Red.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E2Red.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E2Red.ExtendedProperties.Add("ExtDescrizioneOrg", "RE2  Compensi convenzionali ONG")
           MyBase.Columns.Add(dcX802_E2Red)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E2= New DataColumn("X802_E2", GetType(System.Decimal), Nothing, MappingType.Element)
           ' Decimal stores values exactly in base ten, so an amount such as 1234.56 is kept
           ' without the binary rounding a Double would add. Nothing in the column rounds to a
           ' fixed number of decimals, whatever the ExtLenDec key holds.
           dcX802_E2.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E2.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E2.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E2.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E2.ExtendedProperties.Add("ExtDescrizioneOrg", "RE2  Compensi da attivita' profess.")
           MyBase.Columns.Add(dcX802_E2)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E3= New DataColumn("X802_E3", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column has every key value the same as X802_E2 except its description. The two
           ' can be told apart only by column name or by the ExtDescrizioneOrg text.
           dcX802_E3.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E3.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E3.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E3.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E3.ExtendedProperties.Add("ExtDescrizioneOrg", "RE3  Altri proventi lordi c2")
           MyBase.Columns.Add(dcX802_E3)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E4= New DataColumn("X802_E4", GetType(System.Decimal), Nothing, MappingType.Element)
           ' The ExtLenCampoOrg of 10 is not enforced. The table accepts an eleven-digit Decimal
           ' here, such as 12345678901, because a DataColumn has no width limit for numeric types.
           dcX802_E4.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E4.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E4.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E4.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E4.ExtendedProperties.Add("ExtDescrizioneOrg", "RE4  Plusvalenze patrimoniali")
           MyBase.Columns.Add(dcX802_E4)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E5Altro= New DataColumn("X802_E5Altro", GetType(System.Decimal), Nothing, MappingType.Element)
           ' Negative amounts are accepted too. InitClass sets no constraint or expression that
           ' limits the sign or range of any Decimal column.
           dcX802_E5Altro.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E5Altro.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E5Altro.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E5Altro.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E5Altro.ExtendedProperties.Add("ExtDescrizioneOrg", "RE5  Comp. non ann. (escl. parametri)")
           MyBase.Columns.Add(dcX802_E5Altro)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E7QuoteAmm= New DataColumn("X802_E7QuoteAmm", GetType(System.Decimal), Nothing, MappingType.Element)
           ' The expression argument given to every DataColumn constructor in InitClass is
           ' Nothing, so no column is computed. Totals or differences between this column and the
           ' RE7 majoration columns that follow are not kept up to date by the table.
           dcX802_E7QuoteAmm.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E7QuoteAmm.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E7QuoteAmm.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E7QuoteAmm.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E7QuoteAmm.ExtendedProperties.Add("ExtDescrizioneOrg", "RE7  Quote di ammortamento <> col. 1")
           MyBase.Columns.Add(dcX802_E7QuoteAmm)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Filler01= New DataColumn("X802_Filler01", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This Decimal column, described as FILLER, sits between X802_E7QuoteAmm and
           ' X802_E7Magg. It is a full column: it takes an ordinal and, with MappingType.Element,
           ' is written as an XML element whenever it holds a value.
           dcX802_Filler01.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Filler01.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_Filler01.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Filler01.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Filler01.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
           MyBase.Columns.Add(dcX802_Filler01)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Filler02= New DataColumn("X802_Filler02", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column follows X802_Filler01 directly. Removing either filler would move
           ' X802_E7Magg and every column after it back by one position.
           dcX802_Filler02.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Filler02.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_Filler02.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Filler02.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Filler02.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
           MyBase.Columns.Add(dcX802_Filler02)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E7Magg= New DataColumn("X802_E7Magg", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This starts a pattern where each RE7 and RE8 majoration appears twice, once without
           ' and once with the _29 suffix. The two columns are independent: nothing here makes one
           ' a part of the other or keeps them in step.
           dcX802_E7Magg.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E7Magg.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E7Magg.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E7Magg.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E7Magg.ExtendedProperties.Add("ExtDescrizioneOrg", "RE7  Magg. di cui art. 1 c.91/92")
           MyBase.Columns.Add(dcX802_E7Magg)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E7Magg_29= New DataColumn("X802_E7Magg_29", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column is added right after X802_E7Magg, so the two RE7 majorations sit next to
           ' each other and X802_E8Oneri follows them.
           dcX802_E7Magg_29.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E7Magg_29.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E7Magg_29.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E7Magg_29.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E7Magg_29.ExtendedProperties.Add("ExtDescrizioneOrg", "RE7  Magg. di cui art. 1 c.29")
           MyBase.Columns.Add(dcX802_E7Magg_29)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E8Oneri= New DataColumn("X802_E8Oneri", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This opens the RE8 group, which repeats the RE7 layout: one main amount followed by
           ' the plain and _29 majorations, all Decimal with ExtLenCampoOrg 10. Unlike RE7, no
           ' filler columns sit between the main amount and its majorations.
           dcX802_E8Oneri.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E8Oneri.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E8Oneri.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E8Oneri.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E8Oneri.ExtendedProperties.Add("ExtDescrizioneOrg", "RE8  Canoni di loc. fin. <> col. 1")
           MyBase.Columns.Add(dcX802_E8Oneri)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E8Magg= New DataColumn("X802_E8Magg", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column has the same key values as X802_E7Magg; only the name and description
           ' differ.
           dcX802_E8Magg.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E8Magg.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E8Magg.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E8Magg.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E8Magg.ExtendedProperties.Add("ExtDescrizioneOrg", "RE8  Magg. di cui art. 1 c.91/92")
           MyBase.Columns.Add(dcX802_E8Magg)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E8Magg_29= New DataColumn("X802_E8Magg_29", GetType(System.Decimal), Nothing, MappingType.Element)
           ' The _29 suffix is part of the name only. It does not link this column to X802_E8Magg
           ' through any relation, constraint or expression.
           dcX802_E8Magg_29.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E8Magg_29.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E8Magg_29.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E8Magg_29.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E8Magg_29.ExtendedProperties.Add("ExtDescrizioneOrg", "RE8  Magg. di cui art. 1 c.29")
           MyBase.Columns.Add(dcX802_E8Magg_29)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E9= New DataColumn("X802_E9", GetType(System.Decimal), Nothing, MappingType.Element)
           ' A value assigned here is not checked against X802_E8Oneri or any other column,
           ' because InitClass defines no constraints between columns.
           dcX802_E9.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E9.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E9.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E9.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E9.ExtendedProperties.Add("ExtDescrizioneOrg", "RE9  Canoni di loc. non finanz.")
           MyBase.Columns.Add(dcX802_E9)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E10AltreSpe= New DataColumn("X802_E10AltreSpe", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column is paired with X802_E10DiCuiBeni, which follows it. The table does not
           ' require the part to be at most the whole, so a row with 100 here and 150 in the part
           ' column is stored as given.
           dcX802_E10AltreSpe.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E10AltreSpe.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E10AltreSpe.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E10AltreSpe.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E10AltreSpe.ExtendedProperties.Add("ExtDescrizioneOrg", "RE10 Altre spese diverse da succ.")
           MyBase.Columns.Add(dcX802_E10AltreSpe)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E10DiCuiBeni= New DataColumn("X802_E10DiCuiBeni", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column starts as DBNull. A row that sets X802_E10AltreSpe but not this column
           ' therefore holds DBNull here, not 0.
           dcX802_E10DiCuiBeni.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E10DiCuiBeni.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E10DiCuiBeni.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E10DiCuiBeni.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E10DiCuiBeni.ExtendedProperties.Add("ExtDescrizioneOrg", "RE10 di cui quote amm. beni immobili")
           MyBase.Columns.Add(dcX802_E10DiCuiBeni)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E11= New DataColumn("X802_E11", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column is followed by X802_E11CoCoCo and then X802_Filler08. As with RE10, the
           ' part column is not limited by this total.
           dcX802_E11.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E11.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E11.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E11.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E11.ExtendedProperties.Add("ExtDescrizioneOrg", "RE11 Spese per prestazioni lav. dip.")
           MyBase.Columns.Add(dcX802_E11)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E11CoCoCo= New DataColumn("X802_E11CoCoCo", GetType(System.Decimal), Nothing, MappingType.Element)
           ' While this column holds DBNull, reading it through a direct Decimal conversion throws
           ' InvalidCastException. Check for DBNull first, or assign a value when the row is
           ' created.
           dcX802_E11CoCoCo.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E11CoCoCo.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E11CoCoCo.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E11CoCoCo.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E11CoCoCo.ExtendedProperties.Add("ExtDescrizioneOrg", "RE11 di cui per Co.co.co.")
           MyBase.Columns.Add(dcX802_E11CoCoCo)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Filler08= New DataColumn("X802_Filler08", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_Filler08 sits here, after the RE11 pair and before X802_E12, while X802_Filler03
           ' to X802_Filler07 come later. The numbers in the filler names do not follow their
           ' order in Columns, so no ordinal can be worked out from them.
           dcX802_Filler08.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Filler08.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_Filler08.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Filler08.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Filler08.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
           MyBase.Columns.Add(dcX802_Filler08)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E12= New DataColumn("X802_E12", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_E12 sits between two fillers. Its ordinal therefore depends on X802_Filler08
           ' staying in place before it.
           dcX802_E12.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E12.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E12.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E12.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E12.ExtendedProperties.Add("ExtDescrizioneOrg", "RE12 Compensi corrisposti a terzi")
           MyBase.Columns.Add(dcX802_E12)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Filler09= New DataColumn("X802_Filler09", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This is the second filler out of numeric order, between X802_E12 and X802_E13. With
           ' it, the fillers appear in the order 01, 02, 08, 09, 03, 04, 05, 06, 07.
           dcX802_Filler09.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Filler09.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_Filler09.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Filler09.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Filler09.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
           MyBase.Columns.Add(dcX802_Filler09)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E13= New DataColumn("X802_E13", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_E13 and X802_E14 are single amounts with no part or majoration column beside
           ' them, and they carry the same key values as the other ten-wide amounts.
           dcX802_E13.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E13.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E13.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E13.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E13.ExtendedProperties.Add("ExtDescrizioneOrg", "RE13 Interessi passivi")
           MyBase.Columns.Add(dcX802_E13)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E14= New DataColumn("X802_E14", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_E14.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E14.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E14.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E14.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E14.ExtendedProperties.Add("ExtDescrizioneOrg", "RE14 Consumi")
           MyBase.Columns.Add(dcX802_E14)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E15Altre= New DataColumn("X802_E15Altre", GetType(System.Decimal), Nothing, MappingType.Element)
           ' The RE15 pair, this column and X802_E15SpeseAdd, are separate Decimal amounts.
           ' Nothing in InitClass combines them into a total or checks one against the other.
           dcX802_E15Altre.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E15Altre.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E15Altre.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E15Altre.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E15Altre.ExtendedProperties.Add("ExtDescrizioneOrg", "RE15 Spese alberghiere - Altre Spese")
           MyBase.Columns.Add(dcX802_E15Altre)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E15SpeseAdd= New DataColumn("X802_E15SpeseAdd", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_E15SpeseAdd.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E15SpeseAdd.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E15SpeseAdd.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E15SpeseAdd.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E15SpeseAdd.ExtendedProperties.Add("ExtDescrizioneOrg", "RE15 Spese addebitate al committente")
           MyBase.Columns.Add(dcX802_E15SpeseAdd)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E16DiCui= New DataColumn("X802_E16DiCui", GetType(System.Decimal), Nothing, MappingType.Element)
           ' RE16 and RE17 both start with a column whose description is the same. RE17 then has
           ' two more columns where RE16 has one, so the two groups have different widths and
           ' cannot be read with one fixed stride.
           dcX802_E16DiCui.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E16DiCui.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E16DiCui.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E16DiCui.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E16DiCui.ExtendedProperties.Add("ExtDescrizioneOrg", "RE16 Prestazioni alberghiere")
           MyBase.Columns.Add(dcX802_E16DiCui)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E16Altre= New DataColumn("X802_E16Altre", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column closes RE16. X802_E17DiCui is added directly after it, with no filler in
           ' between.
           dcX802_E16Altre.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E16Altre.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E16Altre.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E16Altre.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E16Altre.ExtendedProperties.Add("ExtDescrizioneOrg", "RE16 Altre spese col.2")
           MyBase.Columns.Add(dcX802_E16Altre)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E17DiCui= New DataColumn("X802_E17DiCui", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_E17DiCui.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E17DiCui.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E17DiCui.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E17DiCui.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E17DiCui.ExtendedProperties.Add("ExtDescrizioneOrg", "RE17 Prestazioni alberghiere")
           MyBase.Columns.Add(dcX802_E17DiCui)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E17AltreSpeForm= New DataColumn("X802_E17AltreSpeForm", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This is the middle RE17 column. Its description differs from that of X802_E17Altre,
           ' but all its key values are the same as that column's.
           dcX802_E17AltreSpeForm.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E17AltreSpeForm.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E17AltreSpeForm.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E17AltreSpeForm.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E17AltreSpeForm.ExtendedProperties.Add("ExtDescrizioneOrg", "RE17 Spese formazione")
           MyBase.Columns.Add(dcX802_E17AltreSpeForm)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E17Altre= New DataColumn("X802_E17Altre", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_E17Altre.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E17Altre.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E17Altre.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E17Altre.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E17Altre.ExtendedProperties.Add("ExtDescrizioneOrg", "RE17 Spese servizi cert. competenze")
           MyBase.Columns.Add(dcX802_E17Altre)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E18= New DataColumn("X802_E18", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_E18 is a single amount column. The RE19 group that follows is the longest of the
           ' RE amount groups.
           dcX802_E18.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E18.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E18.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E18.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E18.ExtendedProperties.Add("ExtDescrizioneOrg", "RE18 Minusvalenze patrimoniali")
           MyBase.Columns.Add(dcX802_E18)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E19Div= New DataColumn("X802_E19Div", GetType(System.Decimal), Nothing, MappingType.Element)
           ' RE19 begins here, and X802_Filler03 is inserted right after this column. The RE19
           ' values therefore do not form a continuous range of ordinals.
           dcX802_E19Div.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E19Div.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E19Div.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E19Div.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E19Div.ExtendedProperties.Add("ExtDescrizioneOrg", "RE19 Altre sp. documentate  Div.Succ.")
           MyBase.Columns.Add(dcX802_E19Div)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Filler03= New DataColumn("X802_Filler03", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_Filler03 uses ExtLenCampoOrg 10, like X802_Filler01, X802_Filler02,
           ' X802_Filler08 and X802_Filler09.
           dcX802_Filler03.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Filler03.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_Filler03.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Filler03.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Filler03.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
           MyBase.Columns.Add(dcX802_Filler03)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E19Costi= New DataColumn("X802_E19Costi", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_E19Costi.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E19Costi.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E19Costi.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E19Costi.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E19Costi.ExtendedProperties.Add("ExtDescrizioneOrg", "RE19 Costi carburanti")
           MyBase.Columns.Add(dcX802_E19Costi)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E19Altri= New DataColumn("X802_E19Altri", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_E19Altri.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E19Altri.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E19Altri.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E19Altri.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E19Altri.ExtendedProperties.Add("ExtDescrizioneOrg", "RE19 Altri oneri per imposte e tasse")
           MyBase.Columns.Add(dcX802_E19Altri)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E19c3= New DataColumn("X802_E19c3", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This is the last RE19 column. X802_E26 comes right after it.
           dcX802_E19c3.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E19c3.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E19c3.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E19c3.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E19c3.ExtendedProperties.Add("ExtDescrizioneOrg", "RE19 Imu fabbricati (col. 3)")
           MyBase.Columns.Add(dcX802_E19c3)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_E26= New DataColumn("X802_E26", GetType(System.Decimal), Nothing, MappingType.Element)
           ' The names jump from RE19 to RE26 with no columns for the rows in between. The row
           ' numbers in the names are labels only, so gaps in them are not gaps in the ordinal
           ' sequence.
           dcX802_E26.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_E26.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_E26.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_E26.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_E26.ExtendedProperties.Add("ExtDescrizioneOrg", "RE26 Ritenute d'acconto")
           MyBase.Columns.Add(dcX802_E26)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_TipoTras= New DataColumn("X802_C_TipoTras", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This Decimal column has an ExtLenCampoOrg of 1. The column still accepts fractional
           ' values such as 1.5 and multi-digit ones such as 12, because the table enforces no
           ' single-digit rule.
           dcX802_C_TipoTras.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_TipoTras.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_C_TipoTras.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_TipoTras.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_TipoTras.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo trasferimento")
           MyBase.Columns.Add(dcX802_C_TipoTras)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGCalc_17= New DataColumn("X802_C_GGCalc_17", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This starts interleaved pairs for the suffixes _17 to _21: each Decimal GGCalc column
           ' is followed by a String GGPeriodo column with the same suffix. The Decimal half has
           ' ExtLenCampoOrg 1 but no width limit in the table, while the String half has MaxLength
           ' 3.
           dcX802_C_GGCalc_17.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGCalc_17.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_C_GGCalc_17.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGCalc_17.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGCalc_17.ExtendedProperties.Add("ExtDescrizioneOrg", "Ragguaglio")
           MyBase.Columns.Add(dcX802_C_GGCalc_17)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGPeriodo_17= New DataColumn("X802_C_GGPeriodo_17", GetType(System.String), Nothing, MappingType.Element)
           ' With a three-character limit, "123" fits and "1234" is rejected. As text, "12" is
           ' stored as two characters, with no padding out to three.
           Me.dcX802_C_GGPeriodo_17.MaxLength = 3
           dcX802_C_GGPeriodo_17.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_17.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(3))
           dcX802_C_GGPeriodo_17.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_17.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGPeriodo_17.ExtendedProperties.Add("ExtDescrizioneOrg", "GG periodo imposta     2017")
           MyBase.Columns.Add(dcX802_C_GGPeriodo_17)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGCalc_18= New DataColumn("X802_C_GGCalc_18", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This pair repeats the _17 pair with the next suffix. Only the name and description
           ' change.
           dcX802_C_GGCalc_18.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGCalc_18.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_C_GGCalc_18.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGCalc_18.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGCalc_18.ExtendedProperties.Add("ExtDescrizioneOrg", "Ragguaglio")
           MyBase.Columns.Add(dcX802_C_GGCalc_18)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGPeriodo_18= New DataColumn("X802_C_GGPeriodo_18", GetType(System.String), Nothing, MappingType.Element)
           ' Like each GGPeriodo column, this one is a String although its ExtTipoCampoOrg is 2.
           Me.dcX802_C_GGPeriodo_18.MaxLength = 3
           dcX802_C_GGPeriodo_18.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_18.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(3))
           dcX802_C_GGPeriodo_18.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_18.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGPeriodo_18.ExtendedProperties.Add("ExtDescrizioneOrg", "GG periodo imposta     2018")
           MyBase.Columns.Add(dcX802_C_GGPeriodo_18)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGCalc_19= New DataColumn("X802_C_GGCalc_19", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_C_GGCalc_19 has a description identical to every other GGCalc column's, so the
           ' suffix in the name is what tells them apart.
           dcX802_C_GGCalc_19.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGCalc_19.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_C_GGCalc_19.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGCalc_19.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGCalc_19.ExtendedProperties.Add("ExtDescrizioneOrg", "Ragguaglio")
           MyBase.Columns.Add(dcX802_C_GGCalc_19)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGPeriodo_19= New DataColumn("X802_C_GGPeriodo_19", GetType(System.String), Nothing, MappingType.Element)
           Me.dcX802_C_GGPeriodo_19.MaxLength = 3
           dcX802_C_GGPeriodo_19.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_19.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(3))
           dcX802_C_GGPeriodo_19.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_19.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGPeriodo_19.ExtendedProperties.Add("ExtDescrizioneOrg", "GG periodo imposta     2019")
           MyBase.Columns.Add(dcX802_C_GGPeriodo_19)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGCalc_20= New DataColumn("X802_C_GGCalc_20", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This is the fourth pair. The pattern stays Decimal then String, so between
           ' X802_C_GGCalc_17 and X802_C_GGPeriodo_21 the ordinals alternate between the two
           ' types.
           dcX802_C_GGCalc_20.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGCalc_20.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_C_GGCalc_20.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGCalc_20.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGCalc_20.ExtendedProperties.Add("ExtDescrizioneOrg", "Ragguaglio")
           MyBase.Columns.Add(dcX802_C_GGCalc_20)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGPeriodo_20= New DataColumn("X802_C_GGPeriodo_20", GetType(System.String), Nothing, MappingType.Element)
           Me.dcX802_C_GGPeriodo_20.MaxLength = 3
           dcX802_C_GGPeriodo_20.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_20.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(3))
           dcX802_C_GGPeriodo_20.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_20.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGPeriodo_20.ExtendedProperties.Add("ExtDescrizioneOrg", "GG periodo imposta     2020")
           MyBase.Columns.Add(dcX802_C_GGPeriodo_20)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGCalc_21= New DataColumn("X802_C_GGCalc_21", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_C_GGCalc_21.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGCalc_21.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_C_GGCalc_21.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGCalc_21.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGCalc_21.ExtendedProperties.Add("ExtDescrizioneOrg", "Ragguaglio")
           MyBase.Columns.Add(dcX802_C_GGCalc_21)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_GGPeriodo_21= New DataColumn("X802_C_GGPeriodo_21", GetType(System.String), Nothing, MappingType.Element)
           ' X802_C_GGPeriodo_21 is the last GGPeriodo column. No GGCalc or GGPeriodo column
           ' exists for the _22 suffix that the Cos5 and Spe5 series reach.
           Me.dcX802_C_GGPeriodo_21.MaxLength = 3
           dcX802_C_GGPeriodo_21.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_21.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(3))
           dcX802_C_GGPeriodo_21.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_GGPeriodo_21.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_GGPeriodo_21.ExtendedProperties.Add("ExtDescrizioneOrg", "GG periodo imposta     2021")
           MyBase.Columns.Add(dcX802_C_GGPeriodo_21)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Cos5_17= New DataColumn("X802_C_Cos5_17", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This Decimal series has ExtLenCampoOrg 13, wider than the 10 of the RE amounts and
           ' the 12 of the H amounts. The Cos5 and Spe5 series run from _17 to _22, one suffix
           ' further than the GGCalc/GGPeriodo pairs.
           dcX802_C_Cos5_17.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Cos5_17.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Cos5_17.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Cos5_17.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Cos5_17.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2017  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Cos5_17)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Cos5_18= New DataColumn("X802_C_Cos5_18", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_C_Cos5_18.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Cos5_18.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Cos5_18.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Cos5_18.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Cos5_18.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2018  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Cos5_18)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Cos5_19= New DataColumn("X802_C_Cos5_19", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_C_Cos5_19.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Cos5_19.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Cos5_19.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Cos5_19.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Cos5_19.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2019  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Cos5_19)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Cos5_20= New DataColumn("X802_C_Cos5_20", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_C_Cos5_20.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Cos5_20.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Cos5_20.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Cos5_20.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Cos5_20.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2020  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Cos5_20)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Cos5_21= New DataColumn("X802_C_Cos5_21", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_C_Cos5_21.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Cos5_21.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Cos5_21.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Cos5_21.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Cos5_21.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2021  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Cos5_21)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Cos5_22= New DataColumn("X802_C_Cos5_22", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_C_Cos5_22 has no GGCalc or GGPeriodo column with the same suffix. Code that
           ' pairs these series by suffix will find nothing to match for _22.
           dcX802_C_Cos5_22.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Cos5_22.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Cos5_22.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Cos5_22.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Cos5_22.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2022  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Cos5_22)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Spe5_17= New DataColumn("X802_C_Spe5_17", GetType(System.Decimal), Nothing, MappingType.Element)
           ' The Spe5 columns repeat the Cos5 layout exactly, descriptions included. The
           ' ExtDescrizioneOrg text alone cannot tell a Cos5 column from the Spe5 column with the
           ' same suffix; only the name can.
           dcX802_C_Spe5_17.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Spe5_17.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Spe5_17.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Spe5_17.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Spe5_17.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2017  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Spe5_17)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Spe5_18= New DataColumn("X802_C_Spe5_18", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_C_Spe5_18.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Spe5_18.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Spe5_18.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Spe5_18.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Spe5_18.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2018  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Spe5_18)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Spe5_19= New DataColumn("X802_C_Spe5_19", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_C_Spe5_19.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Spe5_19.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Spe5_19.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Spe5_19.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Spe5_19.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2019  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Spe5_19)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Spe5_20= New DataColumn("X802_C_Spe5_20", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_C_Spe5_20.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Spe5_20.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Spe5_20.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Spe5_20.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Spe5_20.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2020  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Spe5_20)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Spe5_21= New DataColumn("X802_C_Spe5_21", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_C_Spe5_21.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Spe5_21.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Spe5_21.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Spe5_21.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Spe5_21.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2021  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Spe5_21)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_C_Spe5_22= New DataColumn("X802_C_Spe5_22", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_C_Spe5_22 is the last of the 13-wide Decimal columns. The RS25 group follows.
           dcX802_C_Spe5_22.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_C_Spe5_22.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(13))
           dcX802_C_Spe5_22.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_C_Spe5_22.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_C_Spe5_22.ExtendedProperties.Add("ExtDescrizioneOrg", "Anno 2022  Percentuale  5%")
           MyBase.Columns.Add(dcX802_C_Spe5_22)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_S25_c1Num= New DataColumn("X802_S25_c1Num", GetType(System.String), Nothing, MappingType.Element)
           ' This column is a String with MaxLength 3 and ExtTipoCampoOrg 2. In the RS25 group the
           ' c1 and c3 counts are text while the c2 and c4 amounts are Decimal, so the four
           ' columns alternate String, Decimal, String, Decimal.
           Me.dcX802_S25_c1Num.MaxLength = 3
           dcX802_S25_c1Num.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_S25_c1Num.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(3))
           dcX802_S25_c1Num.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_S25_c1Num.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_S25_c1Num.ExtendedProperties.Add("ExtDescrizioneOrg", "RS25 Fabbr. strum. ind. -Numero(c.1)")
           MyBase.Columns.Add(dcX802_S25_c1Num)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_S25_c2Imp= New DataColumn("X802_S25_c2Imp", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_S25_c2Imp uses ExtLenCampoOrg 10, like the RE amounts. As with them, the table
           ' does not check that width.
           dcX802_S25_c2Imp.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_S25_c2Imp.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_S25_c2Imp.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_S25_c2Imp.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_S25_c2Imp.ExtendedProperties.Add("ExtDescrizioneOrg", "RS25 Fabbr. strum. ind. -Imp.  (c.2)")
           MyBase.Columns.Add(dcX802_S25_c2Imp)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_S25_c3Num= New DataColumn("X802_S25_c3Num", GetType(System.String), Nothing, MappingType.Element)
           ' This second count has the same three-character limit, so "999" fits and "1000" is
           ' rejected. A numeric value must be turned into text before assignment, or left to the
           ' DataColumn's conversion.
           Me.dcX802_S25_c3Num.MaxLength = 3
           dcX802_S25_c3Num.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_S25_c3Num.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(3))
           dcX802_S25_c3Num.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_S25_c3Num.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_S25_c3Num.ExtendedProperties.Add("ExtDescrizioneOrg", "RS25 Fabbr. strum. ind. -Numero(c.3)")
           MyBase.Columns.Add(dcX802_S25_c3Num)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_S25_c4Imp= New DataColumn("X802_S25_c4Imp", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_S25_c4Imp.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_S25_c4Imp.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_S25_c4Imp.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_S25_c4Imp.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_S25_c4Imp.ExtendedProperties.Add("ExtDescrizioneOrg", "RS25 Fabbr. strum. ind. -Imp.  (c.4)")
           MyBase.Columns.Add(dcX802_S25_c4Imp)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_S26_c1Num= New DataColumn("X802_S26_c1Num", GetType(System.String), Nothing, MappingType.Element)
           ' RS26 repeats the RS25 pattern column for column: the same types, limits and key
           ' values in the same order, with only the names and descriptions changed.
           Me.dcX802_S26_c1Num.MaxLength = 3
           dcX802_S26_c1Num.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_S26_c1Num.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(3))
           dcX802_S26_c1Num.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_S26_c1Num.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_S26_c1Num.ExtendedProperties.Add("ExtDescrizioneOrg", "RS26 Altri fabb. strum. -Numero(c.1)")
           MyBase.Columns.Add(dcX802_S26_c1Num)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_S26_c2Imp= New DataColumn("X802_S26_c2Imp", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_S26_c2Imp.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_S26_c2Imp.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_S26_c2Imp.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_S26_c2Imp.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_S26_c2Imp.ExtendedProperties.Add("ExtDescrizioneOrg", "RS26 Altri fabb. strum. -Imp.  (c.2)")
           MyBase.Columns.Add(dcX802_S26_c2Imp)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_S26_c3Num= New DataColumn("X802_S26_c3Num", GetType(System.String), Nothing, MappingType.Element)
           Me.dcX802_S26_c3Num.MaxLength = 3
           dcX802_S26_c3Num.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_S26_c3Num.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(3))
           dcX802_S26_c3Num.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_S26_c3Num.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_S26_c3Num.ExtendedProperties.Add("ExtDescrizioneOrg", "RS26 Altri fabb. strum. -Numero(c.3)")
           MyBase.Columns.Add(dcX802_S26_c3Num)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_S26_c4Imp= New DataColumn("X802_S26_c4Imp", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_S26_c4Imp.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_S26_c4Imp.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_S26_c4Imp.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_S26_c4Imp.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_S26_c4Imp.ExtendedProperties.Add("ExtDescrizioneOrg", "RS26 Altri fabb. strum. -Imp.  (c.4)")
           MyBase.Columns.Add(dcX802_S26_c4Imp)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Filler04= New DataColumn("X802_Filler04", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_Filler04 and X802_Filler05 use ExtLenCampoOrg 12 where the earlier fillers use
           ' 10. That is the same 12 carried by most of the H amounts that follow.
           dcX802_Filler04.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Filler04.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_Filler04.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Filler04.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Filler04.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
           MyBase.Columns.Add(dcX802_Filler04)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Filler05= New DataColumn("X802_Filler05", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_Filler05.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Filler05.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_Filler05.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Filler05.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Filler05.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
           MyBase.Columns.Add(dcX802_Filler05)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_EsenteIva= New DataColumn("X802_EsenteIva", GetType(System.Boolean), Nothing, MappingType.Element)
           ' This is the last Boolean column, and it defaults to False through the same conversion
           ' chain. It stands between the two fillers and the H amounts; from X802_VolAff to
           ' X802_AltraIva, each of those amounts uses ExtLenCampoOrg 12.
           Me.dcX802_EsenteIva.DefaultValue = CType(Convert.ChangeType(CType(0,System.Boolean), GetType(System.Boolean)), System.Boolean)
           dcX802_EsenteIva.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(4))
           dcX802_EsenteIva.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(1))
           dcX802_EsenteIva.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_EsenteIva.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_EsenteIva.ExtendedProperties.Add("ExtDescrizioneOrg", "Rigo H22 - Esenzione I.V.A.")
           MyBase.Columns.Add(dcX802_EsenteIva)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_VolAff= New DataColumn("X802_VolAff", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This is the first H amount. Like every Decimal column here, it has no default and no
           ' expression, so it stays DBNull until it is assigned.
           dcX802_VolAff.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_VolAff.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_VolAff.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_VolAff.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_VolAff.ExtendedProperties.Add("ExtDescrizioneOrg", "Rigo H23 - Volume d'affari")
           MyBase.Columns.Add(dcX802_VolAff)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_AltreOp= New DataColumn("X802_AltreOp", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_AltreOp.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_AltreOp.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_AltreOp.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_AltreOp.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_AltreOp.ExtendedProperties.Add("ExtDescrizioneOrg", "Rigo H24 - Altre operazioni")
           MyBase.Columns.Add(dcX802_AltreOp)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_G17_StudiB= New DataColumn("X802_G17_StudiB", GetType(System.Decimal), Nothing, MappingType.Element)
           ' The description carries the same H24 label as X802_AltreOp, but the column name
           ' starts with G17. Names and description labels follow different schemes here, so
           ' neither can be derived from the other.
           dcX802_G17_StudiB.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_G17_StudiB.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_G17_StudiB.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_G17_StudiB.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_G17_StudiB.ExtendedProperties.Add("ExtDescrizioneOrg", "Rigo H24 - Op. da att. di intratt.")
           MyBase.Columns.Add(dcX802_G17_StudiB)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Iva= New DataColumn("X802_Iva", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column is independent of X802_SplitPayment and of the two "di cui" columns after
           ' it. The table does not check that the parts add up to any total.
           dcX802_Iva.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Iva.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_Iva.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Iva.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Iva.ExtendedProperties.Add("ExtDescrizioneOrg", "I.V.A. sulle operazioni imponibili")
           MyBase.Columns.Add(dcX802_Iva)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_SplitPayment= New DataColumn("X802_SplitPayment", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_SplitPayment.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_SplitPayment.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_SplitPayment.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_SplitPayment.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_SplitPayment.ExtendedProperties.Add("ExtDescrizioneOrg", "I.V.A. su operazioni di split payment")
           MyBase.Columns.Add(dcX802_SplitPayment)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_IvaDiCuiAnniPrec= New DataColumn("X802_IvaDiCuiAnniPrec", GetType(System.Decimal), Nothing, MappingType.Element)
           ' This column and X802_IvaDiCuiAnnoCorr hold separate Decimal amounts. A row may set
           ' one and leave the other as DBNull.
           dcX802_IvaDiCuiAnniPrec.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_IvaDiCuiAnniPrec.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_IvaDiCuiAnniPrec.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_IvaDiCuiAnniPrec.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_IvaDiCuiAnniPrec.ExtendedProperties.Add("ExtDescrizioneOrg", "I.V.A. rel. alle op. effettuate in")
           MyBase.Columns.Add(dcX802_IvaDiCuiAnniPrec)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_IvaDiCuiAnnoCorr= New DataColumn("X802_IvaDiCuiAnnoCorr", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_IvaDiCuiAnnoCorr.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_IvaDiCuiAnnoCorr.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_IvaDiCuiAnnoCorr.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_IvaDiCuiAnnoCorr.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_IvaDiCuiAnnoCorr.ExtendedProperties.Add("ExtDescrizioneOrg", "I.V.A. rel. alle op. effettuate nell'")
           MyBase.Columns.Add(dcX802_IvaDiCuiAnnoCorr)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_G19_StudiC= New DataColumn("X802_G19_StudiC", GetType(System.Decimal), Nothing, MappingType.Element)
           ' The name starts with G19 while the description is labelled H26, the same label as
           ' X802_AltraIva, which follows.
           dcX802_G19_StudiC.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_G19_StudiC.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_G19_StudiC.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_G19_StudiC.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_G19_StudiC.ExtendedProperties.Add("ExtDescrizioneOrg", "Rigo H26 - I.V.A. detraibile forf.")
           MyBase.Columns.Add(dcX802_G19_StudiC)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_AltraIva= New DataColumn("X802_AltraIva", GetType(System.Decimal), Nothing, MappingType.Element)
           dcX802_AltraIva.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_AltraIva.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_AltraIva.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_AltraIva.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_AltraIva.ExtendedProperties.Add("ExtDescrizioneOrg", "Rigo H26 - Altra IVA")
           MyBase.Columns.Add(dcX802_AltraIva)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Filler06= New DataColumn("X802_Filler06", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_Filler06 goes back to ExtLenCampoOrg 10 inside the H block, unlike the 12 of the
           ' amounts around it.
           dcX802_Filler06.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Filler06.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_Filler06.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Filler06.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Filler06.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
           MyBase.Columns.Add(dcX802_Filler06)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_H_ValBeniStr= New DataColumn("X802_H_ValBeniStr", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_H_ValBeniStr is the last named amount before the final filler. It uses
           ' ExtLenCampoOrg 12, like the other H amounts.
           dcX802_H_ValBeniStr.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_H_ValBeniStr.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(12))
           dcX802_H_ValBeniStr.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_H_ValBeniStr.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_H_ValBeniStr.ExtendedProperties.Add("ExtDescrizioneOrg", "H01 di cui valore relativo a beni")
           MyBase.Columns.Add(dcX802_H_ValBeniStr)
           '''<summary>
           ''' inizializzazione colonna classe DataColumn
           '''</summary>        
           Me.dcX802_Filler07= New DataColumn("X802_Filler07", GetType(System.Decimal), Nothing, MappingType.Element)
           ' X802_Filler07 is the final column. A column added after it takes the next ordinal and
           ' leaves every existing position unchanged, while one inserted earlier moves all later
           ' columns.
           dcX802_Filler07.ExtendedProperties.Add("ExtTipoCampoOrg", Convert.ToInt32(2))
           dcX802_Filler07.ExtendedProperties.Add("ExtLenCampoOrg", Convert.ToInt32(10))
           dcX802_Filler07.ExtendedProperties.Add("ExtLenDec", Convert.ToInt32(2))
           dcX802_Filler07.ExtendedProperties.Add("ExtTipoValidita", 0)
           dcX802_Filler07.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
           ' After this Add, InitClass returns. Each dc field and its entry in Columns refer to
           ' the same DataColumn object, so a property changed through a field is changed on the
           ' column the table uses.
           MyBase.Columns.Add(dcX802_Filler07)
       
       End Sub
   
#End Region
   
     End Class
End Class

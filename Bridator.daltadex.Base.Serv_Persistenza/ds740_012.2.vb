Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_012DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every field is named "dc" plus the exact column name it is bound to. That naming is the
        ''' only link between the declarations and the strings in InitVars, so a new column needs
        ''' both a field here and a matching line there. A field declared here but never assigned in
        ''' InitVars stays Nothing. Because the fields are WithEvents, each assignment detaches any
        ''' Handles-clause handlers from the previous column and attaches them to the new one.
        ''' Assigning Nothing just drops them.
        ''' </summary>
        Friend WithEvents dcFLAG As System.Data.DataColumn
        
        ''' <summary>
        ''' DatVar and OraVar are two separate columns, declared and bound side by side. Neither is
        ''' derived from the other here, so a caller that needs both has to read both fields.
        ''' </summary>
        Friend WithEvents dcDatVar As System.Data.DataColumn
        
        Friend WithEvents dcOraVar As System.Data.DataColumn
        
        ''' <summary>
        ''' FLAG is in capitals, while FlagEdit and FlagUtiCre are in mixed case. The
        ''' case-insensitive fallback compares whole names, not prefixes. A request for "Flag" can
        ''' therefore still reach FLAG, but a request for "FlagEdit" can never reach it.
        ''' </summary>
        Friend WithEvents dcFlagEdit As System.Data.DataColumn
        
        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are the only names starting with Chiave, so
        ''' StartsWith("Chiave") over the column names returns exactly these two.
        ''' </summary>
        Friend WithEvents dcChiavePadre As System.Data.DataColumn
        
        Friend WithEvents dcChiaveCustom As System.Data.DataColumn
        
        ''' <summary>
        ''' Calc_X, Calc_Vers and Calc_Cam are declared at three separate points in this list, not
        ''' next to each other. A change to the Calc_ set has to find each field on its own.
        ''' </summary>
        Friend WithEvents dcCalc_X As System.Data.DataColumn
        
        Friend WithEvents dcForzaQuadro As System.Data.DataColumn
        
        ''' <summary>
        ''' IniUtiCre is declared here, apart from the UtiCre columns at 401 to 421 and FlagUtiCre
        ''' at 435. Changes to the credit-use columns should take all three places into account.
        ''' </summary>
        Friend WithEvents dcIniUtiCre As System.Data.DataColumn
        
        ''' <summary>
        ''' From here the numbered rows follow the pattern X&lt;number&gt;&lt;suffix&gt;, but not
        ''' every number has every suffix. For example, X5 to X14 have no Cred or MaggCred column.
        ''' X8, X9, X11, X19, X22, X34, X37, X39 and X40 have only Debito, Ecc and Rimb. Numbers 23,
        ''' 24, 28 to 30, 32, 38, 41, 44 to 50 and 54 to 57 have no columns at all. Code that builds
        ''' a name from a number and a suffix gets Nothing for any combination not listed here.
        ''' </summary>
        Friend WithEvents dcX1_ZFU As System.Data.DataColumn
        
        ''' <summary>
        ''' X1_ZFU and X1_AltEccVersSaldo are the only X1 names with an underscore after the number.
        ''' X1Debito and the rest attach the suffix directly. StartsWith("X1_") returns just these
        ''' two, while StartsWith("X1") also returns every X10 to X19 column.
        ''' </summary>
        Friend WithEvents dcX1_AltEccVersSaldo As System.Data.DataColumn
        
        ''' <summary>
        ''' Within a row the suffixes always come in the order Debito, Cred, Ecc, Rimb, Comp,
        ''' MaggCred, then any _Da column. Eleven rows carry all six suffixes: X1 to X4, X15, X16,
        ''' X20, X25, X26, X31 and X36. Of X1 to X4, only X4 has a _Da column.
        ''' </summary>
        Friend WithEvents dcX1Debito As System.Data.DataColumn
        
        ''' <summary>
        ''' Cred appears in 16 rows and MaggCred in 11. For n = 18, "X" &amp; n &amp; "Cred" names
        ''' X18Cred, which exists, but "X" &amp; n &amp; "MaggCred" names a column that is never
        ''' declared, so its lookup yields Nothing.
        ''' </summary>
        Friend WithEvents dcX1Cred As System.Data.DataColumn
        
        Friend WithEvents dcX1Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX1Rimb As System.Data.DataColumn
        
        ''' <summary>
        ''' Comp is absent from ten rows: X8, X9, X11, X19, X22, X34, X37, X39, X40 and X43. X43 is
        ''' the only one of these that has a Cred column.
        ''' </summary>
        Friend WithEvents dcX1Comp As System.Data.DataColumn
        
        Friend WithEvents dcX1MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX2Debito As System.Data.DataColumn
        
        Friend WithEvents dcX2Cred As System.Data.DataColumn
        
        Friend WithEvents dcX2Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX2Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX2Comp As System.Data.DataColumn
        
        Friend WithEvents dcX2MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX3Debito As System.Data.DataColumn
        
        Friend WithEvents dcX3Cred As System.Data.DataColumn
        
        Friend WithEvents dcX3Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX3Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX3Comp As System.Data.DataColumn
        
        ''' <summary>
        ''' Only some rows carry a trailing _Da column: X4_DaLC, X15 and X16 and X18 with _DaRM, X20
        ''' and X21 with _DaRT, X25 to X27 with _DaRW, X31_DaLM and X36_DaRQ. The text after _Da
        ''' differs between rows, so it cannot be derived from the row number.
        ''' </summary>
        Friend WithEvents dcX3MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX4Debito As System.Data.DataColumn
        
        Friend WithEvents dcX4Cred As System.Data.DataColumn
        
        Friend WithEvents dcX4Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX4Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX4Comp As System.Data.DataColumn
        
        Friend WithEvents dcX4MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX4_DaLC As System.Data.DataColumn
        
        ''' <summary>
        ''' X5 to X7, X10, X12 to X14, X17, X33 and X35 have the same four columns, Debito, Ecc,
        ''' Rimb and Comp. That makes ten rows with one shape.
        ''' </summary>
        Friend WithEvents dcX5Debito As System.Data.DataColumn
        
        Friend WithEvents dcX5Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX5Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX5Comp As System.Data.DataColumn
        
        Friend WithEvents dcX6Debito As System.Data.DataColumn
        
        Friend WithEvents dcX6Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX6Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX6Comp As System.Data.DataColumn
        
        Friend WithEvents dcX7Debito As System.Data.DataColumn
        
        Friend WithEvents dcX7Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX7Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX7Comp As System.Data.DataColumn
        
        ''' <summary>
        ''' Between X5 and X14 the shapes alternate without a fixed rule. X8, X9 and X11 have three
        ''' columns, while X10 and X12 to X14 have four. A loop over n from 5 to 14 that reads "X"
        ''' &amp; n &amp; "Comp" gets Nothing for n = 8, 9 and 11.
        ''' </summary>
        Friend WithEvents dcX8Debito As System.Data.DataColumn
        
        Friend WithEvents dcX8Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX8Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX9Debito As System.Data.DataColumn
        
        Friend WithEvents dcX9Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX9Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX10Debito As System.Data.DataColumn
        
        Friend WithEvents dcX10Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX10Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX10Comp As System.Data.DataColumn
        
        Friend WithEvents dcX11Debito As System.Data.DataColumn
        
        Friend WithEvents dcX11Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX11Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX12Debito As System.Data.DataColumn
        
        Friend WithEvents dcX12Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX12Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX12Comp As System.Data.DataColumn
        
        Friend WithEvents dcX13Debito As System.Data.DataColumn
        
        Friend WithEvents dcX13Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX13Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX13Comp As System.Data.DataColumn
        
        Friend WithEvents dcX14Debito As System.Data.DataColumn
        
        Friend WithEvents dcX14Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX14Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX14Comp As System.Data.DataColumn
        
        ''' <summary>
        ''' X15 and X16 have the same seven columns, ending in _DaRM. X18 also ends in _DaRM but has
        ''' no MaggCred, so its row is one column shorter.
        ''' </summary>
        Friend WithEvents dcX15Debito As System.Data.DataColumn
        
        Friend WithEvents dcX15Cred As System.Data.DataColumn
        
        Friend WithEvents dcX15Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX15Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX15Comp As System.Data.DataColumn
        
        Friend WithEvents dcX15MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX15_DaRM As System.Data.DataColumn
        
        Friend WithEvents dcX16Debito As System.Data.DataColumn
        
        Friend WithEvents dcX16Cred As System.Data.DataColumn
        
        Friend WithEvents dcX16Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX16Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX16Comp As System.Data.DataColumn
        
        Friend WithEvents dcX16MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX16_DaRM As System.Data.DataColumn
        
        ''' <summary>
        ''' X17 lies between the _DaRM rows X16 and X18, but it has neither Cred nor a _Da column.
        ''' </summary>
        Friend WithEvents dcX17Debito As System.Data.DataColumn
        
        Friend WithEvents dcX17Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX17Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX17Comp As System.Data.DataColumn
        
        Friend WithEvents dcX18Debito As System.Data.DataColumn
        
        Friend WithEvents dcX18Cred As System.Data.DataColumn
        
        Friend WithEvents dcX18Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX18Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX18Comp As System.Data.DataColumn
        
        Friend WithEvents dcX18_DaRM As System.Data.DataColumn
        
        Friend WithEvents dcX19Debito As System.Data.DataColumn
        
        Friend WithEvents dcX19Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX19Rimb As System.Data.DataColumn
        
        ''' <summary>
        ''' X20 and X21 both end in _DaRT, but only X20 has MaggCred. Iterating over the _DaRT rows
        ''' and reading MaggCred gives Nothing for X21.
        ''' </summary>
        Friend WithEvents dcX20Debito As System.Data.DataColumn
        
        Friend WithEvents dcX20Cred As System.Data.DataColumn
        
        Friend WithEvents dcX20Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX20Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX20Comp As System.Data.DataColumn
        
        Friend WithEvents dcX20MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX20_DaRT As System.Data.DataColumn
        
        Friend WithEvents dcX21Debito As System.Data.DataColumn
        
        Friend WithEvents dcX21Cred As System.Data.DataColumn
        
        Friend WithEvents dcX21Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX21Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX21Comp As System.Data.DataColumn
        
        Friend WithEvents dcX21_DaRT As System.Data.DataColumn
        
        Friend WithEvents dcX22Debito As System.Data.DataColumn
        
        Friend WithEvents dcX22Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX22Rimb As System.Data.DataColumn
        
        ''' <summary>
        ''' X25 to X27 all end in _DaRW. X25 and X26 have seven columns each, while X27 has six
        ''' because it has no MaggCred.
        ''' </summary>
        Friend WithEvents dcX25Debito As System.Data.DataColumn
        
        Friend WithEvents dcX25Cred As System.Data.DataColumn
        
        Friend WithEvents dcX25Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX25Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX25Comp As System.Data.DataColumn
        
        Friend WithEvents dcX25MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX25_DaRW As System.Data.DataColumn
        
        Friend WithEvents dcX26Debito As System.Data.DataColumn
        
        Friend WithEvents dcX26Cred As System.Data.DataColumn
        
        Friend WithEvents dcX26Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX26Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX26Comp As System.Data.DataColumn
        
        Friend WithEvents dcX26MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX26_DaRW As System.Data.DataColumn
        
        Friend WithEvents dcX27Debito As System.Data.DataColumn
        
        Friend WithEvents dcX27Cred As System.Data.DataColumn
        
        Friend WithEvents dcX27Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX27Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX27Comp As System.Data.DataColumn
        
        Friend WithEvents dcX27_DaRW As System.Data.DataColumn
        
        ''' <summary>
        ''' X31 is a full seven-column row. Its _DaLM tail appears in no other row.
        ''' </summary>
        Friend WithEvents dcX31Debito As System.Data.DataColumn
        
        Friend WithEvents dcX31Cred As System.Data.DataColumn
        
        Friend WithEvents dcX31Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX31Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX31Comp As System.Data.DataColumn
        
        Friend WithEvents dcX31MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX31_DaLM As System.Data.DataColumn
        
        ''' <summary>
        ''' X33 to X40 mix three shapes. X33 and X35 have four columns; X34, X37, X39 and X40 have
        ''' three; X36 is a full seven-column row ending in _DaRQ. With no X38 columns, X39 comes
        ''' directly after X37.
        ''' </summary>
        Friend WithEvents dcX33Debito As System.Data.DataColumn
        
        Friend WithEvents dcX33Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX33Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX33Comp As System.Data.DataColumn
        
        Friend WithEvents dcX34Debito As System.Data.DataColumn
        
        Friend WithEvents dcX34Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX34Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX35Debito As System.Data.DataColumn
        
        Friend WithEvents dcX35Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX35Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX35Comp As System.Data.DataColumn
        
        Friend WithEvents dcX36Debito As System.Data.DataColumn
        
        Friend WithEvents dcX36Cred As System.Data.DataColumn
        
        Friend WithEvents dcX36Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX36Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX36Comp As System.Data.DataColumn
        
        Friend WithEvents dcX36MaggCred As System.Data.DataColumn
        
        Friend WithEvents dcX36_DaRQ As System.Data.DataColumn
        
        Friend WithEvents dcX37Debito As System.Data.DataColumn
        
        Friend WithEvents dcX37Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX37Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX39Debito As System.Data.DataColumn
        
        Friend WithEvents dcX39Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX39Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX40Debito As System.Data.DataColumn
        
        Friend WithEvents dcX40Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX40Rimb As System.Data.DataColumn
        
        ''' <summary>
        ''' X42 has only Cred and Comp, with no Debito, Ecc or Rimb. Lookups that assume every row
        ''' has Debito get Nothing for this one.
        ''' </summary>
        Friend WithEvents dcX42Cred As System.Data.DataColumn
        
        Friend WithEvents dcX42Comp As System.Data.DataColumn
        
        ''' <summary>
        ''' X43 is the only row with Debito and Cred but neither Comp nor MaggCred. It is also the
        ''' last row with Debito, since no column declared after it carries that suffix.
        ''' </summary>
        Friend WithEvents dcX43Debito As System.Data.DataColumn
        
        Friend WithEvents dcX43Cred As System.Data.DataColumn
        
        Friend WithEvents dcX43Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX43Rimb As System.Data.DataColumn
        
        ''' <summary>
        ''' X51 to X53 use Imp where earlier rows use Debito and Cred. X52 alone adds Trib. A loop
        ''' over the earlier suffix set finds only Ecc, Rimb and Comp in these rows.
        ''' </summary>
        Friend WithEvents dcX51Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX51Imp As System.Data.DataColumn
        
        Friend WithEvents dcX51Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX51Comp As System.Data.DataColumn
        
        Friend WithEvents dcX52Trib As System.Data.DataColumn
        
        Friend WithEvents dcX52Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX52Imp As System.Data.DataColumn
        
        Friend WithEvents dcX52Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX52Comp As System.Data.DataColumn
        
        Friend WithEvents dcX53Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX53Imp As System.Data.DataColumn
        
        Friend WithEvents dcX53Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX53Comp As System.Data.DataColumn
        
        Friend WithEvents dcSezIITotComp As System.Data.DataColumn
        
        Friend WithEvents dcNumRighi_SezII As System.Data.DataColumn
        
        ''' <summary>
        ''' The UtiCre columns are all declared together and bound in the same order in InitVars.
        ''' UtiCreAltri_I and UtiCreAltri_III are the only ones with a trailing section marker, and
        ''' there is no UtiCreAltri_II.
        ''' </summary>
        Friend WithEvents dcUtiCreIrpef As System.Data.DataColumn
        
        Friend WithEvents dcUtiCreCedSecca As System.Data.DataColumn
        
        Friend WithEvents dcUtiCreQuaRM As System.Data.DataColumn
        
        ''' <summary>
        ''' UtiCreQuaRM is a prefix of UtiCreQuaRMXVII, so StartsWith("UtiCreQuaRM") returns both.
        ''' Only an exact name comparison tells them apart.
        ''' </summary>
        Friend WithEvents dcUtiCreQuaRMXVII As System.Data.DataColumn
        
        Friend WithEvents dcUtiCreIVIE As System.Data.DataColumn
        
        Friend WithEvents dcUtiCreIVAFE As System.Data.DataColumn
        
        Friend WithEvents dcUtiCreCripto As System.Data.DataColumn
        
        Friend WithEvents dcUtiCreContrMin As System.Data.DataColumn
        
        Friend WithEvents dcUtiCreQuaRQ As System.Data.DataColumn
        
        Friend WithEvents dcUtiCreAltri_I As System.Data.DataColumn
        
        ''' <summary>
        ''' UtiCreAltri_I is likewise a prefix of UtiCreAltri_III. A prefix match on the shorter
        ''' name returns both columns.
        ''' </summary>
        Friend WithEvents dcUtiCreAltri_III As System.Data.DataColumn
        
        Friend WithEvents dcModCompInt As System.Data.DataColumn
        
        Friend WithEvents dcCalc_Vers As System.Data.DataColumn
        
        ''' <summary>
        ''' TotCreF24_RX, TotCreF24_RR and TotCreRitRiat are separate columns from TotCreF24.
        ''' Nothing in this class links their values, so keeping them consistent is up to the code
        ''' that writes them.
        ''' </summary>
        Friend WithEvents dcTotCreF24_RX As System.Data.DataColumn
        
        Friend WithEvents dcTotCreF24_RR As System.Data.DataColumn
        
        Friend WithEvents dcTotCreRitRiat As System.Data.DataColumn
        
        Friend WithEvents dcTotCreF24 As System.Data.DataColumn
        
        Friend WithEvents dcFlagUtiCre As System.Data.DataColumn
        
        ''' <summary>
        ''' Irpef is the bare name, and many other columns contain it: Acc1Irpef, Acc2Irpef,
        ''' UtiCreIrpef, the SalIrpef and Ac1/Ac2 Irpef columns of the P and D sets, and the three
        ''' MaggIrpefCPB columns. Contains("Irpef") returns far more than this one column.
        ''' </summary>
        Friend WithEvents dcIrpef As System.Data.DataColumn
        
        Friend WithEvents dcAddReg As System.Data.DataColumn
        
        Friend WithEvents dcAddCom As System.Data.DataColumn
        
        Friend WithEvents dcAddComRV17 As System.Data.DataColumn
        
        ''' <summary>
        ''' Acc1Irpef is the only name starting with Acc1. The P and D sets write the same stem as
        ''' Ac1IrpefP and Ac1IrpefD, so inserting a P or D suffix into Acc1Irpef never gives a
        ''' declared name.
        ''' </summary>
        Friend WithEvents dcAcc1Irpef As System.Data.DataColumn
        
        Friend WithEvents dcSostB11 As System.Data.DataColumn
        
        ''' <summary>
        ''' SostRC is a prefix of SostRC16, so StartsWith("SostRC") returns both columns.
        ''' </summary>
        Friend WithEvents dcSostRC As System.Data.DataColumn
        
        Friend WithEvents dcSostRC16 As System.Data.DataColumn
        
        ''' <summary>
        ''' IAccDaVers and IIAccDaVers, at 631, are separate columns. Neither is bound to the other
        ''' here, so each must be read and written on its own.
        ''' </summary>
        Friend WithEvents dcIAccDaVers As System.Data.DataColumn
        
        ''' <summary>
        ''' IvsReddMin and IvsReddMinCol mark their variant with Col, while SaldIvsC and IRatIvsC
        ''' use a single trailing C. Appending C to IvsReddMin gives IvsReddMinC, which is not
        ''' declared.
        ''' </summary>
        Friend WithEvents dcIvsReddMin As System.Data.DataColumn
        
        Friend WithEvents dcIvsReddMinCol As System.Data.DataColumn
        
        Friend WithEvents dcSaldIvs As System.Data.DataColumn
        
        Friend WithEvents dcIRatIvs As System.Data.DataColumn
        
        Friend WithEvents dcSaldIvsC As System.Data.DataColumn
        
        Friend WithEvents dcIRatIvsC As System.Data.DataColumn
        
        Friend WithEvents dcSaldCon As System.Data.DataColumn
        
        Friend WithEvents dcIRatCon As System.Data.DataColumn
        
        Friend WithEvents dcContrLavAutSport As System.Data.DataColumn
        
        Friend WithEvents dcSostLM46 As System.Data.DataColumn
        
        Friend WithEvents dcSostM31 As System.Data.DataColumn
        
        Friend WithEvents dcSostM32 As System.Data.DataColumn
        
        Friend WithEvents dcSostM33 As System.Data.DataColumn
        
        ''' <summary>
        ''' SostM62, SostM82 and SostM91 also start with SostM, as do SostM_SezIIB and SostMX_Nov.
        ''' StartsWith("SostM") returns eleven columns, gathered from three points in this list.
        ''' </summary>
        Friend WithEvents dcSostM62 As System.Data.DataColumn
        
        Friend WithEvents dcSostM82 As System.Data.DataColumn
        
        Friend WithEvents dcSostM91 As System.Data.DataColumn
        
        Friend WithEvents dcSostM37 As System.Data.DataColumn
        
        ''' <summary>
        ''' SostM37 has both an _IAcc and an _IIAcc column, the latter declared at 633. Any change
        ''' to the first should be checked against the second.
        ''' </summary>
        Friend WithEvents dcSostM37_IAcc As System.Data.DataColumn
        
        Friend WithEvents dcSostM_SezIIB As System.Data.DataColumn
        
        ''' <summary>
        ''' SostT64, SostT74, SostT90 and SostT116_2 are the four names starting with SostT, and
        ''' SostT116_2 is declared well below the other three. ImpSost25_T116_3 shares the T116 part
        ''' but not the prefix.
        ''' </summary>
        Friend WithEvents dcSostT64 As System.Data.DataColumn
        
        Friend WithEvents dcSostT74 As System.Data.DataColumn
        
        Friend WithEvents dcSostT90 As System.Data.DataColumn
        
        Friend WithEvents dcSostQ5 As System.Data.DataColumn
        
        Friend WithEvents dcSostQ14 As System.Data.DataColumn
        
        Friend WithEvents dcPlusvTR5 As System.Data.DataColumn
        
        ''' <summary>
        ''' IAccRM_IIC and IIAccRM_IIC differ only by the extra leading I. Contains("IAccRM_IIC")
        ''' matches both, because the second name contains the first. StartsWith or an exact
        ''' comparison is needed to pick one.
        ''' </summary>
        Friend WithEvents dcIAccRM_IIC As System.Data.DataColumn
        
        Friend WithEvents dcSostCPBCP1 As System.Data.DataColumn
        
        Friend WithEvents dcSostCPBCP3 As System.Data.DataColumn
        
        Friend WithEvents dcSostCPBTot As System.Data.DataColumn
        
        Friend WithEvents dcSostForfCPBTot As System.Data.DataColumn
        
        Friend WithEvents dcAcc20_RM As System.Data.DataColumn
        
        Friend WithEvents dcAcc20_TR As System.Data.DataColumn
        
        Friend WithEvents dcAcc20 As System.Data.DataColumn
        
        Friend WithEvents dcImpostaM As System.Data.DataColumn
        
        Friend WithEvents dcImpostaAddM As System.Data.DataColumn
        
        Friend WithEvents dcImpM35 As System.Data.DataColumn
        
        Friend WithEvents dcImpFrontalieriSviM As System.Data.DataColumn
        
        Friend WithEvents dcImpM63 As System.Data.DataColumn
        
        Friend WithEvents dcSostW6 As System.Data.DataColumn
        
        ''' <summary>
        ''' The first-advance variants of W6, W7 and W8 are named SostW6_IAcc and so on. The
        ''' second-advance counterparts at 621 to 625 are named IIAccRW6, IIAccRW7 and IIAccRW8, not
        ''' SostW6_IIAcc. Only M37 follows the _IAcc/_IIAcc suffix pattern in both places.
        ''' </summary>
        Friend WithEvents dcSostW6_IAcc As System.Data.DataColumn
        
        Friend WithEvents dcSostW7 As System.Data.DataColumn
        
        Friend WithEvents dcSostW7_IAcc As System.Data.DataColumn
        
        Friend WithEvents dcSostW8 As System.Data.DataColumn
        
        Friend WithEvents dcSostW8_IAcc As System.Data.DataColumn
        
        ''' <summary>
        ''' The DirCam columns are in two places: DirCamPrinc, DirCamUniLoc and DirCamTot here, and
        ''' DirCamDovuto, DirCamVers, DirCamVersSede and DirCamDovLoc from 725 on. NumUniLoc, at
        ''' 741, sits between them. Changes to one group should be checked against the other.
        ''' </summary>
        Friend WithEvents dcDirCamPrinc As System.Data.DataColumn
        
        Friend WithEvents dcDirCamUniLoc As System.Data.DataColumn
        
        Friend WithEvents dcDirCamTot As System.Data.DataColumn
        
        Friend WithEvents dcIvaISAE As System.Data.DataColumn
        
        Friend WithEvents dcIvaISAF As System.Data.DataColumn
        
        Friend WithEvents dcIvaISAG As System.Data.DataColumn
        
        Friend WithEvents dcIvaISA As System.Data.DataColumn
        
        Friend WithEvents dcSostQ29 As System.Data.DataColumn
        
        ''' <summary>
        ''' Q49 has no bare SostQ49 column. Its two columns carry _Sal and _IAcc, and SostQ98 and
        ''' DataSostQ98 are declared between them.
        ''' </summary>
        Friend WithEvents dcSostQ49_Sal As System.Data.DataColumn
        
        Friend WithEvents dcSostQ98 As System.Data.DataColumn
        
        Friend WithEvents dcDataSostQ98 As System.Data.DataColumn
        
        Friend WithEvents dcSostQ49_IAcc As System.Data.DataColumn
        
        ''' <summary>
        ''' ContrMin appears in three names: UtiCreContrMin, IAccContrMin and IIAccContrMin.
        ''' Contains("IAccContrMin") matches both of the last two, because IIAccContrMin contains
        ''' it.
        ''' </summary>
        Friend WithEvents dcIAccContrMin As System.Data.DataColumn
        
        Friend WithEvents dcImpGiovaniAgricM As System.Data.DataColumn
        
        ''' <summary>
        ''' The ImpSost columns are spread over three places: 571 to 603, the two columns at 639 and
        ''' 641, and 651 to 703. A search or loop over all ImpSost columns has to cover all three.
        ''' The same two-digit prefix, such as 23, appears in more than one of these places.
        ''' </summary>
        Friend WithEvents dcImpSost21_Q14_5 As System.Data.DataColumn
        
        ''' <summary>
        ''' The number after ImpSost runs from 21 to 25. ImpSost21 has only _5 variants, and every
        ''' ImpSost25 column sits in the final group, so a search limited to the earlier ImpSost
        ''' declarations finds no ImpSost25 name.
        ''' </summary>
        Friend WithEvents dcImpSost21_TR5_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost22_Q14_4 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost22_TR5_4 As System.Data.DataColumn
        
        ''' <summary>
        ''' Most ImpSost names split on underscores into three parts: the ImpSost number, a middle
        ''' part and a trailing digit. ImpSost24_M_SezX_3, ImpSost25_RM_SezX_3 and
        ''' ImpSost24_Q19_3_Rid split into four parts. For the _Rid name the last part is Rid, not a
        ''' digit.
        ''' </summary>
        Friend WithEvents dcImpSost23_TR5_3 As System.Data.DataColumn
        
        ''' <summary>
        ''' Q92 and Q93 appear only under ImpSost23. Each has _3, _5 and _6 and no _4, so a loop
        ''' over digits 3 to 6 gets Nothing at 4 for both.
        ''' </summary>
        Friend WithEvents dcImpSost23_Q92_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost23_Q92_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost23_Q93_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost23_Q93_5 As System.Data.DataColumn
        
        ''' <summary>
        ''' Q14 columns exist for 21 with _5, 22 with _4 and _5, 23 with _3 to _5, and 24 and 25
        ''' with _2 to _5. That makes 14 columns: 4 in this first group and 10 in the last.
        ''' ImpSost24_Q14_2 is here, for example, while ImpSost24_Q14_3 is in the last group.
        ''' Contains("Q14") also returns SostQ14, for 15.
        ''' </summary>
        Friend WithEvents dcImpSost23_Q14_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost23_Q19_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Q14_2 As System.Data.DataColumn
        
        ''' <summary>
        ''' The Q19 names are ImpSost23_Q19_3, ImpSost24_Q19_2, ImpSost24_Q19_3 and
        ''' ImpSost24_Q19_3_Rid. StartsWith("ImpSost24_Q19_3") returns the last two, so code that
        ''' wants the plain one must compare the whole name.
        ''' </summary>
        Friend WithEvents dcImpSost24_Q19_2 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_TR5_2 As System.Data.DataColumn
        
        ''' <summary>
        ''' ImpSost24_T105_3 and ImpSost24_Cripto_3 are the only ImpSost names with T105 or Cripto
        ''' in the middle. Contains("Cripto") also returns UtiCreCripto.
        ''' </summary>
        Friend WithEvents dcImpSost24_T105_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Cripto_3 As System.Data.DataColumn
        
        ''' <summary>
        ''' ImpSost24_M_SezX_3 and ImpSost25_RM_SezX_3 differ in the part before SezX as well as in
        ''' the number. Changing 24 to 25 in the first name gives ImpSost25_M_SezX_3, which is not
        ''' declared.
        ''' </summary>
        Friend WithEvents dcImpSost24_M_SezX_3 As System.Data.DataColumn
        
        ''' <summary>
        ''' TotSaldo, TotCreDimI and TotVersI here, and TotIIAcc, TotCreDimII, TotVersII and
        ''' TotDovuto from 643 on, are plain columns. This class stores no formula among them.
        ''' </summary>
        Friend WithEvents dcTotSaldo As System.Data.DataColumn
        
        Friend WithEvents dcTotCreDimI As System.Data.DataColumn
        
        Friend WithEvents dcTotVersI As System.Data.DataColumn
        
        Friend WithEvents dcAcc2Irpef As System.Data.DataColumn
        
        Friend WithEvents dcAcc2RatIvs As System.Data.DataColumn
        
        Friend WithEvents dcAcc2RatIvsC As System.Data.DataColumn
        
        Friend WithEvents dcAcc2RatCon As System.Data.DataColumn
        
        Friend WithEvents dcIIAccRM_IIC As System.Data.DataColumn
        
        Friend WithEvents dcIIAccRW6 As System.Data.DataColumn
        
        Friend WithEvents dcIIAccRW7 As System.Data.DataColumn
        
        Friend WithEvents dcIIAccRW8 As System.Data.DataColumn
        
        ''' <summary>
        ''' The TassaEtica part of IIAccTassaEtica appears in no other column name, so it has no
        ''' IAcc or _IAcc partner to pair with.
        ''' </summary>
        Friend WithEvents dcIIAccTassaEtica As System.Data.DataColumn
        
        Friend WithEvents dcIIAccContrMin As System.Data.DataColumn
        
        Friend WithEvents dcIIAccDaVers As System.Data.DataColumn
        
        Friend WithEvents dcSostM37_IIAcc As System.Data.DataColumn
        
        Friend WithEvents dcSostMX_Nov As System.Data.DataColumn
        
        Friend WithEvents dcSostT116_2 As System.Data.DataColumn
        
        ''' <summary>
        ''' ImpSost23_Q92_6 and ImpSost23_Q93_6 sit here, apart from the other ImpSost23 columns at
        ''' 579 to 591 and 655 to 661.
        ''' </summary>
        Friend WithEvents dcImpSost23_Q92_6 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost23_Q93_6 As System.Data.DataColumn
        
        Friend WithEvents dcTotIIAcc As System.Data.DataColumn
        
        Friend WithEvents dcTotCreDimII As System.Data.DataColumn
        
        Friend WithEvents dcTotVersII As System.Data.DataColumn
        
        ''' <summary>
        ''' EndsWith("Dovuto") returns TotDovuto and DirCamDovuto. DirCamDovLoc uses the shorter Dov
        ''' and is not matched.
        ''' </summary>
        Friend WithEvents dcTotDovuto As System.Data.DataColumn
        
        Friend WithEvents dcImpSost22_Q14_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost22_Tass_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost23_Q14_4 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost23_Q14_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost23_Tass_4 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost23_Tass_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Q14_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Q14_4 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Q14_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Q19_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Q19_3_Rid As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Tass_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Tass_4 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost24_Tass_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Q14_2 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Q14_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Q14_4 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Q14_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Q29_2 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Q29_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Q29_4 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Tass_2 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Tass_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Tass_4 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_Tass_5 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_RM_SezX_3 As System.Data.DataColumn
        
        Friend WithEvents dcImpSost25_T116_3 As System.Data.DataColumn
        
        Friend WithEvents dcAnnotazioni As System.Data.DataColumn
        
        Friend WithEvents dcCalc_Cam As System.Data.DataColumn
        
        Friend WithEvents dcTipoSez As System.Data.DataColumn
        
        Friend WithEvents dcIscritto As System.Data.DataColumn
        
        Friend WithEvents dcIscrittoREA As System.Data.DataColumn
        
        Friend WithEvents dcCodEnteLoc As System.Data.DataColumn
        
        ''' <summary>
        ''' StartsWith("Tipo") returns TipoSez, TipoCateg and TipoSogg. TipoSez is separated from
        ''' the other two by Iscritto, IscrittoREA and CodEnteLoc.
        ''' </summary>
        Friend WithEvents dcTipoCateg As System.Data.DataColumn
        
        Friend WithEvents dcTipoSogg As System.Data.DataColumn
        
        Friend WithEvents dcConfFatt As System.Data.DataColumn
        
        ''' <summary>
        ''' E_Fatturato is the only name made of a single letter followed directly by an underscore.
        ''' ConfFatt shares only the Fatt part with it.
        ''' </summary>
        Friend WithEvents dcE_Fatturato As System.Data.DataColumn
        
        Friend WithEvents dcDirCamDovuto As System.Data.DataColumn
        
        Friend WithEvents dcPagato As System.Data.DataColumn
        
        Friend WithEvents dcDirCamVers As System.Data.DataColumn
        
        ''' <summary>
        ''' DirAnnuo is a prefix of DirAnnuoTot, so StartsWith("DirAnnuo") returns both. Neither of
        ''' them starts with DirCam.
        ''' </summary>
        Friend WithEvents dcDirAnnuo As System.Data.DataColumn
        
        Friend WithEvents dcDirAnnuoTot As System.Data.DataColumn
        
        ''' <summary>
        ''' PercMagg and ImpMagg end in Magg, the four CPB Magg columns start with it, and the
        ''' eleven XnMaggCred columns carry it in the middle. Contains("Magg") returns 17 columns.
        ''' MagIvaStudiD has a single g and is not among them.
        ''' </summary>
        Friend WithEvents dcPercMagg As System.Data.DataColumn
        
        Friend WithEvents dcImpMagg As System.Data.DataColumn
        
        ''' <summary>
        ''' DirCamVers is a prefix of DirCamVersSede, so StartsWith("DirCamVers") returns both
        ''' columns.
        ''' </summary>
        Friend WithEvents dcDirCamVersSede As System.Data.DataColumn
        
        ''' <summary>
        ''' NumUniLoc, NumRighi_SezII and NumModSezIV are the three names starting with Num.
        ''' DirCamUniLoc shares the UniLoc part with NumUniLoc but not the prefix.
        ''' </summary>
        Friend WithEvents dcNumUniLoc As System.Data.DataColumn
        
        Friend WithEvents dcDirCamDovLoc As System.Data.DataColumn
        
        ''' <summary>
        ''' The P columns and the D columns from 803 on form two parallel sets built by changing
        ''' only the last letter. The D set has three extra columns with no P partner: IvaParamD,
        ''' IvaStudiD and MagIvaStudiD. Code that pairs the two sets field by field must skip those
        ''' three.
        ''' </summary>
        Friend WithEvents dcSalIrpefP As System.Data.DataColumn
        
        Friend WithEvents dcAddRegP As System.Data.DataColumn
        
        Friend WithEvents dcAddComP As System.Data.DataColumn
        
        ''' <summary>
        ''' AccAddComP is written with Acc, two c's, while every other advance column in this set
        ''' uses Ac1 or Ac2. Its D partner, AccAddComD, is spelled the same way, and
        ''' StartsWith("Ac1") or StartsWith("Ac2") misses both.
        ''' </summary>
        Friend WithEvents dcAccAddComP As System.Data.DataColumn
        
        Friend WithEvents dcSalIrapP As System.Data.DataColumn
        
        Friend WithEvents dcAc1IrpefP As System.Data.DataColumn
        
        Friend WithEvents dcAc1IrapP As System.Data.DataColumn
        
        Friend WithEvents dcIvsTitP As System.Data.DataColumn
        
        ''' <summary>
        ''' IvsTit and IvsCol each have a bare column plus Sal, Ac1 and Ac2 variants.
        ''' Contains("IvsTit") returns eight columns across the P and D sets: IvsTit, SalIvsTit,
        ''' Ac1IvsTit and Ac2IvsTit in each set.
        ''' </summary>
        Friend WithEvents dcIvsColP As System.Data.DataColumn
        
        Friend WithEvents dcSalIvsTitP As System.Data.DataColumn
        
        Friend WithEvents dcAc1IvsTitP As System.Data.DataColumn
        
        Friend WithEvents dcSalIvsColP As System.Data.DataColumn
        
        Friend WithEvents dcAc1IvsColP As System.Data.DataColumn
        
        Friend WithEvents dcSalContPrevP As System.Data.DataColumn
        
        Friend WithEvents dcAc1ContPrevP As System.Data.DataColumn
        
        Friend WithEvents dcSalAltreImpP As System.Data.DataColumn
        
        Friend WithEvents dcTotSalP As System.Data.DataColumn
        
        Friend WithEvents dcTotCreDimIP As System.Data.DataColumn
        
        Friend WithEvents dcTotVersIP As System.Data.DataColumn
        
        ''' <summary>
        ''' This set spells the advance columns Ac1 and Ac2, with one c, while the main block uses
        ''' Acc1Irpef and Acc2Irpef. Swapping a suffix onto the main-block name gives Acc2IrpefP,
        ''' which does not exist, so the lookup returns Nothing.
        ''' </summary>
        Friend WithEvents dcAc2IrpefP As System.Data.DataColumn
        
        Friend WithEvents dcAc2IrapP As System.Data.DataColumn
        
        Friend WithEvents dcAc2IvsTitP As System.Data.DataColumn
        
        Friend WithEvents dcAc2IvsColP As System.Data.DataColumn
        
        Friend WithEvents dcAc2ContPrevP As System.Data.DataColumn
        
        Friend WithEvents dcAc2AltreImpP As System.Data.DataColumn
        
        Friend WithEvents dcTotAccIIP As System.Data.DataColumn
        
        Friend WithEvents dcTotCreDimIIP As System.Data.DataColumn
        
        Friend WithEvents dcTotVersIIP As System.Data.DataColumn
        
        ''' <summary>
        ''' TotVersP has nothing between Vers and P, unlike TotVersIP and TotVersIIP.
        ''' StartsWith("TotVers") returns eight columns: TotVersI, TotVersII and the three P and
        ''' three D totals.
        ''' </summary>
        Friend WithEvents dcTotVersP As System.Data.DataColumn
        
        Friend WithEvents dcSalIrpefD As System.Data.DataColumn
        
        Friend WithEvents dcAddRegD As System.Data.DataColumn
        
        Friend WithEvents dcAddComD As System.Data.DataColumn
        
        Friend WithEvents dcAccAddComD As System.Data.DataColumn
        
        Friend WithEvents dcSalIrapD As System.Data.DataColumn
        
        Friend WithEvents dcAc1IrpefD As System.Data.DataColumn
        
        Friend WithEvents dcAc1IrapD As System.Data.DataColumn
        
        Friend WithEvents dcIvaParamD As System.Data.DataColumn
        
        Friend WithEvents dcIvaStudiD As System.Data.DataColumn
        
        Friend WithEvents dcMagIvaStudiD As System.Data.DataColumn
        
        Friend WithEvents dcIvsTitD As System.Data.DataColumn
        
        Friend WithEvents dcIvsColD As System.Data.DataColumn
        
        Friend WithEvents dcSalIvsTitD As System.Data.DataColumn
        
        Friend WithEvents dcAc1IvsTitD As System.Data.DataColumn
        
        Friend WithEvents dcSalIvsColD As System.Data.DataColumn
        
        Friend WithEvents dcAc1IvsColD As System.Data.DataColumn
        
        Friend WithEvents dcSalContPrevD As System.Data.DataColumn
        
        Friend WithEvents dcAc1ContPrevD As System.Data.DataColumn
        
        Friend WithEvents dcSalAltreImpD As System.Data.DataColumn
        
        Friend WithEvents dcTotSalD As System.Data.DataColumn
        
        Friend WithEvents dcTotCreDimID As System.Data.DataColumn
        
        Friend WithEvents dcTotVersID As System.Data.DataColumn
        
        Friend WithEvents dcAc2IrpefD As System.Data.DataColumn
        
        Friend WithEvents dcAc2IrapD As System.Data.DataColumn
        
        Friend WithEvents dcAc2IvsTitD As System.Data.DataColumn
        
        Friend WithEvents dcAc2IvsColD As System.Data.DataColumn
        
        Friend WithEvents dcAc2ContPrevD As System.Data.DataColumn
        
        Friend WithEvents dcAc2AltreImpD As System.Data.DataColumn
        
        Friend WithEvents dcTotAccIID As System.Data.DataColumn
        
        Friend WithEvents dcTotCreDimIID As System.Data.DataColumn
        
        Friend WithEvents dcTotVersIID As System.Data.DataColumn
        
        Friend WithEvents dcTotVersD As System.Data.DataColumn
        
        ''' <summary>
        ''' Calcolo_CS uses the full word, unlike Calc_X, Calc_Vers and Calc_Cam. A search for
        ''' "Calc_" misses it.
        ''' </summary>
        Friend WithEvents dcCalcolo_CS As System.Data.DataColumn
        
        ''' <summary>
        ''' The three DicOrig columns line up with the three _CS columns that follow. Here the name
        ''' reads SaldoIrpef, not SalIrpef as in the P and D sets, so building one name from the
        ''' other does not work.
        ''' </summary>
        Friend WithEvents dcSaldoIrpefDicOrig As System.Data.DataColumn
        
        Friend WithEvents dcAddComDicOrig As System.Data.DataColumn
        
        Friend WithEvents dcAddRegDicOrig As System.Data.DataColumn
        
        Friend WithEvents dcSaldoIrpef_CS As System.Data.DataColumn
        
        Friend WithEvents dcAddCom_CS As System.Data.DataColumn
        
        Friend WithEvents dcAddReg_CS As System.Data.DataColumn
        
        Friend WithEvents dcTotImpSost_CS As System.Data.DataColumn
        
        Friend WithEvents dcTotImpReg_CS As System.Data.DataColumn
        
        Friend WithEvents dcTotImpBol_CS As System.Data.DataColumn
        
        ''' <summary>
        ''' AltriImp1, AltriImp2, Totale1 and Totale2 are four separate columns. Totale1 is declared
        ''' after both AltriImp columns, and no value among them is derived from another here.
        ''' </summary>
        Friend WithEvents dcAltriImp1 As System.Data.DataColumn
        
        Friend WithEvents dcAltriImp2 As System.Data.DataColumn
        
        Friend WithEvents dcTotale1 As System.Data.DataColumn
        
        Friend WithEvents dcTotale2 As System.Data.DataColumn
        
        Friend WithEvents dcRispImposta As System.Data.DataColumn
        
        Friend WithEvents dcApplOpzione As System.Data.DataColumn
        
        Friend WithEvents dcPrato As System.Data.DataColumn
        
        Friend WithEvents dcCreRit_RF As System.Data.DataColumn
        
        Friend WithEvents dcCreRit_RG As System.Data.DataColumn
        
        Friend WithEvents dcCreRit_RD As System.Data.DataColumn
        
        ''' <summary>
        ''' Row X58 is declared here, far from X51 to X53, and has a different shape: Ecc, CompF24,
        ''' Rit, Rimb and Comp, with no Debito or Cred. Anything that walks the X block above in
        ''' order will not reach it.
        ''' </summary>
        Friend WithEvents dcX58Ecc As System.Data.DataColumn
        
        Friend WithEvents dcX58CompF24 As System.Data.DataColumn
        
        Friend WithEvents dcX58Rit As System.Data.DataColumn
        
        Friend WithEvents dcX58Rimb As System.Data.DataColumn
        
        Friend WithEvents dcX58Comp As System.Data.DataColumn
        
        Friend WithEvents dcTotSez_IV As System.Data.DataColumn
        
        Friend WithEvents dcNumModSezIV As System.Data.DataColumn
        
        ''' <summary>
        ''' IRatConRifSpo and Acc2RatConRifSpo belong with IRatCon and Acc2RatCon, at 469 and 617,
        ''' but are declared apart from them.
        ''' </summary>
        Friend WithEvents dcIRatConRifSpo As System.Data.DataColumn
        
        Friend WithEvents dcAcc2RatConRifSpo As System.Data.DataColumn
        
        ''' <summary>
        ''' The CPB columns are also split. SostCPBCP1, SostCPBCP3, SostCPBTot and SostForfCPBTot
        ''' are at 507 to 513, and the Magg columns are here.
        ''' </summary>
        Friend WithEvents dcMaggIrpefCPBades As System.Data.DataColumn
        
        Friend WithEvents dcMaggIrpefCPBdaRH As System.Data.DataColumn
        
        Friend WithEvents dcMaggIrpefCPB As System.Data.DataColumn
        
        Friend WithEvents dcMaggAccImpSostCPB As System.Data.DataColumn
        
        ''' <summary>
        ''' The Sys_ columns are bound the same way as every other column. Nothing in this class
        ''' treats them differently.
        ''' </summary>
        Friend WithEvents dcSys_NumArc As System.Data.DataColumn
        
        ''' <summary>
        ''' StartsWith("Sys_") returns exactly the three Sys_ columns. They are the last three
        ''' declared and the last three bound.
        ''' </summary>
        Friend WithEvents dcSys_Identity As System.Data.DataColumn
        
        Friend WithEvents dcSys_NumDic As System.Data.DataColumn
        
        ''' <summary>
        ''' Caches a reference to each column of this table in its dc field, looked up by name in
        ''' MyBase.Columns. This only works once the columns have been added. If it runs earlier,
        ''' every lookup misses and every field stays Nothing. The fields are snapshots, not live
        ''' views. If a column is later removed from Columns or replaced, its field keeps pointing
        ''' at the old DataColumn until this runs again. Each assignment stands alone, so their
        ''' order has no effect on the result. They follow the declaration order only so that a
        ''' field with no assignment is easy to spot.
        ''' </summary>
        Friend Sub InitVars()
            ' DataColumnCollection's name indexer returns Nothing when no column has that name; it
            ' does not throw. A misspelt or renamed column is therefore not caught here. The field
            ' is left Nothing, and the error appears later as a NullReferenceException wherever
            ' that field is read. When no column matches the exact case, the lookup falls back to
            ' a case-insensitive match, so a name that differs only in case still binds. If two
            ' columns match that way, the lookup throws instead.
            Me.dcFLAG = MyBase.Columns("FLAG")
            ' An exception from any lookup, such as the ambiguous case-insensitive match, ends
            ' InitVars at that line. Fields assigned before it already hold their new columns.
            ' Fields after it keep whatever they held before, which on a first call is Nothing.
            Me.dcDatVar = MyBase.Columns("DatVar")
            ' Each call reads every field afresh from Columns. A column renamed through ColumnName
            ' stays reachable through its field between calls, because the field holds the
            ' DataColumn object, not the name. The next call looks up the old name and gets
            ' Nothing unless another column now carries it.
            Me.dcOraVar = MyBase.Columns("OraVar")
            ' The field and Columns refer to the same DataColumn object, not to a copy. Setting a
            ' property such as AllowDBNull or DefaultValue through dcFlagEdit therefore changes
            ' the table's own column.
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            ' Every dc field is Friend, so any code in the assembly can assign it. Such an
            ' assignment lasts only until the next InitVars call, which overwrites it with the
            ' lookup result.
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_X = MyBase.Columns("Calc_X")
            Me.dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            Me.dcIniUtiCre = MyBase.Columns("IniUtiCre")
            ' The X-row names are spelled out one by one, not built from a row number and a
            ' suffix. An undeclared combination such as X5Cred is therefore never requested. The
            ' block from X1_ZFU to X53Comp is 180 lookups.
            Me.dcX1_ZFU = MyBase.Columns("X1_ZFU")
            Me.dcX1_AltEccVersSaldo = MyBase.Columns("X1_AltEccVersSaldo")
            Me.dcX1Debito = MyBase.Columns("X1Debito")
            Me.dcX1Cred = MyBase.Columns("X1Cred")
            Me.dcX1Ecc = MyBase.Columns("X1Ecc")
            Me.dcX1Rimb = MyBase.Columns("X1Rimb")
            Me.dcX1Comp = MyBase.Columns("X1Comp")
            Me.dcX1MaggCred = MyBase.Columns("X1MaggCred")
            Me.dcX2Debito = MyBase.Columns("X2Debito")
            Me.dcX2Cred = MyBase.Columns("X2Cred")
            Me.dcX2Ecc = MyBase.Columns("X2Ecc")
            Me.dcX2Rimb = MyBase.Columns("X2Rimb")
            Me.dcX2Comp = MyBase.Columns("X2Comp")
            Me.dcX2MaggCred = MyBase.Columns("X2MaggCred")
            Me.dcX3Debito = MyBase.Columns("X3Debito")
            Me.dcX3Cred = MyBase.Columns("X3Cred")
            Me.dcX3Ecc = MyBase.Columns("X3Ecc")
            Me.dcX3Rimb = MyBase.Columns("X3Rimb")
            Me.dcX3Comp = MyBase.Columns("X3Comp")
            Me.dcX3MaggCred = MyBase.Columns("X3MaggCred")
            Me.dcX4Debito = MyBase.Columns("X4Debito")
            Me.dcX4Cred = MyBase.Columns("X4Cred")
            Me.dcX4Ecc = MyBase.Columns("X4Ecc")
            Me.dcX4Rimb = MyBase.Columns("X4Rimb")
            Me.dcX4Comp = MyBase.Columns("X4Comp")
            Me.dcX4MaggCred = MyBase.Columns("X4MaggCred")
            Me.dcX4_DaLC = MyBase.Columns("X4_DaLC")
            Me.dcX5Debito = MyBase.Columns("X5Debito")
            Me.dcX5Ecc = MyBase.Columns("X5Ecc")
            Me.dcX5Rimb = MyBase.Columns("X5Rimb")
            Me.dcX5Comp = MyBase.Columns("X5Comp")
            Me.dcX6Debito = MyBase.Columns("X6Debito")
            Me.dcX6Ecc = MyBase.Columns("X6Ecc")
            Me.dcX6Rimb = MyBase.Columns("X6Rimb")
            Me.dcX6Comp = MyBase.Columns("X6Comp")
            Me.dcX7Debito = MyBase.Columns("X7Debito")
            Me.dcX7Ecc = MyBase.Columns("X7Ecc")
            Me.dcX7Rimb = MyBase.Columns("X7Rimb")
            Me.dcX7Comp = MyBase.Columns("X7Comp")
            Me.dcX8Debito = MyBase.Columns("X8Debito")
            Me.dcX8Ecc = MyBase.Columns("X8Ecc")
            Me.dcX8Rimb = MyBase.Columns("X8Rimb")
            Me.dcX9Debito = MyBase.Columns("X9Debito")
            Me.dcX9Ecc = MyBase.Columns("X9Ecc")
            Me.dcX9Rimb = MyBase.Columns("X9Rimb")
            Me.dcX10Debito = MyBase.Columns("X10Debito")
            Me.dcX10Ecc = MyBase.Columns("X10Ecc")
            Me.dcX10Rimb = MyBase.Columns("X10Rimb")
            Me.dcX10Comp = MyBase.Columns("X10Comp")
            Me.dcX11Debito = MyBase.Columns("X11Debito")
            Me.dcX11Ecc = MyBase.Columns("X11Ecc")
            Me.dcX11Rimb = MyBase.Columns("X11Rimb")
            Me.dcX12Debito = MyBase.Columns("X12Debito")
            Me.dcX12Ecc = MyBase.Columns("X12Ecc")
            Me.dcX12Rimb = MyBase.Columns("X12Rimb")
            Me.dcX12Comp = MyBase.Columns("X12Comp")
            Me.dcX13Debito = MyBase.Columns("X13Debito")
            Me.dcX13Ecc = MyBase.Columns("X13Ecc")
            Me.dcX13Rimb = MyBase.Columns("X13Rimb")
            Me.dcX13Comp = MyBase.Columns("X13Comp")
            Me.dcX14Debito = MyBase.Columns("X14Debito")
            Me.dcX14Ecc = MyBase.Columns("X14Ecc")
            Me.dcX14Rimb = MyBase.Columns("X14Rimb")
            Me.dcX14Comp = MyBase.Columns("X14Comp")
            Me.dcX15Debito = MyBase.Columns("X15Debito")
            Me.dcX15Cred = MyBase.Columns("X15Cred")
            Me.dcX15Ecc = MyBase.Columns("X15Ecc")
            Me.dcX15Rimb = MyBase.Columns("X15Rimb")
            Me.dcX15Comp = MyBase.Columns("X15Comp")
            Me.dcX15MaggCred = MyBase.Columns("X15MaggCred")
            Me.dcX15_DaRM = MyBase.Columns("X15_DaRM")
            Me.dcX16Debito = MyBase.Columns("X16Debito")
            Me.dcX16Cred = MyBase.Columns("X16Cred")
            Me.dcX16Ecc = MyBase.Columns("X16Ecc")
            Me.dcX16Rimb = MyBase.Columns("X16Rimb")
            Me.dcX16Comp = MyBase.Columns("X16Comp")
            Me.dcX16MaggCred = MyBase.Columns("X16MaggCred")
            Me.dcX16_DaRM = MyBase.Columns("X16_DaRM")
            Me.dcX17Debito = MyBase.Columns("X17Debito")
            Me.dcX17Ecc = MyBase.Columns("X17Ecc")
            Me.dcX17Rimb = MyBase.Columns("X17Rimb")
            Me.dcX17Comp = MyBase.Columns("X17Comp")
            Me.dcX18Debito = MyBase.Columns("X18Debito")
            Me.dcX18Cred = MyBase.Columns("X18Cred")
            Me.dcX18Ecc = MyBase.Columns("X18Ecc")
            Me.dcX18Rimb = MyBase.Columns("X18Rimb")
            Me.dcX18Comp = MyBase.Columns("X18Comp")
            Me.dcX18_DaRM = MyBase.Columns("X18_DaRM")
            Me.dcX19Debito = MyBase.Columns("X19Debito")
            Me.dcX19Ecc = MyBase.Columns("X19Ecc")
            Me.dcX19Rimb = MyBase.Columns("X19Rimb")
            Me.dcX20Debito = MyBase.Columns("X20Debito")
            Me.dcX20Cred = MyBase.Columns("X20Cred")
            Me.dcX20Ecc = MyBase.Columns("X20Ecc")
            Me.dcX20Rimb = MyBase.Columns("X20Rimb")
            Me.dcX20Comp = MyBase.Columns("X20Comp")
            Me.dcX20MaggCred = MyBase.Columns("X20MaggCred")
            Me.dcX20_DaRT = MyBase.Columns("X20_DaRT")
            Me.dcX21Debito = MyBase.Columns("X21Debito")
            Me.dcX21Cred = MyBase.Columns("X21Cred")
            Me.dcX21Ecc = MyBase.Columns("X21Ecc")
            Me.dcX21Rimb = MyBase.Columns("X21Rimb")
            Me.dcX21Comp = MyBase.Columns("X21Comp")
            Me.dcX21_DaRT = MyBase.Columns("X21_DaRT")
            Me.dcX22Debito = MyBase.Columns("X22Debito")
            Me.dcX22Ecc = MyBase.Columns("X22Ecc")
            Me.dcX22Rimb = MyBase.Columns("X22Rimb")
            Me.dcX25Debito = MyBase.Columns("X25Debito")
            Me.dcX25Cred = MyBase.Columns("X25Cred")
            Me.dcX25Ecc = MyBase.Columns("X25Ecc")
            Me.dcX25Rimb = MyBase.Columns("X25Rimb")
            Me.dcX25Comp = MyBase.Columns("X25Comp")
            Me.dcX25MaggCred = MyBase.Columns("X25MaggCred")
            Me.dcX25_DaRW = MyBase.Columns("X25_DaRW")
            Me.dcX26Debito = MyBase.Columns("X26Debito")
            Me.dcX26Cred = MyBase.Columns("X26Cred")
            Me.dcX26Ecc = MyBase.Columns("X26Ecc")
            Me.dcX26Rimb = MyBase.Columns("X26Rimb")
            Me.dcX26Comp = MyBase.Columns("X26Comp")
            Me.dcX26MaggCred = MyBase.Columns("X26MaggCred")
            Me.dcX26_DaRW = MyBase.Columns("X26_DaRW")
            Me.dcX27Debito = MyBase.Columns("X27Debito")
            Me.dcX27Cred = MyBase.Columns("X27Cred")
            Me.dcX27Ecc = MyBase.Columns("X27Ecc")
            Me.dcX27Rimb = MyBase.Columns("X27Rimb")
            Me.dcX27Comp = MyBase.Columns("X27Comp")
            Me.dcX27_DaRW = MyBase.Columns("X27_DaRW")
            Me.dcX31Debito = MyBase.Columns("X31Debito")
            Me.dcX31Cred = MyBase.Columns("X31Cred")
            Me.dcX31Ecc = MyBase.Columns("X31Ecc")
            Me.dcX31Rimb = MyBase.Columns("X31Rimb")
            Me.dcX31Comp = MyBase.Columns("X31Comp")
            Me.dcX31MaggCred = MyBase.Columns("X31MaggCred")
            Me.dcX31_DaLM = MyBase.Columns("X31_DaLM")
            Me.dcX33Debito = MyBase.Columns("X33Debito")
            Me.dcX33Ecc = MyBase.Columns("X33Ecc")
            Me.dcX33Rimb = MyBase.Columns("X33Rimb")
            Me.dcX33Comp = MyBase.Columns("X33Comp")
            Me.dcX34Debito = MyBase.Columns("X34Debito")
            Me.dcX34Ecc = MyBase.Columns("X34Ecc")
            Me.dcX34Rimb = MyBase.Columns("X34Rimb")
            Me.dcX35Debito = MyBase.Columns("X35Debito")
            Me.dcX35Ecc = MyBase.Columns("X35Ecc")
            Me.dcX35Rimb = MyBase.Columns("X35Rimb")
            Me.dcX35Comp = MyBase.Columns("X35Comp")
            Me.dcX36Debito = MyBase.Columns("X36Debito")
            Me.dcX36Cred = MyBase.Columns("X36Cred")
            Me.dcX36Ecc = MyBase.Columns("X36Ecc")
            Me.dcX36Rimb = MyBase.Columns("X36Rimb")
            Me.dcX36Comp = MyBase.Columns("X36Comp")
            Me.dcX36MaggCred = MyBase.Columns("X36MaggCred")
            Me.dcX36_DaRQ = MyBase.Columns("X36_DaRQ")
            Me.dcX37Debito = MyBase.Columns("X37Debito")
            Me.dcX37Ecc = MyBase.Columns("X37Ecc")
            Me.dcX37Rimb = MyBase.Columns("X37Rimb")
            Me.dcX39Debito = MyBase.Columns("X39Debito")
            Me.dcX39Ecc = MyBase.Columns("X39Ecc")
            Me.dcX39Rimb = MyBase.Columns("X39Rimb")
            Me.dcX40Debito = MyBase.Columns("X40Debito")
            Me.dcX40Ecc = MyBase.Columns("X40Ecc")
            Me.dcX40Rimb = MyBase.Columns("X40Rimb")
            Me.dcX42Cred = MyBase.Columns("X42Cred")
            Me.dcX42Comp = MyBase.Columns("X42Comp")
            Me.dcX43Debito = MyBase.Columns("X43Debito")
            Me.dcX43Cred = MyBase.Columns("X43Cred")
            Me.dcX43Ecc = MyBase.Columns("X43Ecc")
            Me.dcX43Rimb = MyBase.Columns("X43Rimb")
            ' X51 and X53 are looked up in the order Ecc, Imp, Rimb, Comp. X52 puts Trib first.
            ' Trib occurs in no other row.
            Me.dcX51Ecc = MyBase.Columns("X51Ecc")
            Me.dcX51Imp = MyBase.Columns("X51Imp")
            Me.dcX51Rimb = MyBase.Columns("X51Rimb")
            Me.dcX51Comp = MyBase.Columns("X51Comp")
            Me.dcX52Trib = MyBase.Columns("X52Trib")
            Me.dcX52Ecc = MyBase.Columns("X52Ecc")
            Me.dcX52Imp = MyBase.Columns("X52Imp")
            Me.dcX52Rimb = MyBase.Columns("X52Rimb")
            Me.dcX52Comp = MyBase.Columns("X52Comp")
            Me.dcX53Ecc = MyBase.Columns("X53Ecc")
            Me.dcX53Imp = MyBase.Columns("X53Imp")
            Me.dcX53Rimb = MyBase.Columns("X53Rimb")
            Me.dcX53Comp = MyBase.Columns("X53Comp")
            ' The SezII marker comes first in SezIITotComp and after an underscore in
            ' NumRighi_SezII. Contains("SezII") finds both, and also SostM_SezIIB. It does not
            ' find TotSez_IV or NumModSezIV, which contain Sez_IV and SezIV.
            Me.dcSezIITotComp = MyBase.Columns("SezIITotComp")
            Me.dcNumRighi_SezII = MyBase.Columns("NumRighi_SezII")
            ' Eleven UtiCre lookups follow in a row. StartsWith("UtiCre") returns those eleven
            ' columns. Contains("UtiCre") also returns IniUtiCre and FlagUtiCre, for thirteen.
            Me.dcUtiCreIrpef = MyBase.Columns("UtiCreIrpef")
            Me.dcUtiCreCedSecca = MyBase.Columns("UtiCreCedSecca")
            Me.dcUtiCreQuaRM = MyBase.Columns("UtiCreQuaRM")
            Me.dcUtiCreQuaRMXVII = MyBase.Columns("UtiCreQuaRMXVII")
            Me.dcUtiCreIVIE = MyBase.Columns("UtiCreIVIE")
            Me.dcUtiCreIVAFE = MyBase.Columns("UtiCreIVAFE")
            Me.dcUtiCreCripto = MyBase.Columns("UtiCreCripto")
            Me.dcUtiCreContrMin = MyBase.Columns("UtiCreContrMin")
            Me.dcUtiCreQuaRQ = MyBase.Columns("UtiCreQuaRQ")
            Me.dcUtiCreAltri_I = MyBase.Columns("UtiCreAltri_I")
            Me.dcUtiCreAltri_III = MyBase.Columns("UtiCreAltri_III")
            Me.dcModCompInt = MyBase.Columns("ModCompInt")
            Me.dcCalc_Vers = MyBase.Columns("Calc_Vers")
            ' StartsWith("TotCreF24") returns TotCreF24_RX, TotCreF24_RR and TotCreF24.
            ' TotCreRitRiat, looked up between them, shares only the TotCre prefix, as do
            ' TotCreDimI, TotCreDimII and their P and D forms.
            Me.dcTotCreF24_RX = MyBase.Columns("TotCreF24_RX")
            Me.dcTotCreF24_RR = MyBase.Columns("TotCreF24_RR")
            Me.dcTotCreRitRiat = MyBase.Columns("TotCreRitRiat")
            Me.dcTotCreF24 = MyBase.Columns("TotCreF24")
            Me.dcFlagUtiCre = MyBase.Columns("FlagUtiCre")
            Me.dcIrpef = MyBase.Columns("Irpef")
            Me.dcAddReg = MyBase.Columns("AddReg")
            ' StartsWith("AddCom") returns six columns: AddCom, AddComRV17, AddComP, AddComD,
            ' AddComDicOrig and AddCom_CS. AccAddComP and AccAddComD are not among them because
            ' they begin with Acc. StartsWith("AddReg") returns five.
            Me.dcAddCom = MyBase.Columns("AddCom")
            Me.dcAddComRV17 = MyBase.Columns("AddComRV17")
            Me.dcAcc1Irpef = MyBase.Columns("Acc1Irpef")
            Me.dcSostB11 = MyBase.Columns("SostB11")
            Me.dcSostRC = MyBase.Columns("SostRC")
            Me.dcSostRC16 = MyBase.Columns("SostRC16")
            ' Contains("IAccDaVers") matches both IAccDaVers and IIAccDaVers, because the second
            ' name contains the first. StartsWith keeps them apart, since their second characters
            ' differ.
            Me.dcIAccDaVers = MyBase.Columns("IAccDaVers")
            Me.dcIvsReddMin = MyBase.Columns("IvsReddMin")
            Me.dcIvsReddMinCol = MyBase.Columns("IvsReddMinCol")
            ' SaldIvs, SaldIvsC and SaldCon start with Sald, while the P and D sets use Sal, as in
            ' SalIvsTitP. StartsWith("Sald") returns these three plus SaldoIrpefDicOrig and
            ' SaldoIrpef_CS, five in all.
            Me.dcSaldIvs = MyBase.Columns("SaldIvs")
            Me.dcIRatIvs = MyBase.Columns("IRatIvs")
            Me.dcSaldIvsC = MyBase.Columns("SaldIvsC")
            Me.dcIRatIvsC = MyBase.Columns("IRatIvsC")
            Me.dcSaldCon = MyBase.Columns("SaldCon")
            Me.dcIRatCon = MyBase.Columns("IRatCon")
            Me.dcContrLavAutSport = MyBase.Columns("ContrLavAutSport")
            Me.dcSostLM46 = MyBase.Columns("SostLM46")
            ' StartsWith("SostM3") returns six columns: SostM31, SostM32, SostM33, SostM37,
            ' SostM37_IAcc and SostM37_IIAcc. The last of these is looked up much further down.
            Me.dcSostM31 = MyBase.Columns("SostM31")
            Me.dcSostM32 = MyBase.Columns("SostM32")
            Me.dcSostM33 = MyBase.Columns("SostM33")
            Me.dcSostM62 = MyBase.Columns("SostM62")
            Me.dcSostM82 = MyBase.Columns("SostM82")
            Me.dcSostM91 = MyBase.Columns("SostM91")
            Me.dcSostM37 = MyBase.Columns("SostM37")
            Me.dcSostM37_IAcc = MyBase.Columns("SostM37_IAcc")
            Me.dcSostM_SezIIB = MyBase.Columns("SostM_SezIIB")
            Me.dcSostT64 = MyBase.Columns("SostT64")
            Me.dcSostT74 = MyBase.Columns("SostT74")
            Me.dcSostT90 = MyBase.Columns("SostT90")
            ' StartsWith("SostQ") returns six columns: SostQ5, SostQ14, SostQ29, SostQ49_Sal,
            ' SostQ98 and SostQ49_IAcc. DataSostQ98 is left out because its name begins with Data.
            Me.dcSostQ5 = MyBase.Columns("SostQ5")
            Me.dcSostQ14 = MyBase.Columns("SostQ14")
            ' PlusvTR5 shares TR5 with ImpSost21_TR5_5, ImpSost22_TR5_4, ImpSost23_TR5_3 and
            ' ImpSost24_TR5_2. Contains("TR5") returns all five.
            Me.dcPlusvTR5 = MyBase.Columns("PlusvTR5")
            Me.dcIAccRM_IIC = MyBase.Columns("IAccRM_IIC")
            ' StartsWith("SostCPB") returns SostCPBCP1, SostCPBCP3 and SostCPBTot. SostForfCPBTot
            ' is missed because Forf comes before CPB. Contains("CPB") returns those four plus the
            ' four Magg CPB columns near the end. No SostCPBCP2 is looked up.
            Me.dcSostCPBCP1 = MyBase.Columns("SostCPBCP1")
            Me.dcSostCPBCP3 = MyBase.Columns("SostCPBCP3")
            Me.dcSostCPBTot = MyBase.Columns("SostCPBTot")
            Me.dcSostForfCPBTot = MyBase.Columns("SostForfCPBTot")
            ' Acc20_RM, Acc20_TR and Acc20 all start with Acc2. StartsWith("Acc2") therefore
            ' returns them along with Acc2Irpef, Acc2RatIvs, Acc2RatIvsC, Acc2RatCon and
            ' Acc2RatConRifSpo, eight columns in all.
            Me.dcAcc20_RM = MyBase.Columns("Acc20_RM")
            Me.dcAcc20_TR = MyBase.Columns("Acc20_TR")
            Me.dcAcc20 = MyBase.Columns("Acc20")
            ' StartsWith("ImpM") returns ImpM35 and ImpM63, and also ImpMagg, which is looked up
            ' much further down. ImpostaM and ImpostaAddM begin with Impo and are not matched.
            Me.dcImpostaM = MyBase.Columns("ImpostaM")
            Me.dcImpostaAddM = MyBase.Columns("ImpostaAddM")
            Me.dcImpM35 = MyBase.Columns("ImpM35")
            Me.dcImpFrontalieriSviM = MyBase.Columns("ImpFrontalieriSviM")
            Me.dcImpM63 = MyBase.Columns("ImpM63")
            Me.dcSostW6 = MyBase.Columns("SostW6")
            ' EndsWith("_IAcc") returns five columns: SostM37_IAcc, SostW6_IAcc, SostW7_IAcc,
            ' SostW8_IAcc and SostQ49_IAcc. It leaves out SostM37_IIAcc, whose last five
            ' characters are IIAcc. EndsWith("IAcc") without the underscore returns both M37
            ' columns.
            Me.dcSostW6_IAcc = MyBase.Columns("SostW6_IAcc")
            Me.dcSostW7 = MyBase.Columns("SostW7")
            Me.dcSostW7_IAcc = MyBase.Columns("SostW7_IAcc")
            Me.dcSostW8 = MyBase.Columns("SostW8")
            Me.dcSostW8_IAcc = MyBase.Columns("SostW8_IAcc")
            Me.dcDirCamPrinc = MyBase.Columns("DirCamPrinc")
            Me.dcDirCamUniLoc = MyBase.Columns("DirCamUniLoc")
            Me.dcDirCamTot = MyBase.Columns("DirCamTot")
            ' StartsWith("IvaISA") returns IvaISAE, IvaISAF, IvaISAG and IvaISA. IvaParamD and
            ' IvaStudiD share only the Iva prefix.
            Me.dcIvaISAE = MyBase.Columns("IvaISAE")
            Me.dcIvaISAF = MyBase.Columns("IvaISAF")
            Me.dcIvaISAG = MyBase.Columns("IvaISAG")
            Me.dcIvaISA = MyBase.Columns("IvaISA")
            Me.dcSostQ29 = MyBase.Columns("SostQ29")
            Me.dcSostQ49_Sal = MyBase.Columns("SostQ49_Sal")
            Me.dcSostQ98 = MyBase.Columns("SostQ98")
            Me.dcDataSostQ98 = MyBase.Columns("DataSostQ98")
            Me.dcSostQ49_IAcc = MyBase.Columns("SostQ49_IAcc")
            Me.dcIAccContrMin = MyBase.Columns("IAccContrMin")
            Me.dcImpGiovaniAgricM = MyBase.Columns("ImpGiovaniAgricM")
            ' There are 46 ImpSost lookups in all: 17 from here to ImpSost24_M_SezX_3, the Q92_6
            ' and Q93_6 pair, and 27 in the final group.
            Me.dcImpSost21_Q14_5 = MyBase.Columns("ImpSost21_Q14_5")
            Me.dcImpSost21_TR5_5 = MyBase.Columns("ImpSost21_TR5_5")
            Me.dcImpSost22_Q14_4 = MyBase.Columns("ImpSost22_Q14_4")
            Me.dcImpSost22_TR5_4 = MyBase.Columns("ImpSost22_TR5_4")
            Me.dcImpSost23_TR5_3 = MyBase.Columns("ImpSost23_TR5_3")
            Me.dcImpSost23_Q92_3 = MyBase.Columns("ImpSost23_Q92_3")
            Me.dcImpSost23_Q92_5 = MyBase.Columns("ImpSost23_Q92_5")
            Me.dcImpSost23_Q93_3 = MyBase.Columns("ImpSost23_Q93_3")
            Me.dcImpSost23_Q93_5 = MyBase.Columns("ImpSost23_Q93_5")
            Me.dcImpSost23_Q14_3 = MyBase.Columns("ImpSost23_Q14_3")
            Me.dcImpSost23_Q19_3 = MyBase.Columns("ImpSost23_Q19_3")
            Me.dcImpSost24_Q14_2 = MyBase.Columns("ImpSost24_Q14_2")
            Me.dcImpSost24_Q19_2 = MyBase.Columns("ImpSost24_Q19_2")
            Me.dcImpSost24_TR5_2 = MyBase.Columns("ImpSost24_TR5_2")
            Me.dcImpSost24_T105_3 = MyBase.Columns("ImpSost24_T105_3")
            Me.dcImpSost24_Cripto_3 = MyBase.Columns("ImpSost24_Cripto_3")
            Me.dcImpSost24_M_SezX_3 = MyBase.Columns("ImpSost24_M_SezX_3")
            ' Appending P or D to TotCreDimI, TotVersI, TotCreDimII or TotVersII gives a declared
            ' column; TotVersI, for example, becomes TotVersIP or TotVersID. TotSaldo with P gives
            ' TotSaldoP, which is not declared, because the P total is TotSalP. TotIIAcc pairs
            ' with TotAccIIP, with its parts in swapped order.
            Me.dcTotSaldo = MyBase.Columns("TotSaldo")
            Me.dcTotCreDimI = MyBase.Columns("TotCreDimI")
            Me.dcTotVersI = MyBase.Columns("TotVersI")
            Me.dcAcc2Irpef = MyBase.Columns("Acc2Irpef")
            Me.dcAcc2RatIvs = MyBase.Columns("Acc2RatIvs")
            Me.dcAcc2RatIvsC = MyBase.Columns("Acc2RatIvsC")
            Me.dcAcc2RatCon = MyBase.Columns("Acc2RatCon")
            Me.dcIIAccRM_IIC = MyBase.Columns("IIAccRM_IIC")
            ' IIAccRW6 to IIAccRW8 match SostW6 to SostW8 and SostW6_IAcc to SostW8_IAcc by
            ' number. For n from 6 to 8, "IIAccRW" & n and "SostW" & n & "_IAcc" both name
            ' declared columns.
            Me.dcIIAccRW6 = MyBase.Columns("IIAccRW6")
            Me.dcIIAccRW7 = MyBase.Columns("IIAccRW7")
            Me.dcIIAccRW8 = MyBase.Columns("IIAccRW8")
            Me.dcIIAccTassaEtica = MyBase.Columns("IIAccTassaEtica")
            Me.dcIIAccContrMin = MyBase.Columns("IIAccContrMin")
            Me.dcIIAccDaVers = MyBase.Columns("IIAccDaVers")
            Me.dcSostM37_IIAcc = MyBase.Columns("SostM37_IIAcc")
            Me.dcSostMX_Nov = MyBase.Columns("SostMX_Nov")
            Me.dcSostT116_2 = MyBase.Columns("SostT116_2")
            Me.dcImpSost23_Q92_6 = MyBase.Columns("ImpSost23_Q92_6")
            Me.dcImpSost23_Q93_6 = MyBase.Columns("ImpSost23_Q93_6")
            Me.dcTotIIAcc = MyBase.Columns("TotIIAcc")
            Me.dcTotCreDimII = MyBase.Columns("TotCreDimII")
            Me.dcTotVersII = MyBase.Columns("TotVersII")
            Me.dcTotDovuto = MyBase.Columns("TotDovuto")
            ' The final ImpSost group has 27 lookups. All ten Tass columns are in it: 22 with _5,
            ' 23 with _4 and _5, 24 with _3 to _5, and 25 with _2 to _5. ImpSost21 has no Tass
            ' column.
            Me.dcImpSost22_Q14_5 = MyBase.Columns("ImpSost22_Q14_5")
            Me.dcImpSost22_Tass_5 = MyBase.Columns("ImpSost22_Tass_5")
            Me.dcImpSost23_Q14_4 = MyBase.Columns("ImpSost23_Q14_4")
            Me.dcImpSost23_Q14_5 = MyBase.Columns("ImpSost23_Q14_5")
            Me.dcImpSost23_Tass_4 = MyBase.Columns("ImpSost23_Tass_4")
            Me.dcImpSost23_Tass_5 = MyBase.Columns("ImpSost23_Tass_5")
            Me.dcImpSost24_Q14_3 = MyBase.Columns("ImpSost24_Q14_3")
            Me.dcImpSost24_Q14_4 = MyBase.Columns("ImpSost24_Q14_4")
            Me.dcImpSost24_Q14_5 = MyBase.Columns("ImpSost24_Q14_5")
            ' The next two lookups ask for ImpSost24_Q19_3 and ImpSost24_Q19_3_Rid, one the prefix
            ' of the other. Each binds only because the name indexer compares whole names, not
            ' prefixes.
            Me.dcImpSost24_Q19_3 = MyBase.Columns("ImpSost24_Q19_3")
            Me.dcImpSost24_Q19_3_Rid = MyBase.Columns("ImpSost24_Q19_3_Rid")
            Me.dcImpSost24_Tass_3 = MyBase.Columns("ImpSost24_Tass_3")
            Me.dcImpSost24_Tass_4 = MyBase.Columns("ImpSost24_Tass_4")
            Me.dcImpSost24_Tass_5 = MyBase.Columns("ImpSost24_Tass_5")
            Me.dcImpSost25_Q14_2 = MyBase.Columns("ImpSost25_Q14_2")
            Me.dcImpSost25_Q14_3 = MyBase.Columns("ImpSost25_Q14_3")
            Me.dcImpSost25_Q14_4 = MyBase.Columns("ImpSost25_Q14_4")
            Me.dcImpSost25_Q14_5 = MyBase.Columns("ImpSost25_Q14_5")
            ' Q29 appears only under ImpSost25, with _2 to _4 and no _5, while Q14 and Tass under
            ' ImpSost25 run to _5. SostQ29 shares the Q29 part, so Contains("Q29") returns four
            ' columns.
            Me.dcImpSost25_Q29_2 = MyBase.Columns("ImpSost25_Q29_2")
            Me.dcImpSost25_Q29_3 = MyBase.Columns("ImpSost25_Q29_3")
            Me.dcImpSost25_Q29_4 = MyBase.Columns("ImpSost25_Q29_4")
            Me.dcImpSost25_Tass_2 = MyBase.Columns("ImpSost25_Tass_2")
            Me.dcImpSost25_Tass_3 = MyBase.Columns("ImpSost25_Tass_3")
            Me.dcImpSost25_Tass_4 = MyBase.Columns("ImpSost25_Tass_4")
            Me.dcImpSost25_Tass_5 = MyBase.Columns("ImpSost25_Tass_5")
            Me.dcImpSost25_RM_SezX_3 = MyBase.Columns("ImpSost25_RM_SezX_3")
            Me.dcImpSost25_T116_3 = MyBase.Columns("ImpSost25_T116_3")
            Me.dcAnnotazioni = MyBase.Columns("Annotazioni")
            Me.dcCalc_Cam = MyBase.Columns("Calc_Cam")
            Me.dcTipoSez = MyBase.Columns("TipoSez")
            ' Iscritto is a prefix of IscrittoREA, so StartsWith("Iscritto") returns both columns.
            Me.dcIscritto = MyBase.Columns("Iscritto")
            Me.dcIscrittoREA = MyBase.Columns("IscrittoREA")
            Me.dcCodEnteLoc = MyBase.Columns("CodEnteLoc")
            Me.dcTipoCateg = MyBase.Columns("TipoCateg")
            Me.dcTipoSogg = MyBase.Columns("TipoSogg")
            Me.dcConfFatt = MyBase.Columns("ConfFatt")
            Me.dcE_Fatturato = MyBase.Columns("E_Fatturato")
            ' StartsWith("DirCam") returns seven columns. DirCamPrinc, DirCamUniLoc and DirCamTot
            ' were looked up earlier; DirCamDovuto, DirCamVers, DirCamVersSede and DirCamDovLoc
            ' come from here on.
            Me.dcDirCamDovuto = MyBase.Columns("DirCamDovuto")
            Me.dcPagato = MyBase.Columns("Pagato")
            Me.dcDirCamVers = MyBase.Columns("DirCamVers")
            Me.dcDirAnnuo = MyBase.Columns("DirAnnuo")
            Me.dcDirAnnuoTot = MyBase.Columns("DirAnnuoTot")
            Me.dcPercMagg = MyBase.Columns("PercMagg")
            Me.dcImpMagg = MyBase.Columns("ImpMagg")
            Me.dcDirCamVersSede = MyBase.Columns("DirCamVersSede")
            Me.dcNumUniLoc = MyBase.Columns("NumUniLoc")
            Me.dcDirCamDovLoc = MyBase.Columns("DirCamDovLoc")
            ' The P set makes 29 lookups. Dropping the final P gives a name that is also declared
            ' only for AddReg, AddCom, TotCreDimI, TotVersI, TotCreDimII and TotVersII. SalIrpefP,
            ' for example, becomes SalIrpef, which is not declared.
            Me.dcSalIrpefP = MyBase.Columns("SalIrpefP")
            Me.dcAddRegP = MyBase.Columns("AddRegP")
            Me.dcAddComP = MyBase.Columns("AddComP")
            Me.dcAccAddComP = MyBase.Columns("AccAddComP")
            Me.dcSalIrapP = MyBase.Columns("SalIrapP")
            Me.dcAc1IrpefP = MyBase.Columns("Ac1IrpefP")
            Me.dcAc1IrapP = MyBase.Columns("Ac1IrapP")
            Me.dcIvsTitP = MyBase.Columns("IvsTitP")
            Me.dcIvsColP = MyBase.Columns("IvsColP")
            Me.dcSalIvsTitP = MyBase.Columns("SalIvsTitP")
            Me.dcAc1IvsTitP = MyBase.Columns("Ac1IvsTitP")
            Me.dcSalIvsColP = MyBase.Columns("SalIvsColP")
            Me.dcAc1IvsColP = MyBase.Columns("Ac1IvsColP")
            Me.dcSalContPrevP = MyBase.Columns("SalContPrevP")
            Me.dcAc1ContPrevP = MyBase.Columns("Ac1ContPrevP")
            Me.dcSalAltreImpP = MyBase.Columns("SalAltreImpP")
            Me.dcTotSalP = MyBase.Columns("TotSalP")
            Me.dcTotCreDimIP = MyBase.Columns("TotCreDimIP")
            Me.dcTotVersIP = MyBase.Columns("TotVersIP")
            ' The Sal, Ac1 and Ac2 forms are all present for Irpef, Irap, IvsTit, IvsCol and
            ' ContPrev. AltreImp has only SalAltreImpP and Ac2AltreImpP, so "Ac1" & "AltreImp" &
            ' "P" names an undeclared column. The D set has the same gap.
            Me.dcAc2IrpefP = MyBase.Columns("Ac2IrpefP")
            Me.dcAc2IrapP = MyBase.Columns("Ac2IrapP")
            Me.dcAc2IvsTitP = MyBase.Columns("Ac2IvsTitP")
            Me.dcAc2IvsColP = MyBase.Columns("Ac2IvsColP")
            Me.dcAc2ContPrevP = MyBase.Columns("Ac2ContPrevP")
            Me.dcAc2AltreImpP = MyBase.Columns("Ac2AltreImpP")
            Me.dcTotAccIIP = MyBase.Columns("TotAccIIP")
            Me.dcTotCreDimIIP = MyBase.Columns("TotCreDimIIP")
            Me.dcTotVersIIP = MyBase.Columns("TotVersIIP")
            Me.dcTotVersP = MyBase.Columns("TotVersP")
            ' The D set makes 32 lookups and follows the P order for its first seven names. It
            ' then inserts IvaParamD, IvaStudiD and MagIvaStudiD before IvsTitD, so pairing the
            ' two sets by position is three places out of step from IvsTit onward.
            Me.dcSalIrpefD = MyBase.Columns("SalIrpefD")
            Me.dcAddRegD = MyBase.Columns("AddRegD")
            Me.dcAddComD = MyBase.Columns("AddComD")
            Me.dcAccAddComD = MyBase.Columns("AccAddComD")
            Me.dcSalIrapD = MyBase.Columns("SalIrapD")
            Me.dcAc1IrpefD = MyBase.Columns("Ac1IrpefD")
            Me.dcAc1IrapD = MyBase.Columns("Ac1IrapD")
            Me.dcIvaParamD = MyBase.Columns("IvaParamD")
            Me.dcIvaStudiD = MyBase.Columns("IvaStudiD")
            ' MagIvaStudiD spells Mag with one g, so Contains("Magg") misses it. IvaStudiD is a
            ' suffix of it, and EndsWith("IvaStudiD") returns both.
            Me.dcMagIvaStudiD = MyBase.Columns("MagIvaStudiD")
            Me.dcIvsTitD = MyBase.Columns("IvsTitD")
            Me.dcIvsColD = MyBase.Columns("IvsColD")
            Me.dcSalIvsTitD = MyBase.Columns("SalIvsTitD")
            Me.dcAc1IvsTitD = MyBase.Columns("Ac1IvsTitD")
            Me.dcSalIvsColD = MyBase.Columns("SalIvsColD")
            Me.dcAc1IvsColD = MyBase.Columns("Ac1IvsColD")
            Me.dcSalContPrevD = MyBase.Columns("SalContPrevD")
            Me.dcAc1ContPrevD = MyBase.Columns("Ac1ContPrevD")
            Me.dcSalAltreImpD = MyBase.Columns("SalAltreImpD")
            Me.dcTotSalD = MyBase.Columns("TotSalD")
            Me.dcTotCreDimID = MyBase.Columns("TotCreDimID")
            Me.dcTotVersID = MyBase.Columns("TotVersID")
            Me.dcAc2IrpefD = MyBase.Columns("Ac2IrpefD")
            Me.dcAc2IrapD = MyBase.Columns("Ac2IrapD")
            Me.dcAc2IvsTitD = MyBase.Columns("Ac2IvsTitD")
            Me.dcAc2IvsColD = MyBase.Columns("Ac2IvsColD")
            Me.dcAc2ContPrevD = MyBase.Columns("Ac2ContPrevD")
            Me.dcAc2AltreImpD = MyBase.Columns("Ac2AltreImpD")
            Me.dcTotAccIID = MyBase.Columns("TotAccIID")
            Me.dcTotCreDimIID = MyBase.Columns("TotCreDimIID")
            Me.dcTotVersIID = MyBase.Columns("TotVersIID")
            Me.dcTotVersD = MyBase.Columns("TotVersD")
            Me.dcCalcolo_CS = MyBase.Columns("Calcolo_CS")
            ' Replacing DicOrig with _CS turns each of the three DicOrig names into its _CS
            ' partner; AddComDicOrig, for example, becomes AddCom_CS. The reverse replacement also
            ' works for all three.
            Me.dcSaldoIrpefDicOrig = MyBase.Columns("SaldoIrpefDicOrig")
            Me.dcAddComDicOrig = MyBase.Columns("AddComDicOrig")
            Me.dcAddRegDicOrig = MyBase.Columns("AddRegDicOrig")
            Me.dcSaldoIrpef_CS = MyBase.Columns("SaldoIrpef_CS")
            Me.dcAddCom_CS = MyBase.Columns("AddCom_CS")
            Me.dcAddReg_CS = MyBase.Columns("AddReg_CS")
            ' TotImpSost_CS, TotImpReg_CS and TotImpBol_CS have no DicOrig partner.
            ' EndsWith("_CS") returns seven columns, Calcolo_CS among them.
            Me.dcTotImpSost_CS = MyBase.Columns("TotImpSost_CS")
            Me.dcTotImpReg_CS = MyBase.Columns("TotImpReg_CS")
            Me.dcTotImpBol_CS = MyBase.Columns("TotImpBol_CS")
            Me.dcAltriImp1 = MyBase.Columns("AltriImp1")
            Me.dcAltriImp2 = MyBase.Columns("AltriImp2")
            Me.dcTotale1 = MyBase.Columns("Totale1")
            Me.dcTotale2 = MyBase.Columns("Totale2")
            Me.dcRispImposta = MyBase.Columns("RispImposta")
            Me.dcApplOpzione = MyBase.Columns("ApplOpzione")
            Me.dcPrato = MyBase.Columns("Prato")
            ' The three CreRit names differ only in the two letters after the underscore.
            ' StartsWith("CreRit_") returns exactly these three.
            Me.dcCreRit_RF = MyBase.Columns("CreRit_RF")
            Me.dcCreRit_RG = MyBase.Columns("CreRit_RG")
            Me.dcCreRit_RD = MyBase.Columns("CreRit_RD")
            ' With these five X58 lookups, 185 fields in all are bound to X-row columns.
            ' X58CompF24 starts with X58Comp, so StartsWith("X58Comp") returns both of them.
            ' CompF24 and Rit appear in no other X row.
            Me.dcX58Ecc = MyBase.Columns("X58Ecc")
            Me.dcX58CompF24 = MyBase.Columns("X58CompF24")
            Me.dcX58Rit = MyBase.Columns("X58Rit")
            Me.dcX58Rimb = MyBase.Columns("X58Rimb")
            Me.dcX58Comp = MyBase.Columns("X58Comp")
            Me.dcTotSez_IV = MyBase.Columns("TotSez_IV")
            Me.dcNumModSezIV = MyBase.Columns("NumModSezIV")
            Me.dcIRatConRifSpo = MyBase.Columns("IRatConRifSpo")
            Me.dcAcc2RatConRifSpo = MyBase.Columns("Acc2RatConRifSpo")
            ' MaggIrpefCPB is a prefix of MaggIrpefCPBades and MaggIrpefCPBdaRH, so
            ' StartsWith("MaggIrpefCPB") returns all three. The da in MaggIrpefCPBdaRH has no
            ' underscore before it, so Contains("_Da") still returns only the eleven X-row _Da
            ' columns.
            Me.dcMaggIrpefCPBades = MyBase.Columns("MaggIrpefCPBades")
            Me.dcMaggIrpefCPBdaRH = MyBase.Columns("MaggIrpefCPBdaRH")
            Me.dcMaggIrpefCPB = MyBase.Columns("MaggIrpefCPB")
            Me.dcMaggAccImpSostCPB = MyBase.Columns("MaggAccImpSostCPB")
            ' These are the last of 460 lookups, counting the FLAG one at the top. A field
            ' declared above whose name is missing from this list keeps its previous value after
            ' every call.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class

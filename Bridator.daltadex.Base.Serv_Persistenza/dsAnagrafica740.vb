' Builds the column schema of the _740_001 table inside the dsAnagrafica740 dataset and exposes
' the column objects to callers. InitClass creates each DataColumn and stores it in its dc field.
' It sets MaxLength on text columns, tags many columns with a "PK" extended property, and adds
' each column to the table in a fixed order. It then adds a unique constraint that becomes the
' table's real primary key. The read-only Column properties return the fields that InitClass
' filled, so they are only meaningful after InitClass has run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica740
    Inherits DataSetBase

    Partial Public Class _740_001DataTable
            Inherits DataTableBase
            Implements System.Collections.IEnumerable

            ''' <summary>
            ''' Each column is created the same way: a name, a CLR type, no expression (the Nothing
            ''' argument), and MappingType.Element, so the value is written as a child element when
            ''' the dataset is saved as XML. Columns.Add gives each column the next ordinal, so the
            ''' order of the blocks sets the column positions. Code that reads rows by index depends
            ''' on that order, and so does XML written or read by position. Moving, inserting or
            ''' removing a block shifts every later ordinal.
            ''' </summary>
            Private Sub InitClass()

                ' FLAG gets ordinal 0. MaxLength 1 means that storing a two-character string such
                ' as "AB" in a row raises an ArgumentException. An empty string or DBNull is still
                ' accepted.
                dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
                dcFLAG.MaxLength = 1
                Me.Columns.Add(dcFLAG)

                ' The change date is kept as a six-character string, not a DateTime, so the table
                ' checks only the length and never whether the text is a valid date.
                dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
                dcDatVar.MaxLength = 6
                Me.Columns.Add(dcDatVar)

                ' The time is also plain text capped at four characters. A five-character value is
                ' rejected when it is assigned to a row.
                dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
                dcOraVar.MaxLength = 4
                Me.Columns.Add(dcOraVar)

                dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
                dcFlagEdit.MaxLength = 1
                Me.Columns.Add(dcFlagEdit)

                ' KeyDic is the first column tagged "PK". ADO.NET attaches no behavior to
                ' ExtendedProperties, so the tag by itself sets no PrimaryKey and no constraint.
                ' KeyDic is enforced as a key only because the UniqueConstraint at the end of
                ' InitClass includes it.
                dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, MappingType.Element)
                dcKeyDic.MaxLength = 4
                ' The column was created just above, so its property collection is empty and this
                ' Add cannot meet a duplicate "PK" key. Running InitClass a second time would fail
                ' earlier anyway, at Columns.Add with a duplicate column name.
                dcKeyDic.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcKeyDic)

                ' KeyRagSoc is tagged "PK" but is not in the unique constraint, so two rows may
                ' share the same value here without any error from the table.
                dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, MappingType.Element)
                dcKeyRagSoc.MaxLength = 40
                dcKeyRagSoc.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcKeyRagSoc)

                ' The key fiscal-code column allows 17 characters, one more than the CodFis column
                ' defined further down.
                dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, MappingType.Element)
                dcKeyCodFis.MaxLength = 17
                dcKeyCodFis.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcKeyCodFis)

                dcSubIns = New DataColumn("SubIns", GetType(System.String), Nothing, MappingType.Element)
                dcSubIns.MaxLength = 1
                Me.Columns.Add(dcSubIns)

                ' The C_ columns from here through C_CodZon are all tagged "PK". Their lengths are
                ' 1, 2, 4 and 8 characters, and each limit is enforced on assignment.
                dcC_CodReg = New DataColumn("C_CodReg", GetType(System.String), Nothing, MappingType.Element)
                dcC_CodReg.MaxLength = 1
                dcC_CodReg.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcC_CodReg)

                dcC_CodPro = New DataColumn("C_CodPro", GetType(System.String), Nothing, MappingType.Element)
                dcC_CodPro.MaxLength = 2
                dcC_CodPro.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcC_CodPro)

                dcC_CodCom = New DataColumn("C_CodCom", GetType(System.String), Nothing, MappingType.Element)
                dcC_CodCom.MaxLength = 4
                dcC_CodCom.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcC_CodCom)

                dcC_CodZon = New DataColumn("C_CodZon", GetType(System.String), Nothing, MappingType.Element)
                dcC_CodZon.MaxLength = 8
                dcC_CodZon.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcC_CodZon)

                ' KEYCAF is a separate column from KEYCAF_852 further down. Both allow three
                ' characters and both are tagged "PK".
                dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, MappingType.Element)
                dcKEYCAF.MaxLength = 3
                dcKEYCAF.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcKEYCAF)

                dcCodComRes = New DataColumn("CodComRes", GetType(System.String), Nothing, MappingType.Element)
                dcCodComRes.MaxLength = 4
                dcCodComRes.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcCodComRes)

                ' PrgForn is tagged "PK". PrgForn2 is tagged too, but PrgForn_IRAP, which has the
                ' same three-character limit, is not.
                dcPrgForn = New DataColumn("PrgForn", GetType(System.String), Nothing, MappingType.Element)
                dcPrgForn.MaxLength = 3
                dcPrgForn.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcPrgForn)

                ' CodAnag allows up to 12 characters and is tagged "PK", but uniqueness is still
                ' checked only on KeyDic plus Sys_NumArc.
                dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, MappingType.Element)
                dcCodAnag.MaxLength = 12
                dcCodAnag.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcCodAnag)

                ' Int16 columns get no MaxLength, because the limit applies only to text columns.
                ' Values must fit from -32768 to 32767. Assigning 40000, or a string that does not
                ' convert to Int16, raises an exception when the row is set.
                dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, MappingType.Element)
                dcTipoDich.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcTipoDich)

                dcTipoDich_IRAP = New DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, MappingType.Element)
                dcTipoDich_IRAP.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcTipoDich_IRAP)

                ' This is the only PrgForn-style column without the "PK" tag.
                dcPrgForn_IRAP = New DataColumn("PrgForn_IRAP", GetType(System.String), Nothing, MappingType.Element)
                dcPrgForn_IRAP.MaxLength = 3
                Me.Columns.Add(dcPrgForn_IRAP)

                ' The Prg columns of type Int16 (PrgTipoDichRed, PrgTipoDichIrap, PrgTipoDichCNM)
                ' are all tagged "PK".
                dcPrgTipoDichRed = New DataColumn("PrgTipoDichRed", GetType(System.Int16), Nothing, MappingType.Element)
                dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcPrgTipoDichRed)

                dcReddIrap = New DataColumn("ReddIrap", GetType(System.Int16), Nothing, MappingType.Element)
                dcReddIrap.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcReddIrap)

                dcPrgTipoDichIrap = New DataColumn("PrgTipoDichIrap", GetType(System.Int16), Nothing, MappingType.Element)
                dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcPrgTipoDichIrap)

                dcTipoDichSemp770 = New DataColumn("TipoDichSemp770", GetType(System.Int16), Nothing, MappingType.Element)
                dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcTipoDichSemp770)

                ' CorrIntParz770 is a one-character text column, unlike the Int16 TipoDich columns
                ' around it.
                dcCorrIntParz770 = New DataColumn("CorrIntParz770", GetType(System.String), Nothing, MappingType.Element)
                dcCorrIntParz770.MaxLength = 1
                dcCorrIntParz770.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcCorrIntParz770)

                dcTipoDichCNM = New DataColumn("TipoDichCNM", GetType(System.Int16), Nothing, MappingType.Element)
                dcTipoDichCNM.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcTipoDichCNM)

                ' ImpDal and ImpAl hold eight-character text, so sorting or filtering on them
                ' compares text, not numbers. For example, "9" sorts after "10" because '9' is
                ' greater than '1'.
                dcImpDal = New DataColumn("ImpDal", GetType(System.String), Nothing, MappingType.Element)
                dcImpDal.MaxLength = 8
                dcImpDal.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcImpDal)

                dcImpAl = New DataColumn("ImpAl", GetType(System.String), Nothing, MappingType.Element)
                dcImpAl.MaxLength = 8
                dcImpAl.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcImpAl)

                ' Simulazione is tagged "PK". SimulazioneSecca, defined much later, is a separate
                ' one-character column with no tag.
                dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, MappingType.Element)
                dcSimulazione.MaxLength = 1
                dcSimulazione.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcSimulazione)

                dcPrgTipoDichCNM = New DataColumn("PrgTipoDichCNM", GetType(System.Int16), Nothing, MappingType.Element)
                dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcPrgTipoDichCNM)

                dcPrgForn2 = New DataColumn("PrgForn2", GetType(System.String), Nothing, MappingType.Element)
                dcPrgForn2.MaxLength = 3
                dcPrgForn2.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcPrgForn2)

                dcKEYCAF_852 = New DataColumn("KEYCAF_852", GetType(System.String), Nothing, MappingType.Element)
                dcKEYCAF_852.MaxLength = 3
                dcKEYCAF_852.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcKEYCAF_852)

                ' SatoLiq is the last column tagged "PK". Every column added after it carries no
                ' "PK" entry in ExtendedProperties.
                dcSatoLiq = New DataColumn("SatoLiq", GetType(System.String), Nothing, MappingType.Element)
                dcSatoLiq.MaxLength = 1
                dcSatoLiq.ExtendedProperties.Add("PK", True)
                Me.Columns.Add(dcSatoLiq)

                ' VariazioneCodFis starts the columns with no "PK" tag. It is Int16, so it follows
                ' the same range rule as the other Int16 columns.
                dcVariazioneCodFis = New DataColumn("VariazioneCodFis", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcVariazioneCodFis)

                ' CodFis allows 16 characters against 17 for KeyCodFis, so copying a full
                ' 17-character KeyCodFis value into it raises an exception.
                dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, MappingType.Element)
                dcCodFis.MaxLength = 16
                Me.Columns.Add(dcCodFis)

                dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, MappingType.Element)
                dcParIva.MaxLength = 11
                Me.Columns.Add(dcParIva)

                ' Surname and first name are capped at 24 and 20 characters. A longer name must be
                ' cut before it is assigned, or the row rejects it.
                dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, MappingType.Element)
                dcCognome.MaxLength = 24
                Me.Columns.Add(dcCognome)

                dcNome = New DataColumn("Nome", GetType(System.String), Nothing, MappingType.Element)
                dcNome.MaxLength = 20
                Me.Columns.Add(dcNome)

                dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, MappingType.Element)
                dcSesso.MaxLength = 1
                Me.Columns.Add(dcSesso)

                ' The birth date is an eight-character string. As with the other Dat columns, the
                ' table checks only the length, not the content.
                dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, MappingType.Element)
                dcDatNas.MaxLength = 8
                Me.Columns.Add(dcDatNas)

                dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, MappingType.Element)
                dcCodCom.MaxLength = 4
                Me.Columns.Add(dcCodCom)

                ' The place names ComNas, ComRes, ComFis and ComFis2 all share a 28-character
                ' limit. The matching Pro columns allow 2 characters.
                dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, MappingType.Element)
                dcComNas.MaxLength = 28
                Me.Columns.Add(dcComNas)

                dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, MappingType.Element)
                dcProNas.MaxLength = 2
                Me.Columns.Add(dcProNas)

                dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, MappingType.Element)
                dcComRes.MaxLength = 28
                Me.Columns.Add(dcComRes)

                dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, MappingType.Element)
                dcProRes.MaxLength = 2
                Me.Columns.Add(dcProRes)

                ' CapRes is text, so leading zeros in a five-character value are kept exactly as
                ' entered.
                dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, MappingType.Element)
                dcCapRes.MaxLength = 5
                Me.Columns.Add(dcCapRes)

                dcTipoRes = New DataColumn("TipoRes", GetType(System.String), Nothing, MappingType.Element)
                dcTipoRes.MaxLength = 10
                Me.Columns.Add(dcTipoRes)

                dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, MappingType.Element)
                dcIndRes.MaxLength = 30
                Me.Columns.Add(dcIndRes)

                dcNumCivRes = New DataColumn("NumCivRes", GetType(System.String), Nothing, MappingType.Element)
                dcNumCivRes.MaxLength = 5
                Me.Columns.Add(dcNumCivRes)

                dcFrazRes = New DataColumn("FrazRes", GetType(System.String), Nothing, MappingType.Element)
                dcFrazRes.MaxLength = 30
                Me.Columns.Add(dcFrazRes)

                ' DatVarRes and DatVarCiv are eight-character strings, while DatVar near the top
                ' of the table allows only six.
                dcDatVarRes = New DataColumn("DatVarRes", GetType(System.String), Nothing, MappingType.Element)
                dcDatVarRes.MaxLength = 8
                Me.Columns.Add(dcDatVarRes)

                dcVarCiv = New DataColumn("VarCiv", GetType(System.String), Nothing, MappingType.Element)
                dcVarCiv.MaxLength = 1
                Me.Columns.Add(dcVarCiv)

                dcStaCiv = New DataColumn("StaCiv", GetType(System.String), Nothing, MappingType.Element)
                dcStaCiv.MaxLength = 1
                Me.Columns.Add(dcStaCiv)

                dcAccEred = New DataColumn("AccEred", GetType(System.String), Nothing, MappingType.Element)
                dcAccEred.MaxLength = 1
                Me.Columns.Add(dcAccEred)

                dcLiqVol = New DataColumn("LiqVol", GetType(System.String), Nothing, MappingType.Element)
                dcLiqVol.MaxLength = 1
                Me.Columns.Add(dcLiqVol)

                dcDatVarCiv = New DataColumn("DatVarCiv", GetType(System.String), Nothing, MappingType.Element)
                dcDatVarCiv.MaxLength = 8
                Me.Columns.Add(dcDatVarCiv)

                dcDomicilioNoRes = New DataColumn("DomicilioNoRes", GetType(System.String), Nothing, MappingType.Element)
                dcDomicilioNoRes.MaxLength = 1
                Me.Columns.Add(dcDomicilioNoRes)

                dcVediIstruz = New DataColumn("VediIstruz", GetType(System.String), Nothing, MappingType.Element)
                dcVediIstruz.MaxLength = 1
                Me.Columns.Add(dcVediIstruz)

                ' Phone allows 14 characters, mobile number 12 and EMail 50. Any longer value
                ' fails at assignment, not when the table is saved.
                dcTelefono = New DataColumn("Telefono", GetType(System.String), Nothing, MappingType.Element)
                dcTelefono.MaxLength = 14
                Me.Columns.Add(dcTelefono)

                dcEMail = New DataColumn("EMail", GetType(System.String), Nothing, MappingType.Element)
                dcEMail.MaxLength = 50
                Me.Columns.Add(dcEMail)

                dcNumTelCel = New DataColumn("NumTelCel", GetType(System.String), Nothing, MappingType.Element)
                dcNumTelCel.MaxLength = 12
                Me.Columns.Add(dcNumTelCel)

                ' EveNat is one of the few Int16 columns in the personal-data block. The columns
                ' around it are text.
                dcEveNat = New DataColumn("EveNat", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcEveNat)

                dcCodComFis = New DataColumn("CodComFis", GetType(System.String), Nothing, MappingType.Element)
                dcCodComFis.MaxLength = 4
                Me.Columns.Add(dcCodComFis)

                dcComFis = New DataColumn("ComFis", GetType(System.String), Nothing, MappingType.Element)
                dcComFis.MaxLength = 28
                Me.Columns.Add(dcComFis)

                dcProFis = New DataColumn("ProFis", GetType(System.String), Nothing, MappingType.Element)
                dcProFis.MaxLength = 2
                Me.Columns.Add(dcProFis)

                ' FusioneComuniOld and FusioneComuni are both four-character text columns. Each is
                ' added right after its own group of Com/Pro columns.
                dcFusioneComuniOld = New DataColumn("FusioneComuniOld", GetType(System.String), Nothing, MappingType.Element)
                dcFusioneComuniOld.MaxLength = 4
                Me.Columns.Add(dcFusioneComuniOld)

                dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, MappingType.Element)
                dcCodReg.MaxLength = 2
                Me.Columns.Add(dcCodReg)

                dcDesReg = New DataColumn("DesReg", GetType(System.String), Nothing, MappingType.Element)
                dcDesReg.MaxLength = 40
                Me.Columns.Add(dcDesReg)

                dcCodComFis2 = New DataColumn("CodComFis2", GetType(System.String), Nothing, MappingType.Element)
                dcCodComFis2.MaxLength = 4
                Me.Columns.Add(dcCodComFis2)

                dcComFis2 = New DataColumn("ComFis2", GetType(System.String), Nothing, MappingType.Element)
                dcComFis2.MaxLength = 28
                Me.Columns.Add(dcComFis2)

                dcProFis2 = New DataColumn("ProFis2", GetType(System.String), Nothing, MappingType.Element)
                dcProFis2.MaxLength = 2
                Me.Columns.Add(dcProFis2)

                dcFusioneComuni = New DataColumn("FusioneComuni", GetType(System.String), Nothing, MappingType.Element)
                dcFusioneComuni.MaxLength = 4
                Me.Columns.Add(dcFusioneComuni)

                dcBarCas1 = New DataColumn("BarCas1", GetType(System.String), Nothing, MappingType.Element)
                dcBarCas1.MaxLength = 1
                Me.Columns.Add(dcBarCas1)

                dcBarCas2 = New DataColumn("BarCas2", GetType(System.String), Nothing, MappingType.Element)
                dcBarCas2.MaxLength = 1
                Me.Columns.Add(dcBarCas2)

                ' The columns for the foreign data (FisEst, StatoFed, StaEst, CodEst, ComEst,
                ' IndEst) each have their own length limit, ranging from 3 to 36 characters.
                dcFisEst = New DataColumn("FisEst", GetType(System.String), Nothing, MappingType.Element)
                dcFisEst.MaxLength = 20
                Me.Columns.Add(dcFisEst)

                dcStatoFed = New DataColumn("StatoFed", GetType(System.String), Nothing, MappingType.Element)
                dcStatoFed.MaxLength = 36
                Me.Columns.Add(dcStatoFed)

                dcStaEst = New DataColumn("StaEst", GetType(System.String), Nothing, MappingType.Element)
                dcStaEst.MaxLength = 24
                Me.Columns.Add(dcStaEst)

                dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, MappingType.Element)
                dcCodEst.MaxLength = 3
                Me.Columns.Add(dcCodEst)

                dcComEst = New DataColumn("ComEst", GetType(System.String), Nothing, MappingType.Element)
                dcComEst.MaxLength = 21
                Me.Columns.Add(dcComEst)

                dcIndEst = New DataColumn("IndEst", GetType(System.String), Nothing, MappingType.Element)
                dcIndEst.MaxLength = 35
                Me.Columns.Add(dcIndEst)

                dcNonResSchumi = New DataColumn("NonResSchumi", GetType(System.String), Nothing, MappingType.Element)
                dcNonResSchumi.MaxLength = 1
                Me.Columns.Add(dcNonResSchumi)

                dcTipoApp = New DataColumn("TipoApp", GetType(System.String), Nothing, MappingType.Element)
                dcTipoApp.MaxLength = 1
                Me.Columns.Add(dcTipoApp)

                dcRifInt = New DataColumn("RifInt", GetType(System.String), Nothing, MappingType.Element)
                dcRifInt.MaxLength = 20
                Me.Columns.Add(dcRifInt)

                ' RifConv is Int16 even though RifInt just above it is text.
                dcRifConv = New DataColumn("RifConv", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcRifConv)

                ' From NonInviareMail through MailInviataProConv, every column is a one-character
                ' text column. The table checks only that the value has at most one character, not
                ' which character it is.
                dcNonInviareMail = New DataColumn("NonInviareMail", GetType(System.String), Nothing, MappingType.Element)
                dcNonInviareMail.MaxLength = 1
                Me.Columns.Add(dcNonInviareMail)

                dcMailInviataLaser = New DataColumn("MailInviataLaser", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataLaser.MaxLength = 1
                Me.Columns.Add(dcMailInviataLaser)

                dcMailInviataRiep = New DataColumn("MailInviataRiep", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataRiep.MaxLength = 1
                Me.Columns.Add(dcMailInviataRiep)

                dcMailInviataImpTel = New DataColumn("MailInviataImpTel", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataImpTel.MaxLength = 1
                Me.Columns.Add(dcMailInviataImpTel)

                dcMailInviataSaldoAcc = New DataColumn("MailInviataSaldoAcc", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataSaldoAcc.MaxLength = 1
                Me.Columns.Add(dcMailInviataSaldoAcc)

                dcMailInviataIIAcc = New DataColumn("MailInviataIIAcc", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataIIAcc.MaxLength = 1
                Me.Columns.Add(dcMailInviataIIAcc)

                dcMailInviataCirc = New DataColumn("MailInviataCirc", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataCirc.MaxLength = 1
                Me.Columns.Add(dcMailInviataCirc)

                dcMailInviataRivIvs = New DataColumn("MailInviataRivIvs", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataRivIvs.MaxLength = 1
                Me.Columns.Add(dcMailInviataRivIvs)

                dcMailImpTel58 = New DataColumn("MailImpTel58", GetType(System.String), Nothing, MappingType.Element)
                dcMailImpTel58.MaxLength = 1
                Me.Columns.Add(dcMailImpTel58)

                dcMailInvVersamenti = New DataColumn("MailInvVersamenti", GetType(System.String), Nothing, MappingType.Element)
                dcMailInvVersamenti.MaxLength = 1
                Me.Columns.Add(dcMailInvVersamenti)

                dcMailInviataVer = New DataColumn("MailInviataVer", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataVer.MaxLength = 1
                Me.Columns.Add(dcMailInviataVer)

                dcMailInviataContrIVS = New DataColumn("MailInviataContrIVS", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataContrIVS.MaxLength = 1
                Me.Columns.Add(dcMailInviataContrIVS)

                dcMailInvImpFamAzCon = New DataColumn("MailInvImpFamAzCon", GetType(System.String), Nothing, MappingType.Element)
                dcMailInvImpFamAzCon.MaxLength = 1
                Me.Columns.Add(dcMailInvImpFamAzCon)

                dcMailInviataVers = New DataColumn("MailInviataVers", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataVers.MaxLength = 1
                Me.Columns.Add(dcMailInviataVers)

                dcMailInviataProConv = New DataColumn("MailInviataProConv", GetType(System.String), Nothing, MappingType.Element)
                dcMailInviataProConv.MaxLength = 1
                Me.Columns.Add(dcMailInviataProConv)

                dcSimulazioneSecca = New DataColumn("SimulazioneSecca", GetType(System.String), Nothing, MappingType.Element)
                dcSimulazioneSecca.MaxLength = 1
                Me.Columns.Add(dcSimulazioneSecca)

                ' Provenienza is Int16 with no MaxLength, so any value in the Int16 range is
                ' accepted.
                dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcProvenienza)

                dcCollImmobiliDis = New DataColumn("CollImmobiliDis", GetType(System.String), Nothing, MappingType.Element)
                dcCollImmobiliDis.MaxLength = 1
                Me.Columns.Add(dcCollImmobiliDis)

                dcImmSeqEse = New DataColumn("ImmSeqEse", GetType(System.String), Nothing, MappingType.Element)
                dcImmSeqEse.MaxLength = 1
                Me.Columns.Add(dcImmSeqEse)

                dcCessAtt = New DataColumn("CessAtt", GetType(System.String), Nothing, MappingType.Element)
                dcCessAtt.MaxLength = 1
                Me.Columns.Add(dcCessAtt)

                dcEreditaSeq = New DataColumn("EreditaSeq", GetType(System.String), Nothing, MappingType.Element)
                dcEreditaSeq.MaxLength = 1
                Me.Columns.Add(dcEreditaSeq)

                ' CodEstContr and CodCafCassFisc both use the three-character limit also used by
                ' KEYCAF.
                dcCodEstContr = New DataColumn("CodEstContr", GetType(System.String), Nothing, MappingType.Element)
                dcCodEstContr.MaxLength = 3
                Me.Columns.Add(dcCodEstContr)

                ' The Stato columns of type Int16 from here on (StatoTelDich, StatoTelDich258 and
                ' the StatoOTP group) carry no length limit, only the Int16 range.
                dcStatoTelDich = New DataColumn("StatoTelDich", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoTelDich)

                dcStatoTelDich258 = New DataColumn("StatoTelDich258", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoTelDich258)

                dcCodCafCassFisc = New DataColumn("CodCafCassFisc", GetType(System.String), Nothing, MappingType.Element)
                dcCodCafCassFisc.MaxLength = 3
                Me.Columns.Add(dcCodCafCassFisc)

                dcStatoOTPImpTelRedd = New DataColumn("StatoOTPImpTelRedd", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPImpTelRedd)

                dcStatoOTPImpTel258 = New DataColumn("StatoOTPImpTel258", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPImpTel258)

                dcStatoOTPImpFam = New DataColumn("StatoOTPImpFam", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPImpFam)

                dcStatoOTPAzCon = New DataColumn("StatoOTPAzCon", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPAzCon)

                dcStatoOTPAutOneri = New DataColumn("StatoOTPAutOneri", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPAutOneri)

                dcStatoOTPAutFamCar = New DataColumn("StatoOTPAutFamCar", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPAutFamCar)

                dcRidAccAttCess = New DataColumn("RidAccAttCess", GetType(System.String), Nothing, MappingType.Element)
                dcRidAccAttCess.MaxLength = 1
                Me.Columns.Add(dcRidAccAttCess)

                dcDichAgg730 = New DataColumn("DichAgg730", GetType(System.String), Nothing, MappingType.Element)
                dcDichAgg730.MaxLength = 1
                Me.Columns.Add(dcDichAgg730)

                ' This download date is an eight-character string, like the other date columns in
                ' the table.
                dcAER_DatScaricamento = New DataColumn("AER_DatScaricamento", GetType(System.String), Nothing, MappingType.Element)
                dcAER_DatScaricamento.MaxLength = 8
                Me.Columns.Add(dcAER_DatScaricamento)

                ' AER_TotRuoli is the only Decimal column in the table. It holds exact base-10
                ' amounts, so a value like 0.1 plus 0.2 gives exactly 0.3 with no binary
                ' floating-point rounding.
                dcAER_TotRuoli = New DataColumn("AER_TotRuoli", GetType(System.Decimal), Nothing, MappingType.Element)
                Me.Columns.Add(dcAER_TotRuoli)

                dcIIAccontoRid = New DataColumn("IIAccontoRid", GetType(System.String), Nothing, MappingType.Element)
                dcIIAccontoRid.MaxLength = 1
                Me.Columns.Add(dcIIAccontoRid)

                dcStatoOTPDelega = New DataColumn("StatoOTPDelega", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPDelega)

                dcStatoOTPDelegaSucc = New DataColumn("StatoOTPDelegaSucc", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPDelegaSucc)

                dcStatoOTPRifiuto = New DataColumn("StatoOTPRifiuto", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPRifiuto)

                dcStatoOTPRifiutoSucc = New DataColumn("StatoOTPRifiutoSucc", GetType(System.Int16), Nothing, MappingType.Element)
                Me.Columns.Add(dcStatoOTPRifiutoSucc)

                ' Sys_NumArc is not tagged "PK" but is the second column of the unique constraint
                ' added at the end. Because that constraint is a primary key, ADO.NET also makes
                ' this column non-nullable.
                dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
                dcSys_NumArc.MaxLength = 3
                Me.Columns.Add(dcSys_NumArc)

                ' Sys_Identity is a row counter owned by the table, separate from the key columns.
                dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
                ' With AllowDBNull False, a row whose Sys_Identity is DBNull is rejected.
                ' AutoIncrement normally fills the value before that check can fail.
                dcSys_Identity.AllowDBNull = False
                ' With seed 1 and step 1, NewRow hands out 1, 2, 3 and so on within this
                ' DataTable. The numbers are local to the in-memory table and are not read back
                ' from any database.
                dcSys_Identity.AutoIncrement = True
                dcSys_Identity.AutoIncrementSeed = 1
                dcSys_Identity.AutoIncrementStep = 1
                ' Sys_Identity is added last, so it takes the highest ordinal, after all the data
                ' columns.
                Me.Columns.Add(dcSys_Identity)

                ' The last argument True makes this constraint the table's PrimaryKey, so KeyDic
                ' and Sys_NumArc become non-nullable. The pair must be unique across rows. For
                ' example, adding a second row with KeyDic "0001" and Sys_NumArc "001" raises a
                ' ConstraintException. The constraint must come after both Columns.Add calls,
                ' because it can only use columns that already belong to this table.
                Constraints.Add(New UniqueConstraint("Uqc740_001", New DataColumn() {dcKeyDic, dcSys_NumArc}, True))

            End Sub

            ''' <summary>
            ''' Each Column property simply returns the field set in InitClass. If it is read before
            ''' InitClass runs, it returns Nothing, because the field still holds its default.
            ''' </summary>
            Public ReadOnly Property FLAGColumn() As DataColumn
                Get
                    Return dcFLAG
                End Get
            End Property

            Public ReadOnly Property DatVarColumn() As DataColumn
                Get
                    Return dcDatVar
                End Get
            End Property

            Public ReadOnly Property OraVarColumn() As DataColumn
                Get
                    Return dcOraVar
                End Get
            End Property

            Public ReadOnly Property FlagEditColumn() As DataColumn
                Get
                    Return dcFlagEdit
                End Get
            End Property

            ''' <summary>
            ''' KeyDicColumn returns one of the two primary-key columns. Unlike the other
            ''' "PK"-tagged columns, its values are checked for uniqueness together with Sys_NumArc.
            ''' </summary>
            Public ReadOnly Property KeyDicColumn() As DataColumn
                Get
                    Return dcKeyDic
                End Get
            End Property

            Public ReadOnly Property KeyRagSocColumn() As DataColumn
                Get
                    Return dcKeyRagSoc
                End Get
            End Property

            Public ReadOnly Property KeyCodFisColumn() As DataColumn
                Get
                    Return dcKeyCodFis
                End Get
            End Property

            Public ReadOnly Property SubInsColumn() As DataColumn
                Get
                    Return dcSubIns
                End Get
            End Property

            Public ReadOnly Property C_CodRegColumn() As DataColumn
                Get
                    Return dcC_CodReg
                End Get
            End Property

            Public ReadOnly Property C_CodProColumn() As DataColumn
                Get
                    Return dcC_CodPro
                End Get
            End Property

            Public ReadOnly Property C_CodComColumn() As DataColumn
                Get
                    Return dcC_CodCom
                End Get
            End Property

            Public ReadOnly Property C_CodZonColumn() As DataColumn
                Get
                    Return dcC_CodZon
                End Get
            End Property

            ''' <summary>
            ''' KEYCAFColumn returns the KEYCAF column only. KEYCAF_852 is a separate column object.
            ''' </summary>
            Public ReadOnly Property KEYCAFColumn() As DataColumn
                Get
                    Return dcKEYCAF
                End Get
            End Property

        End Class

End Class

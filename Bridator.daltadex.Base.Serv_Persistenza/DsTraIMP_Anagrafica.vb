' Defines the schema of the IMP_001 table inside the dsTraIMP_Anagrafica dataset. InitClass
' creates every column with its data type and, for string columns, a maximum length. It tags a
' subset of columns with the extended property "PK", gives Sys_Identity an auto-increment counter,
' and ends with a unique constraint over KeyDic and Sys_NumArc. The read-only Column properties
' hand back the same DataColumn instances that InitClass assigns to the dc fields. InitClass must
' therefore run before any of those properties is read; until then the fields, and so the
' properties, are Nothing.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_001DataTable
        Inherits DataTableBase

        ''' <summary>
        ''' InitClass adds the columns to Columns in a fixed sequence, so ordinals follow the order
        ''' below: FLAG is 0, DatVar 1, OraVar 2, FlagEdit 3 and KeyDic 4. Any code that reads row
        ''' values by index rather than by name relies on this sequence, so inserting or moving a
        ''' column shifts every later ordinal. Running InitClass twice on the same table would fail,
        ''' because Columns.Add raises DuplicateNameException for a second column with an existing
        ''' name.
        ''' </summary>
        Private Sub InitClass()

            ' Every column is built the same way: a name, a type, and Nothing as the expression,
            ' so it stores values instead of computing them. MappingType.Element makes WriteXml
            ' write the value as a child element of the row. AllowDBNull keeps its default of True
            ' on every column except Sys_Identity, so all other columns can hold DBNull.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength only has an effect on string columns. Assigning a longer string raises an
            ' ArgumentException instead of truncating it. With a limit of 1, "S" is accepted and
            ' "SI" is rejected.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar accepts at most 6 characters and OraVar at most 4, so a 7-character string
            ' set into DatVar raises an error on assignment.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 6
            ' The extended property PK set to True is only a marker stored in the column's
            ' ExtendedProperties collection, and ADO.NET does not act on it. Marked columns still
            ' accept duplicate values unless a constraint says otherwise. The only uniqueness that
            ' is enforced comes from the constraint at the end of InitClass, which uses KeyDic
            ' together with Sys_NumArc rather than the set of marked columns.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyDic)

            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            ' KeyRagSoc is capped at 40 characters, while RagSoc further down allows 60. Copying a
            ' 45-character RagSoc value into KeyRagSoc therefore throws unless the value is
            ' shortened first.
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyRagSoc)

            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' KeyCodFis allows 17 characters and CodFis allows 16. Any CodFis value fits into
            ' KeyCodFis, but a 17-character KeyCodFis value cannot be copied into CodFis.
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodFis)

            dcSubIns = New DataColumn("SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSubIns.MaxLength = 1
            Columns.Add(dcSubIns)

            dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodAnag)

            ' Int16 columns hold values from -32768 to 32767. Setting a value outside that range,
            ' such as 40000, raises an error on assignment rather than wrapping around. Int16
            ' columns have no MaxLength.
            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDich.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTipoDich)

            ' PrgTipoDichRed, ReddIrap, PrgTipoDichIrap and TipoDichSemp770 continue the run of
            ' marked Int16 columns; reading any of them returns a Short, or DBNull if it was never
            ' set.
            dcPrgTipoDichRed = New DataColumn("PrgTipoDichRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
            Columns.Add(dcPrgTipoDichRed)

            dcReddIrap = New DataColumn("ReddIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcReddIrap.ExtendedProperties.Add("PK", True)
            Columns.Add(dcReddIrap)

            dcPrgTipoDichIrap = New DataColumn("PrgTipoDichIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
            Columns.Add(dcPrgTipoDichIrap)

            dcTipoDichSemp770 = New DataColumn("TipoDichSemp770", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTipoDichSemp770)

            ' CorrIntParz770 is the one string column inside the run of marked Int16 columns, with
            ' room for a single character.
            dcCorrIntParz770 = New DataColumn("CorrIntParz770", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCorrIntParz770.MaxLength = 1
            dcCorrIntParz770.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCorrIntParz770)

            dcTipoDichIrap = New DataColumn("TipoDichIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDichIrap.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTipoDichIrap)

            dcTipoDichCNM = New DataColumn("TipoDichCNM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDichCNM.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTipoDichCNM)

            ' IniPer and FinPer are plain strings of up to 8 characters each. No date parsing or
            ' range check happens here, so any text within the length limit is accepted, and
            ' comparing them compares text.
            dcIniPer = New DataColumn("IniPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIniPer.MaxLength = 8
            dcIniPer.ExtendedProperties.Add("PK", True)
            Columns.Add(dcIniPer)

            dcFinPer = New DataColumn("FinPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFinPer.MaxLength = 8
            dcFinPer.ExtendedProperties.Add("PK", True)
            Columns.Add(dcFinPer)

            dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            dcSimulazione.ExtendedProperties.Add("PK", True)
            Columns.Add(dcSimulazione)

            dcPrgTipoDichCNM = New DataColumn("PrgTipoDichCNM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
            Columns.Add(dcPrgTipoDichCNM)

            ' FisDiv starts a long run of columns without the PK marker; the marker appears once
            ' more, on StatoDiv further down.
            dcFisDiv = New DataColumn("FisDiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFisDiv)

            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            Columns.Add(dcCodFis)

            dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva.MaxLength = 11
            Columns.Add(dcParIva)

            dcTelefono = New DataColumn("Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTelefono.MaxLength = 14
            Columns.Add(dcTelefono)

            dcFax = New DataColumn("Fax", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFax.MaxLength = 14
            Columns.Add(dcFax)

            dcNumRegImp = New DataColumn("NumRegImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumRegImp.MaxLength = 16
            Columns.Add(dcNumRegImp)

            ' AliIres and AliIrap are Int16, while the IRES_ and Ali_ groups further down are
            ' Decimal. Moving values between them therefore needs a type conversion.
            dcAliIres = New DataColumn("AliIres", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAliIres)

            dcAliIrap = New DataColumn("AliIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAliIrap)

            dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCognome.MaxLength = 20
            Columns.Add(dcCognome)

            dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNome.MaxLength = 20
            Columns.Add(dcNome)

            dcCittad = New DataColumn("Cittad", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCittad.MaxLength = 3
            Columns.Add(dcCittad)

            dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatNas.MaxLength = 8
            Columns.Add(dcDatNas)

            dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSesso.MaxLength = 1
            Columns.Add(dcSesso)

            dcCodComNas = New DataColumn("CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComNas.MaxLength = 4
            Columns.Add(dcCodComNas)

            dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComNas.MaxLength = 28
            Columns.Add(dcComNas)

            dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProNas.MaxLength = 2
            Columns.Add(dcProNas)

            dcSigla = New DataColumn("Sigla", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSigla.MaxLength = 24
            Columns.Add(dcSigla)

            dcStaEst = New DataColumn("StaEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStaEst.MaxLength = 25
            Columns.Add(dcStaEst)

            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            Columns.Add(dcCodEst)

            dcFisEst = New DataColumn("FisEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFisEst.MaxLength = 20
            Columns.Add(dcFisEst)

            ' At 60 characters RagSoc has the widest limit in the table, shared with DesAt,
            ' DesAtt, DesAttOld and DesAtOld.
            dcRagSoc = New DataColumn("RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRagSoc.MaxLength = 60
            Columns.Add(dcRagSoc)

            dcCodComFis = New DataColumn("CodComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComFis.MaxLength = 4
            Columns.Add(dcCodComFis)

            dcComFis = New DataColumn("ComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComFis.MaxLength = 28
            Columns.Add(dcComFis)

            dcProFis = New DataColumn("ProFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProFis.MaxLength = 2
            Columns.Add(dcProFis)

            ' The Fis group and the For group have matching shapes. Com is 28 characters (as is
            ' ComNas), Pro is 2 (as is ProNas), Ind is 35 and Cap is 5. Values can therefore be
            ' copied between the groups without length errors.
            dcIndFis = New DataColumn("IndFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndFis.MaxLength = 35
            Columns.Add(dcIndFis)

            dcCapFis = New DataColumn("CapFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapFis.MaxLength = 5
            Columns.Add(dcCapFis)

            dcCodComFor = New DataColumn("CodComFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComFor.MaxLength = 4
            Columns.Add(dcCodComFor)

            dcComFor = New DataColumn("ComFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComFor.MaxLength = 28
            Columns.Add(dcComFor)

            dcProFor = New DataColumn("ProFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProFor.MaxLength = 2
            Columns.Add(dcProFor)

            dcIndFor = New DataColumn("IndFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndFor.MaxLength = 35
            Columns.Add(dcIndFor)

            dcCapFor = New DataColumn("CapFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapFor.MaxLength = 5
            Columns.Add(dcCapFor)

            dcRifConv = New DataColumn("RifConv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRifConv)

            dcCalcAliIres = New DataColumn("CalcAliIres", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcAliIres)

            ' IRES_2_1 to IRES_2_6 are added before IRES_1_1 to IRES_1_6, so the _2_ columns get
            ' the lower ordinals. All twelve are Decimal, which stores values such as 0.1 exactly,
            ' with no binary rounding and no length limit.
            dcIRES_2_1 = New DataColumn("IRES_2_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_1)

            dcIRES_2_2 = New DataColumn("IRES_2_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_2)

            dcIRES_2_3 = New DataColumn("IRES_2_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_3)

            dcIRES_2_4 = New DataColumn("IRES_2_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_4)

            dcIRES_2_5 = New DataColumn("IRES_2_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_5)

            dcIRES_2_6 = New DataColumn("IRES_2_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_6)

            dcIRES_1_1 = New DataColumn("IRES_1_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_1)

            dcIRES_1_2 = New DataColumn("IRES_1_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_2)

            dcIRES_1_3 = New DataColumn("IRES_1_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_3)

            dcIRES_1_4 = New DataColumn("IRES_1_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_4)

            dcIRES_1_5 = New DataColumn("IRES_1_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_5)

            dcIRES_1_6 = New DataColumn("IRES_1_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_6)

            dcCalcAliIrap = New DataColumn("CalcAliIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcAliIrap)

            ' The Ali_ block has the same layout as the IRES_ block. It has twelve Decimal columns
            ' with _2_ before _1_, and is preceded by its own Int16 switch column, CalcAliIrap,
            ' just as the IRES_ block follows CalcAliIres.
            dcAli_2_1 = New DataColumn("Ali_2_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_1)

            dcAli_2_2 = New DataColumn("Ali_2_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_2)

            dcAli_2_3 = New DataColumn("Ali_2_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_3)

            dcAli_2_4 = New DataColumn("Ali_2_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_4)

            dcAli_2_5 = New DataColumn("Ali_2_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_5)

            dcAli_2_6 = New DataColumn("Ali_2_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_6)

            dcAli_1_1 = New DataColumn("Ali_1_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_1)

            dcAli_1_2 = New DataColumn("Ali_1_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_2)

            dcAli_1_3 = New DataColumn("Ali_1_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_3)

            dcAli_1_4 = New DataColumn("Ali_1_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_4)

            dcAli_1_5 = New DataColumn("Ali_1_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_5)

            dcAli_1_6 = New DataColumn("Ali_1_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_6)

            ' LiqFall begins a stretch of single-character string columns mixed with Int16
            ' columns. Each string here rejects anything longer than one character, so a
            ' two-letter value has to be reduced before it is stored.
            dcLiqFall = New DataColumn("LiqFall", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcLiqFall.MaxLength = 1
            Columns.Add(dcLiqFall)

            dcCodif = New DataColumn("Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodif.MaxLength = 6
            Columns.Add(dcCodif)

            dcDesAt = New DataColumn("DesAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesAt.MaxLength = 60
            Columns.Add(dcDesAt)

            dcTassazione = New DataColumn("Tassazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTassazione)

            dcTrasparenza = New DataColumn("Trasparenza", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTrasparenza.MaxLength = 1
            Columns.Add(dcTrasparenza)

            dcGeneraScCont = New DataColumn("GeneraScCont", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGeneraScCont)

            dcTassCons = New DataColumn("TassCons", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTassCons.MaxLength = 1
            Columns.Add(dcTassCons)

            dcTrust = New DataColumn("Trust", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTrust.MaxLength = 1
            Columns.Add(dcTrust)

            dcRegimeSIIQ = New DataColumn("RegimeSIIQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegimeSIIQ.MaxLength = 1
            Columns.Add(dcRegimeSIIQ)

            ' FlagIAnnoFisc, FlagIAnnoDed, RicStorico, CalcIres and CalcIrap are Int16 rather than
            ' one-character strings. Code that sets them must pass numbers, not text flags.
            dcFlagIAnnoFisc = New DataColumn("FlagIAnnoFisc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagIAnnoFisc)

            dcFlagIAnnoDed = New DataColumn("FlagIAnnoDed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagIAnnoDed)

            dcRicStorico = New DataColumn("RicStorico", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicStorico)

            dcCalcIres = New DataColumn("CalcIres", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcIres)

            dcCalcIrap = New DataColumn("CalcIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcIrap)

            ' EMail allows 50 characters; a longer address raises an error on assignment.
            dcEMail = New DataColumn("EMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEMail.MaxLength = 50
            Columns.Add(dcEMail)

            dcNonInviareMail = New DataColumn("NonInviareMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNonInviareMail.MaxLength = 1
            Columns.Add(dcNonInviareMail)

            dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller01.MaxLength = 1
            Columns.Add(dcFiller01)

            dcAttCess = New DataColumn("AttCess", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAttCess.MaxLength = 1
            Columns.Add(dcAttCess)

            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            Columns.Add(dcCodReg)

            dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 5
            Columns.Add(dcCodAtt)

            dcDesAtt = New DataColumn("DesAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesAtt.MaxLength = 60
            Columns.Add(dcDesAtt)

            dcTipoCont = New DataColumn("TipoCont", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoCont)

            dcImpCon = New DataColumn("ImpCon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImpCon.MaxLength = 1
            Columns.Add(dcImpCon)

            ' StatoDiv is the last column given the PK marker. StatoDivPost, added later with the
            ' same Int16 type, is unmarked.
            dcStatoDiv = New DataColumn("StatoDiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcStatoDiv.ExtendedProperties.Add("PK", True)
            Columns.Add(dcStatoDiv)

            dcStatoPF = New DataColumn("StatoPF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoPF)

            dcRegione = New DataColumn("Regione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegione.MaxLength = 40
            Columns.Add(dcRegione)

            dcCalcDispIrap = New DataColumn("CalcDispIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcDispIrap)

            dcCodSog = New DataColumn("CodSog", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCodSog)

            dcDispIrap = New DataColumn("DispIrap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDispIrap.MaxLength = 6
            Columns.Add(dcDispIrap)

            dcSituaz = New DataColumn("Situaz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSituaz.MaxLength = 1
            Columns.Add(dcSituaz)

            dcNatura = New DataColumn("Natura", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNatura)

            ' Each Old column repeats the type and length of its current counterpart: CodReg 2,
            ' Regione 40, ImpCon 1, CodAtt 5, DesAtt 60, CalcDispIrap Int16, CodSog Int16 and
            ' DispIrap 6. A value can therefore be copied from a current column to its Old pair
            ' without a length or type error.
            dcCodRegOld = New DataColumn("CodRegOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodRegOld.MaxLength = 2
            Columns.Add(dcCodRegOld)

            dcRegioneOld = New DataColumn("RegioneOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegioneOld.MaxLength = 40
            Columns.Add(dcRegioneOld)

            dcImpConOld = New DataColumn("ImpConOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImpConOld.MaxLength = 1
            Columns.Add(dcImpConOld)

            dcCodAttOld = New DataColumn("CodAttOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAttOld.MaxLength = 5
            Columns.Add(dcCodAttOld)

            dcDesAttOld = New DataColumn("DesAttOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesAttOld.MaxLength = 60
            Columns.Add(dcDesAttOld)

            dcCalcDispIrapOld = New DataColumn("CalcDispIrapOld", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcDispIrapOld)

            dcCodSogOld = New DataColumn("CodSogOld", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCodSogOld)

            dcDispIrapOld = New DataColumn("DispIrapOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDispIrapOld.MaxLength = 6
            Columns.Add(dcDispIrapOld)

            dcEditCampiCol = New DataColumn("EditCampiCol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEditCampiCol.MaxLength = 1
            Columns.Add(dcEditCampiCol)

            dcVariazioneCodFis = New DataColumn("VariazioneCodFis", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVariazioneCodFis)

            dcStatoDivPost = New DataColumn("StatoDivPost", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoDivPost)

            dcSocInCorso = New DataColumn("SocInCorso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSocInCorso.MaxLength = 1
            Columns.Add(dcSocInCorso)

            dcMaggiorazioneIres = New DataColumn("MaggiorazioneIres", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMaggiorazioneIres.MaxLength = 1
            Columns.Add(dcMaggiorazioneIres)

            dcMaggiIresAnnoPrec = New DataColumn("MaggiIresAnnoPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMaggiIresAnnoPrec.MaxLength = 1
            Columns.Add(dcMaggiIresAnnoPrec)

            dcCollImmobiliDis = New DataColumn("CollImmobiliDis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCollImmobiliDis.MaxLength = 1
            Columns.Add(dcCollImmobiliDis)

            dcMailInviataRiep = New DataColumn("MailInviataRiep", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMailInviataRiep.MaxLength = 1
            Columns.Add(dcMailInviataRiep)

            dcNonResidente = New DataColumn("NonResidente", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNonResidente.MaxLength = 1
            Columns.Add(dcNonResidente)

            dcStabOrg = New DataColumn("StabOrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStabOrg.MaxLength = 1
            Columns.Add(dcStabOrg)

            dcImpresaSociale = New DataColumn("ImpresaSociale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImpresaSociale.MaxLength = 1
            Columns.Add(dcImpresaSociale)

            dcCodCafCassFisc = New DataColumn("CodCafCassFisc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCafCassFisc.MaxLength = 3
            Columns.Add(dcCodCafCassFisc)

            ' AddIRES is Int16 while AddIRESNew is a one-character string, so moving a value
            ' between them requires a conversion.
            dcAddIRES = New DataColumn("AddIRES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAddIRES)

            dcContMagg = New DataColumn("ContMagg", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContMagg)

            dcAddIRESNew = New DataColumn("AddIRESNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAddIRESNew.MaxLength = 1
            Columns.Add(dcAddIRESNew)

            dcNoContPrimaNota = New DataColumn("NoContPrimaNota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoContPrimaNota.MaxLength = 1
            Columns.Add(dcNoContPrimaNota)

            ' Sys_NumArc holds up to 5 characters and forms the enforced unique key together with
            ' KeyDic, even though it carries no PK marker.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 5
            Columns.Add(dcSys_NumArc)

            ' Sys_Identity is the only column set to reject DBNull. Because it auto-increments, a
            ' row added without a value still gets one, so the restriction does not block ordinary
            ' inserts.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' A seed of 1 and a step of 1 mean that three rows added without explicit values
            ' receive 1, 2 and 3. Each table instance keeps its own counter, and values are Int32,
            ' so they cannot exceed 2147483647.
            With dcSys_Identity
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            ' Sys_Identity is added after Sys_NumArc and before CodifOld, which fixes its ordinal
            ' relative to both.
            Columns.Add(dcSys_Identity)

            ' CodifOld and DesAtOld match Codif (6 characters) and DesAt (60 characters),
            ' following the same current/Old pairing as the columns above.
            dcCodifOld = New DataColumn("CodifOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodifOld.MaxLength = 6
            Columns.Add(dcCodifOld)

            dcDesAtOld = New DataColumn("DesAtOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesAtOld.MaxLength = 60
            Columns.Add(dcDesAtOld)

            '@@@' Unique constraint for table IMP_001.
            Dim oConstraint As UniqueConstraint
            ' In VB the bound in oConstraintCols(1) is the last index, not the length. The array
            ' therefore holds exactly two elements, at indexes 0 and 1, one for each key column.
            Dim oConstraintCols(1) As DataColumn
            oConstraintCols(0) = dcKeyDic
            oConstraintCols(1) = dcSys_NumArc
            ' The third argument, True, makes the constraint the table's primary key. Rows with
            ' KeyDic "A" and Sys_NumArc "1" and with KeyDic "A" and Sys_NumArc "2" can coexist,
            ' but a second row repeating "A" and "1" raises a ConstraintException when added.
            ' Rows.Find takes its values in the order KeyDic, then Sys_NumArc.
            oConstraint = New UniqueConstraint("UqcIMP_001", oConstraintCols, True)
            ' The constraint is added only after every column is in Columns, because it can
            ' reference only columns that already belong to this table. Adding it to a table whose
            ' rows already repeat a KeyDic and Sys_NumArc pair would throw.
            Constraints.Add(oConstraint)
        End Sub

#Region " Column Access "
        ''' <summary>
        ''' Each accessor returns the instance InitClass stored in the matching field. Callers can
        ''' read and write rows by DataColumn instead of by name string, which avoids a name lookup
        ''' and a misspelled name.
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
        ''' KeyDicColumn returns the column that carries the PK marker and is also the first column
        ''' of the enforced key, so lookups and comparisons on the key can use it directly.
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
        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property
        ''' <summary>
        ''' TipoDichColumn and the accessors after it return Int16 columns, so values read through
        ''' them arrive as boxed Short, or as DBNull when unset.
        ''' </summary>
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return dcPrgTipoDichRed
            End Get
        End Property
        Public ReadOnly Property ReddIrapColumn() As DataColumn
            Get
                Return dcReddIrap
            End Get
        End Property
        ''' <summary>
        ''' Like the other accessors, PrgTipoDichIrapColumn does no lookup by name. Renaming the
        ''' column string in InitClass does not break it, while assigning a different DataColumn to
        ''' dcPrgTipoDichIrap changes what it returns.
        ''' </summary>
        Public ReadOnly Property PrgTipoDichIrapColumn() As DataColumn
            Get
                Return dcPrgTipoDichIrap
            End Get
        End Property
#End Region

    End Class

End Class

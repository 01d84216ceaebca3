Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _F24_014DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field below holds one DataColumn of the F24_014 table, 469 in all. They are grouped
        ''' by form section. Most sections repeat a fixed set of columns under a numeric suffix, so
        ''' the same base name appears once per slot.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        ''' <summary>
        ''' These fields do not set the order of the table's columns. A DataTable orders its columns
        ''' by how they are added to its Columns collection, so moving a declaration changes nothing
        ''' at runtime.
        ''' </summary>
        Private dcDatVar As System.Data.DataColumn
        ''' <summary>
        ''' Neither constructor below assigns any of these fields itself. An unassigned DataColumn
        ''' field holds Nothing, so code that reads one must run after whatever sets it. OldOraVar
        ''' and the OraVar field further down are two separate columns that differ only by the Old
        ''' prefix.
        ''' </summary>
        Private dcOldOraVar As System.Data.DataColumn
        ''' <summary>
        ''' VB names are case-insensitive, so FlagEdit is safe beside dcFLAG, but a new field named
        ''' dcFlag would clash with dcFLAG.
        ''' </summary>
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcDataRif As System.Data.DataColumn
        ''' <summary>
        ''' NumVer, ModVer and the later VerOrig, DaVerOrig and VerChiuso all carry Ver in their
        ''' names, but each is an independent field with no shared slot suffix.
        ''' </summary>
        Private dcNumVer As System.Data.DataColumn
        Private dcInsMan As System.Data.DataColumn
        Private dcStampato As System.Data.DataColumn
        Private dcModVer As System.Data.DataColumn
        ''' <summary>
        ''' CodAbi and CodCab are separate from AbiRif and CabRif further down and from CodCabAdd
        ''' near the end, so a change to one of them leaves the others as they were.
        ''' </summary>
        Private dcCodAbi As System.Data.DataColumn
        Private dcCodCab As System.Data.DataColumn
        Private dcAnnImpNoSol As System.Data.DataColumn
        ''' <summary>
        ''' ERA section: six slots with suffixes 1 to 6, each with the same five columns Trib, Rat,
        ''' Per, Deb and Cre, which makes 30 fields.
        ''' </summary>
        Private dcTribERA1 As System.Data.DataColumn
        ''' <summary>
        ''' Every ERA slot keeps the order Trib, Rat, Per, Deb, Cre, so slot n starts at field 5 ×
        ''' (n − 1) + 1 of the section. For example, TribERA3 is the 11th field.
        ''' </summary>
        Private dcRatERA1 As System.Data.DataColumn
        Private dcPerERA1 As System.Data.DataColumn
        ''' <summary>
        ''' DebERA1 and the plain Deb1 of the next section are different columns. The ERA tag, not
        ''' the number, tells the two apart.
        ''' </summary>
        Private dcDebERA1 As System.Data.DataColumn
        Private dcCreERA1 As System.Data.DataColumn
        Private dcTribERA2 As System.Data.DataColumn
        Private dcRatERA2 As System.Data.DataColumn
        Private dcPerERA2 As System.Data.DataColumn
        Private dcDebERA2 As System.Data.DataColumn
        Private dcCreERA2 As System.Data.DataColumn
        Private dcTribERA3 As System.Data.DataColumn
        Private dcRatERA3 As System.Data.DataColumn
        Private dcPerERA3 As System.Data.DataColumn
        Private dcDebERA3 As System.Data.DataColumn
        Private dcCreERA3 As System.Data.DataColumn
        Private dcTribERA4 As System.Data.DataColumn
        Private dcRatERA4 As System.Data.DataColumn
        Private dcPerERA4 As System.Data.DataColumn
        Private dcDebERA4 As System.Data.DataColumn
        Private dcCreERA4 As System.Data.DataColumn
        Private dcTribERA5 As System.Data.DataColumn
        Private dcRatERA5 As System.Data.DataColumn
        Private dcPerERA5 As System.Data.DataColumn
        Private dcDebERA5 As System.Data.DataColumn
        Private dcCreERA5 As System.Data.DataColumn
        ''' <summary>
        ''' ERA6 is the last ERA slot. The field after CreERA6 is dcTotaleA, so a seventh slot would
        ''' be declared before the A/B totals.
        ''' </summary>
        Private dcTribERA6 As System.Data.DataColumn
        Private dcRatERA6 As System.Data.DataColumn
        Private dcPerERA6 As System.Data.DataColumn
        Private dcDebERA6 As System.Data.DataColumn
        Private dcCreERA6 As System.Data.DataColumn
        ''' <summary>
        ''' Each repeating section ends with two totals, a sign and a balance. The sign and balance
        ''' names join the two total letters, so TotaleA and TotaleB pair with SegnoAB and SaldoAB.
        ''' The pairs C/D, E/F, G/H, I/L and M/N below follow the same naming.
        ''' </summary>
        Private dcTotaleA As System.Data.DataColumn
        ''' <summary>
        ''' TotaleA and TotaleB are the first fields after ERA6, so this pair closes the ERA
        ''' section.
        ''' </summary>
        Private dcTotaleB As System.Data.DataColumn
        Private dcSegnoAB As System.Data.DataColumn
        Private dcSaldoAB As System.Data.DataColumn
        ''' <summary>
        ''' CodUff and CodAtto have ACC counterparts, CodUffACC and CodAttoACC, which are declared
        ''' further down as separate fields.
        ''' </summary>
        Private dcCodUff As System.Data.DataColumn
        Private dcCodAtto As System.Data.DataColumn
        ''' <summary>
        ''' Four slots of seven columns each (Sede, Causale, Matri, PerIni, PerFin, Deb, Cre), which
        ''' makes 28 fields.
        ''' </summary>
        Private dcSede1 As System.Data.DataColumn
        ''' <summary>
        ''' These slots carry the number at the end with no section tag. That makes Deb1 to Deb4 and
        ''' Cre1 to Cre4 the only Deb and Cre fields named with a bare number.
        ''' </summary>
        Private dcCausale1 As System.Data.DataColumn
        Private dcMatri1 As System.Data.DataColumn
        Private dcPerIni1 As System.Data.DataColumn
        Private dcPerFin1 As System.Data.DataColumn
        Private dcDeb1 As System.Data.DataColumn
        Private dcCre1 As System.Data.DataColumn
        Private dcSede2 As System.Data.DataColumn
        Private dcCausale2 As System.Data.DataColumn
        Private dcMatri2 As System.Data.DataColumn
        Private dcPerIni2 As System.Data.DataColumn
        Private dcPerFin2 As System.Data.DataColumn
        Private dcDeb2 As System.Data.DataColumn
        Private dcCre2 As System.Data.DataColumn
        Private dcSede3 As System.Data.DataColumn
        Private dcCausale3 As System.Data.DataColumn
        Private dcMatri3 As System.Data.DataColumn
        Private dcPerIni3 As System.Data.DataColumn
        Private dcPerFin3 As System.Data.DataColumn
        Private dcDeb3 As System.Data.DataColumn
        Private dcCre3 As System.Data.DataColumn
        ''' <summary>
        ''' With seven columns per slot, Sede2 is the 8th field of this section and Sede4 the 22nd,
        ''' which is 7 × (4 − 1) + 1.
        ''' </summary>
        Private dcSede4 As System.Data.DataColumn
        Private dcCausale4 As System.Data.DataColumn
        Private dcMatri4 As System.Data.DataColumn
        Private dcPerIni4 As System.Data.DataColumn
        Private dcPerFin4 As System.Data.DataColumn
        Private dcDeb4 As System.Data.DataColumn
        Private dcCre4 As System.Data.DataColumn
        ''' <summary>
        ''' TotaleC and TotaleD follow Cre4 directly, so the C/D totals close the four Sede slots.
        ''' </summary>
        Private dcTotaleC As System.Data.DataColumn
        Private dcTotaleD As System.Data.DataColumn
        Private dcSegnoCD As System.Data.DataColumn
        Private dcSaldoCD As System.Data.DataColumn
        ''' <summary>
        ''' SZ1 to SZ4 each have six columns starting with Reg. SZ5 to SZ8 below use an
        ''' eleven-column layout starting with Ente, so the SZ suffix alone does not set a slot's
        ''' shape.
        ''' </summary>
        Private dcRegSZ1 As System.Data.DataColumn
        ''' <summary>
        ''' Four slots of six columns make 24 fields here. Reg leads each slot and appears in no
        ''' other section.
        ''' </summary>
        Private dcTribSZ1 As System.Data.DataColumn
        Private dcRatSZ1 As System.Data.DataColumn
        Private dcPerSZ1 As System.Data.DataColumn
        Private dcDebSZ1 As System.Data.DataColumn
        Private dcCreSZ1 As System.Data.DataColumn
        Private dcRegSZ2 As System.Data.DataColumn
        Private dcTribSZ2 As System.Data.DataColumn
        Private dcRatSZ2 As System.Data.DataColumn
        Private dcPerSZ2 As System.Data.DataColumn
        Private dcDebSZ2 As System.Data.DataColumn
        Private dcCreSZ2 As System.Data.DataColumn
        Private dcRegSZ3 As System.Data.DataColumn
        Private dcTribSZ3 As System.Data.DataColumn
        Private dcRatSZ3 As System.Data.DataColumn
        Private dcPerSZ3 As System.Data.DataColumn
        Private dcDebSZ3 As System.Data.DataColumn
        Private dcCreSZ3 As System.Data.DataColumn
        Private dcRegSZ4 As System.Data.DataColumn
        Private dcTribSZ4 As System.Data.DataColumn
        Private dcRatSZ4 As System.Data.DataColumn
        Private dcPerSZ4 As System.Data.DataColumn
        Private dcDebSZ4 As System.Data.DataColumn
        Private dcCreSZ4 As System.Data.DataColumn
        ''' <summary>
        ''' The E/F totals sit between SZ4 and SZ5, so they close only the six-column SZ slots, not
        ''' all eight.
        ''' </summary>
        Private dcTotaleE As System.Data.DataColumn
        Private dcTotaleF As System.Data.DataColumn
        Private dcSegnoEF As System.Data.DataColumn
        Private dcSaldoEF As System.Data.DataColumn
        ''' <summary>
        ''' SZ5 to SZ8: eleven columns per slot, which makes 44 fields.
        ''' </summary>
        Private dcEnteSZ5 As System.Data.DataColumn
        ''' <summary>
        ''' After Ente, columns two to six repeat Trib, Rat, Per, Deb and Cre in the order used by
        ''' SZ1 to SZ4. Ravv, ImmVar, Acc, Sal and NumImm then follow.
        ''' </summary>
        Private dcTribSZ5 As System.Data.DataColumn
        Private dcRatSZ5 As System.Data.DataColumn
        Private dcPerSZ5 As System.Data.DataColumn
        Private dcDebSZ5 As System.Data.DataColumn
        Private dcCreSZ5 As System.Data.DataColumn
        ''' <summary>
        ''' Ravv, ImmVar, Acc, Sal and NumImm appear again under the same base names in every Semp
        ''' slot further down. There they follow Ente rather than Cre.
        ''' </summary>
        Private dcRavvSZ5 As System.Data.DataColumn
        Private dcImmVarSZ5 As System.Data.DataColumn
        Private dcAccSZ5 As System.Data.DataColumn
        Private dcSalSZ5 As System.Data.DataColumn
        Private dcNumImmSZ5 As System.Data.DataColumn
        ''' <summary>
        ''' With eleven columns per slot, EnteSZ6 is the 12th field of this block and EnteSZ8 the
        ''' 34th, which is 11 × 3 + 1.
        ''' </summary>
        Private dcEnteSZ6 As System.Data.DataColumn
        Private dcTribSZ6 As System.Data.DataColumn
        Private dcRatSZ6 As System.Data.DataColumn
        Private dcPerSZ6 As System.Data.DataColumn
        Private dcDebSZ6 As System.Data.DataColumn
        Private dcCreSZ6 As System.Data.DataColumn
        Private dcRavvSZ6 As System.Data.DataColumn
        Private dcImmVarSZ6 As System.Data.DataColumn
        Private dcAccSZ6 As System.Data.DataColumn
        Private dcSalSZ6 As System.Data.DataColumn
        Private dcNumImmSZ6 As System.Data.DataColumn
        Private dcEnteSZ7 As System.Data.DataColumn
        Private dcTribSZ7 As System.Data.DataColumn
        Private dcRatSZ7 As System.Data.DataColumn
        Private dcPerSZ7 As System.Data.DataColumn
        Private dcDebSZ7 As System.Data.DataColumn
        Private dcCreSZ7 As System.Data.DataColumn
        Private dcRavvSZ7 As System.Data.DataColumn
        Private dcImmVarSZ7 As System.Data.DataColumn
        Private dcAccSZ7 As System.Data.DataColumn
        Private dcSalSZ7 As System.Data.DataColumn
        Private dcNumImmSZ7 As System.Data.DataColumn
        Private dcEnteSZ8 As System.Data.DataColumn
        Private dcTribSZ8 As System.Data.DataColumn
        Private dcRatSZ8 As System.Data.DataColumn
        Private dcPerSZ8 As System.Data.DataColumn
        Private dcDebSZ8 As System.Data.DataColumn
        Private dcCreSZ8 As System.Data.DataColumn
        Private dcRavvSZ8 As System.Data.DataColumn
        Private dcImmVarSZ8 As System.Data.DataColumn
        Private dcAccSZ8 As System.Data.DataColumn
        Private dcSalSZ8 As System.Data.DataColumn
        Private dcNumImmSZ8 As System.Data.DataColumn
        ''' <summary>
        ''' DetrAbPri is a single column declared before the G/H totals and is not part of any SZ
        ''' slot.
        ''' </summary>
        Private dcDetrAbPri As System.Data.DataColumn
        ''' <summary>
        ''' The G/H totals follow DetrAbPri and the last SZ slot, so they close the eleven-column SZ
        ''' block.
        ''' </summary>
        Private dcTotaleG As System.Data.DataColumn
        Private dcTotaleH As System.Data.DataColumn
        Private dcSegnoGH As System.Data.DataColumn
        Private dcSaldoGH As System.Data.DataColumn
        ''' <summary>
        ''' INA section: three slots of six columns each (Sede, Pos, Num, Caus, Deb, Cre), which
        ''' makes 18 fields.
        ''' </summary>
        Private dcSedeINA1 As System.Data.DataColumn
        ''' <summary>
        ''' INA slots put Pos and Num between Sede and Caus. This section spells the name Caus while
        ''' the Sede slots use Causale, so a search for one spelling misses the other.
        ''' </summary>
        Private dcPosINA1 As System.Data.DataColumn
        Private dcNumINA1 As System.Data.DataColumn
        Private dcCausINA1 As System.Data.DataColumn
        Private dcDebINA1 As System.Data.DataColumn
        Private dcCreINA1 As System.Data.DataColumn
        Private dcSedeINA2 As System.Data.DataColumn
        Private dcPosINA2 As System.Data.DataColumn
        Private dcNumINA2 As System.Data.DataColumn
        Private dcCausINA2 As System.Data.DataColumn
        Private dcDebINA2 As System.Data.DataColumn
        Private dcCreINA2 As System.Data.DataColumn
        Private dcSedeINA3 As System.Data.DataColumn
        Private dcPosINA3 As System.Data.DataColumn
        Private dcNumINA3 As System.Data.DataColumn
        Private dcCausINA3 As System.Data.DataColumn
        Private dcDebINA3 As System.Data.DataColumn
        Private dcCreINA3 As System.Data.DataColumn
        ''' <summary>
        ''' The letters J and K are never used for a total. The I/L pair closes the three INA slots.
        ''' </summary>
        Private dcTotaleI As System.Data.DataColumn
        Private dcTotaleL As System.Data.DataColumn
        Private dcSegnoIL As System.Data.DataColumn
        Private dcSaldoIL As System.Data.DataColumn
        ''' <summary>
        ''' EnteENP is declared once for the section, while each of the two ENP slots below has its
        ''' own seven columns.
        ''' </summary>
        Private dcEnteENP As System.Data.DataColumn
        ''' <summary>
        ''' Each ENP slot runs Sede, Caus, Pos, PerIni, PerFin, Deb, Cre. Together with EnteENP the
        ''' section holds 15 fields.
        ''' </summary>
        Private dcSedeENP1 As System.Data.DataColumn
        Private dcCausENP1 As System.Data.DataColumn
        Private dcPosENP1 As System.Data.DataColumn
        Private dcPerIniENP1 As System.Data.DataColumn
        Private dcPerFinENP1 As System.Data.DataColumn
        Private dcDebENP1 As System.Data.DataColumn
        Private dcCreENP1 As System.Data.DataColumn
        Private dcSedeENP2 As System.Data.DataColumn
        Private dcCausENP2 As System.Data.DataColumn
        Private dcPosENP2 As System.Data.DataColumn
        Private dcPerIniENP2 As System.Data.DataColumn
        Private dcPerFinENP2 As System.Data.DataColumn
        Private dcDebENP2 As System.Data.DataColumn
        Private dcCreENP2 As System.Data.DataColumn
        ''' <summary>
        ''' M/N is the last paired total. After it the only total is TotaleO, which has no partner
        ''' letter.
        ''' </summary>
        Private dcTotaleM As System.Data.DataColumn
        Private dcTotaleN As System.Data.DataColumn
        Private dcSegnoMN As System.Data.DataColumn
        Private dcSaldoMN As System.Data.DataColumn
        ''' <summary>
        ''' Filler01 here and Filler02 to Filler20 further down are separate columns. They are
        ''' spread through the list rather than declared together.
        ''' </summary>
        Private dcFiller01 As System.Data.DataColumn
        ''' <summary>
        ''' Saldo has no letter suffix, which sets it apart from SaldoAB through SaldoMN and from
        ''' SaldoO.
        ''' </summary>
        Private dcSaldo As System.Data.DataColumn
        Private dcZero As System.Data.DataColumn
        Private dcGiaScar As System.Data.DataColumn
        Private dcCc As System.Data.DataColumn
        Private dcNumFornitura As System.Data.DataColumn
        Private dcTipoTel As System.Data.DataColumn
        Private dcCodCIN As System.Data.DataColumn
        ''' <summary>
        ''' DatVer is not DatVar, the field declared right after dcFLAG. The two names differ by a
        ''' single letter.
        ''' </summary>
        Private dcDatVer As System.Data.DataColumn
        Private dcKeyRagSoc As System.Data.DataColumn
        Private dcCodiceFornitore As System.Data.DataColumn
        ''' <summary>
        ''' OraVar shares its base name with OldOraVar near the top and OraVarArch near the end, and
        ''' all three are separate fields.
        ''' </summary>
        Private dcOraVar As System.Data.DataColumn
        Private dcTipoMod As System.Data.DataColumn
        ''' <summary>
        ''' ACC section: seven slots of seven columns each, which makes 49 fields. Each slot has a
        ''' Deb column and no Cre column. The section ends with TotaleO and SaldoO and has no sign
        ''' column.
        ''' </summary>
        Private dcEnteACC1 As System.Data.DataColumn
        ''' <summary>
        ''' Inside each ACC slot the order is Ente, Prov, Trib, CidID, Mese, Anno, Deb, so Deb is
        ''' the seventh and last column. ProvACC is separate from the plain Prov field declared
        ''' after the totals.
        ''' </summary>
        Private dcProvACC1 As System.Data.DataColumn
        Private dcTribACC1 As System.Data.DataColumn
        Private dcCidIDACC1 As System.Data.DataColumn
        Private dcMeseACC1 As System.Data.DataColumn
        Private dcAnnoACC1 As System.Data.DataColumn
        Private dcDebACC1 As System.Data.DataColumn
        Private dcEnteACC2 As System.Data.DataColumn
        Private dcProvACC2 As System.Data.DataColumn
        Private dcTribACC2 As System.Data.DataColumn
        Private dcCidIDACC2 As System.Data.DataColumn
        Private dcMeseACC2 As System.Data.DataColumn
        Private dcAnnoACC2 As System.Data.DataColumn
        Private dcDebACC2 As System.Data.DataColumn
        Private dcEnteACC3 As System.Data.DataColumn
        Private dcProvACC3 As System.Data.DataColumn
        Private dcTribACC3 As System.Data.DataColumn
        Private dcCidIDACC3 As System.Data.DataColumn
        Private dcMeseACC3 As System.Data.DataColumn
        Private dcAnnoACC3 As System.Data.DataColumn
        Private dcDebACC3 As System.Data.DataColumn
        Private dcEnteACC4 As System.Data.DataColumn
        Private dcProvACC4 As System.Data.DataColumn
        Private dcTribACC4 As System.Data.DataColumn
        Private dcCidIDACC4 As System.Data.DataColumn
        Private dcMeseACC4 As System.Data.DataColumn
        Private dcAnnoACC4 As System.Data.DataColumn
        Private dcDebACC4 As System.Data.DataColumn
        Private dcEnteACC5 As System.Data.DataColumn
        Private dcProvACC5 As System.Data.DataColumn
        Private dcTribACC5 As System.Data.DataColumn
        Private dcCidIDACC5 As System.Data.DataColumn
        Private dcMeseACC5 As System.Data.DataColumn
        Private dcAnnoACC5 As System.Data.DataColumn
        Private dcDebACC5 As System.Data.DataColumn
        Private dcEnteACC6 As System.Data.DataColumn
        Private dcProvACC6 As System.Data.DataColumn
        Private dcTribACC6 As System.Data.DataColumn
        Private dcCidIDACC6 As System.Data.DataColumn
        Private dcMeseACC6 As System.Data.DataColumn
        Private dcAnnoACC6 As System.Data.DataColumn
        Private dcDebACC6 As System.Data.DataColumn
        ''' <summary>
        ''' EnteACC7 is the 43rd field of the ACC block, which is 7 × 6 + 1, and DebACC7 ends it at
        ''' the 49th.
        ''' </summary>
        Private dcEnteACC7 As System.Data.DataColumn
        Private dcProvACC7 As System.Data.DataColumn
        Private dcTribACC7 As System.Data.DataColumn
        Private dcCidIDACC7 As System.Data.DataColumn
        Private dcMeseACC7 As System.Data.DataColumn
        Private dcAnnoACC7 As System.Data.DataColumn
        Private dcDebACC7 As System.Data.DataColumn
        Private dcTotaleO As System.Data.DataColumn
        Private dcSaldoO As System.Data.DataColumn
        Private dcAbiRif As System.Data.DataColumn
        Private dcCabRif As System.Data.DataColumn
        ''' <summary>
        ''' CodSia and CodSiaVeic are two fields. The second only adds a suffix to the first one's
        ''' name.
        ''' </summary>
        Private dcCodSia As System.Data.DataColumn
        Private dcCodSiaVeic As System.Data.DataColumn
        Private dcBanca As System.Data.DataColumn
        Private dcAgenzia As System.Data.DataColumn
        Private dcProv As System.Data.DataColumn
        Private dcAnomalie As System.Data.DataColumn
        ''' <summary>
        ''' PaeseIBAN, CodiceIBAN and NoRipIBAN are the three fields with IBAN in their names, and
        ''' they are declared far apart.
        ''' </summary>
        Private dcPaeseIBAN As System.Data.DataColumn
        Private dcCodCont As System.Data.DataColumn
        ''' <summary>
        ''' Filler02 to Filler19 are eighteen consecutive declarations. Filler20 comes later, after
        ''' the NumCerPA fields.
        ''' </summary>
        Private dcFiller02 As System.Data.DataColumn
        Private dcFiller03 As System.Data.DataColumn
        Private dcFiller04 As System.Data.DataColumn
        Private dcFiller05 As System.Data.DataColumn
        Private dcFiller06 As System.Data.DataColumn
        Private dcFiller07 As System.Data.DataColumn
        Private dcFiller08 As System.Data.DataColumn
        Private dcFiller09 As System.Data.DataColumn
        Private dcFiller10 As System.Data.DataColumn
        Private dcFiller11 As System.Data.DataColumn
        Private dcFiller12 As System.Data.DataColumn
        Private dcFiller13 As System.Data.DataColumn
        Private dcFiller14 As System.Data.DataColumn
        Private dcFiller15 As System.Data.DataColumn
        Private dcFiller16 As System.Data.DataColumn
        Private dcFiller17 As System.Data.DataColumn
        Private dcFiller18 As System.Data.DataColumn
        Private dcFiller19 As System.Data.DataColumn
        ''' <summary>
        ''' VerOrig and DaVerOrig, declared after the Rateaz fields, are distinct columns whose
        ''' names differ only by the Da prefix.
        ''' </summary>
        Private dcVerOrig As System.Data.DataColumn
        Private dcRigenerato As System.Data.DataColumn
        ''' <summary>
        ''' SedeTAA1 and SedeTAA2 stand outside every slot group. They are not part of the Sede1 to
        ''' Sede4 slots despite the shared Sede prefix.
        ''' </summary>
        Private dcSedeTAA1 As System.Data.DataColumn
        Private dcSedeTAA2 As System.Data.DataColumn
        ''' <summary>
        ''' MailInviataModF24 and StatoOTPModF24 near the end are the only two fields whose names
        ''' end in ModF24.
        ''' </summary>
        Private dcMailInviataModF24 As System.Data.DataColumn
        Private dcVerChiuso As System.Data.DataColumn
        Private dcCodUffACC As System.Data.DataColumn
        Private dcCodAttoACC As System.Data.DataColumn
        ''' <summary>
        ''' RateazACC1 to RateazACC7 have the same suffixes as the seven ACC slots above, but they
        ''' are declared apart from them.
        ''' </summary>
        Private dcRateazACC1 As System.Data.DataColumn
        Private dcRateazACC2 As System.Data.DataColumn
        Private dcRateazACC3 As System.Data.DataColumn
        Private dcRateazACC4 As System.Data.DataColumn
        Private dcRateazACC5 As System.Data.DataColumn
        Private dcRateazACC6 As System.Data.DataColumn
        Private dcRateazACC7 As System.Data.DataColumn
        Private dcDaVerOrig As System.Data.DataColumn
        ''' <summary>
        ''' IdOperazione and IdOperazioneSemp are separate fields. The second shares the Semp tag of
        ''' the slots that follow it.
        ''' </summary>
        Private dcIdOperazione As System.Data.DataColumn
        Private dcIdOperazioneSemp As System.Data.DataColumn
        ''' <summary>
        ''' Semp section: ten slots with two-digit suffixes 01 to 10, unlike the single-digit
        ''' suffixes above. Each slot has thirteen columns, which makes 130 fields.
        ''' </summary>
        Private dcSezioneSemp01 As System.Data.DataColumn
        ''' <summary>
        ''' Semp slots use the longer base names Tributo, Debito and Credito. A name built as Trib,
        ''' Deb or Cre plus a Semp suffix matches no field.
        ''' </summary>
        Private dcTributoSemp01 As System.Data.DataColumn
        Private dcEnteSemp01 As System.Data.DataColumn
        Private dcRavvSemp01 As System.Data.DataColumn
        Private dcImmVarSemp01 As System.Data.DataColumn
        Private dcAccSemp01 As System.Data.DataColumn
        Private dcSalSemp01 As System.Data.DataColumn
        Private dcNumImmSemp01 As System.Data.DataColumn
        ''' <summary>
        ''' Each Semp slot holds its own Rateaz column. RateazACC1 to RateazACC7 sit outside the ACC
        ''' slots they number.
        ''' </summary>
        Private dcRateazSemp01 As System.Data.DataColumn
        ''' <summary>
        ''' AnnoRif and Detraz occur only in Semp slots. DetrAbPri, declared earlier, is a different
        ''' single field.
        ''' </summary>
        Private dcAnnoRifSemp01 As System.Data.DataColumn
        Private dcDetrazSemp01 As System.Data.DataColumn
        Private dcDebitoSemp01 As System.Data.DataColumn
        Private dcCreditoSemp01 As System.Data.DataColumn
        Private dcSezioneSemp02 As System.Data.DataColumn
        Private dcTributoSemp02 As System.Data.DataColumn
        Private dcEnteSemp02 As System.Data.DataColumn
        Private dcRavvSemp02 As System.Data.DataColumn
        Private dcImmVarSemp02 As System.Data.DataColumn
        Private dcAccSemp02 As System.Data.DataColumn
        Private dcSalSemp02 As System.Data.DataColumn
        Private dcNumImmSemp02 As System.Data.DataColumn
        Private dcRateazSemp02 As System.Data.DataColumn
        Private dcAnnoRifSemp02 As System.Data.DataColumn
        Private dcDetrazSemp02 As System.Data.DataColumn
        Private dcDebitoSemp02 As System.Data.DataColumn
        Private dcCreditoSemp02 As System.Data.DataColumn
        Private dcSezioneSemp03 As System.Data.DataColumn
        Private dcTributoSemp03 As System.Data.DataColumn
        Private dcEnteSemp03 As System.Data.DataColumn
        Private dcRavvSemp03 As System.Data.DataColumn
        Private dcImmVarSemp03 As System.Data.DataColumn
        Private dcAccSemp03 As System.Data.DataColumn
        Private dcSalSemp03 As System.Data.DataColumn
        Private dcNumImmSemp03 As System.Data.DataColumn
        Private dcRateazSemp03 As System.Data.DataColumn
        Private dcAnnoRifSemp03 As System.Data.DataColumn
        Private dcDetrazSemp03 As System.Data.DataColumn
        Private dcDebitoSemp03 As System.Data.DataColumn
        Private dcCreditoSemp03 As System.Data.DataColumn
        ''' <summary>
        ''' Two-digit suffixes keep the leading zero, so SezioneSemp04 is declared but SezioneSemp4
        ''' is not.
        ''' </summary>
        Private dcSezioneSemp04 As System.Data.DataColumn
        Private dcTributoSemp04 As System.Data.DataColumn
        Private dcEnteSemp04 As System.Data.DataColumn
        Private dcRavvSemp04 As System.Data.DataColumn
        Private dcImmVarSemp04 As System.Data.DataColumn
        Private dcAccSemp04 As System.Data.DataColumn
        Private dcSalSemp04 As System.Data.DataColumn
        Private dcNumImmSemp04 As System.Data.DataColumn
        Private dcRateazSemp04 As System.Data.DataColumn
        Private dcAnnoRifSemp04 As System.Data.DataColumn
        Private dcDetrazSemp04 As System.Data.DataColumn
        Private dcDebitoSemp04 As System.Data.DataColumn
        Private dcCreditoSemp04 As System.Data.DataColumn
        Private dcSezioneSemp05 As System.Data.DataColumn
        Private dcTributoSemp05 As System.Data.DataColumn
        Private dcEnteSemp05 As System.Data.DataColumn
        Private dcRavvSemp05 As System.Data.DataColumn
        Private dcImmVarSemp05 As System.Data.DataColumn
        Private dcAccSemp05 As System.Data.DataColumn
        Private dcSalSemp05 As System.Data.DataColumn
        Private dcNumImmSemp05 As System.Data.DataColumn
        Private dcRateazSemp05 As System.Data.DataColumn
        Private dcAnnoRifSemp05 As System.Data.DataColumn
        Private dcDetrazSemp05 As System.Data.DataColumn
        Private dcDebitoSemp05 As System.Data.DataColumn
        Private dcCreditoSemp05 As System.Data.DataColumn
        ''' <summary>
        ''' With thirteen columns per slot, SezioneSemp06 is the 66th field of the Semp block, which
        ''' is 13 × 5 + 1.
        ''' </summary>
        Private dcSezioneSemp06 As System.Data.DataColumn
        Private dcTributoSemp06 As System.Data.DataColumn
        Private dcEnteSemp06 As System.Data.DataColumn
        Private dcRavvSemp06 As System.Data.DataColumn
        Private dcImmVarSemp06 As System.Data.DataColumn
        Private dcAccSemp06 As System.Data.DataColumn
        Private dcSalSemp06 As System.Data.DataColumn
        Private dcNumImmSemp06 As System.Data.DataColumn
        Private dcRateazSemp06 As System.Data.DataColumn
        Private dcAnnoRifSemp06 As System.Data.DataColumn
        Private dcDetrazSemp06 As System.Data.DataColumn
        Private dcDebitoSemp06 As System.Data.DataColumn
        Private dcCreditoSemp06 As System.Data.DataColumn
        Private dcSezioneSemp07 As System.Data.DataColumn
        Private dcTributoSemp07 As System.Data.DataColumn
        Private dcEnteSemp07 As System.Data.DataColumn
        Private dcRavvSemp07 As System.Data.DataColumn
        Private dcImmVarSemp07 As System.Data.DataColumn
        Private dcAccSemp07 As System.Data.DataColumn
        Private dcSalSemp07 As System.Data.DataColumn
        Private dcNumImmSemp07 As System.Data.DataColumn
        Private dcRateazSemp07 As System.Data.DataColumn
        Private dcAnnoRifSemp07 As System.Data.DataColumn
        Private dcDetrazSemp07 As System.Data.DataColumn
        Private dcDebitoSemp07 As System.Data.DataColumn
        Private dcCreditoSemp07 As System.Data.DataColumn
        Private dcSezioneSemp08 As System.Data.DataColumn
        Private dcTributoSemp08 As System.Data.DataColumn
        Private dcEnteSemp08 As System.Data.DataColumn
        Private dcRavvSemp08 As System.Data.DataColumn
        Private dcImmVarSemp08 As System.Data.DataColumn
        Private dcAccSemp08 As System.Data.DataColumn
        Private dcSalSemp08 As System.Data.DataColumn
        Private dcNumImmSemp08 As System.Data.DataColumn
        Private dcRateazSemp08 As System.Data.DataColumn
        Private dcAnnoRifSemp08 As System.Data.DataColumn
        Private dcDetrazSemp08 As System.Data.DataColumn
        Private dcDebitoSemp08 As System.Data.DataColumn
        Private dcCreditoSemp08 As System.Data.DataColumn
        Private dcSezioneSemp09 As System.Data.DataColumn
        Private dcTributoSemp09 As System.Data.DataColumn
        Private dcEnteSemp09 As System.Data.DataColumn
        Private dcRavvSemp09 As System.Data.DataColumn
        Private dcImmVarSemp09 As System.Data.DataColumn
        Private dcAccSemp09 As System.Data.DataColumn
        Private dcSalSemp09 As System.Data.DataColumn
        Private dcNumImmSemp09 As System.Data.DataColumn
        Private dcRateazSemp09 As System.Data.DataColumn
        Private dcAnnoRifSemp09 As System.Data.DataColumn
        Private dcDetrazSemp09 As System.Data.DataColumn
        Private dcDebitoSemp09 As System.Data.DataColumn
        Private dcCreditoSemp09 As System.Data.DataColumn
        ''' <summary>
        ''' SezioneSemp10 starts the last slot at field 118 of the block, which is 13 × 9 + 1, and
        ''' CreditoSemp10 closes it at field 130.
        ''' </summary>
        Private dcSezioneSemp10 As System.Data.DataColumn
        Private dcTributoSemp10 As System.Data.DataColumn
        Private dcEnteSemp10 As System.Data.DataColumn
        Private dcRavvSemp10 As System.Data.DataColumn
        Private dcImmVarSemp10 As System.Data.DataColumn
        Private dcAccSemp10 As System.Data.DataColumn
        Private dcSalSemp10 As System.Data.DataColumn
        Private dcNumImmSemp10 As System.Data.DataColumn
        Private dcRateazSemp10 As System.Data.DataColumn
        Private dcAnnoRifSemp10 As System.Data.DataColumn
        Private dcDetrazSemp10 As System.Data.DataColumn
        Private dcDebitoSemp10 As System.Data.DataColumn
        Private dcCreditoSemp10 As System.Data.DataColumn
        ''' <summary>
        ''' NumCerPA1 to NumCerPA6 use single-digit suffixes, one column per number, six fields with
        ''' no inner slot layout.
        ''' </summary>
        Private dcNumCerPA1 As System.Data.DataColumn
        Private dcNumCerPA2 As System.Data.DataColumn
        Private dcNumCerPA3 As System.Data.DataColumn
        Private dcNumCerPA4 As System.Data.DataColumn
        Private dcNumCerPA5 As System.Data.DataColumn
        Private dcNumCerPA6 As System.Data.DataColumn
        Private dcFiller20 As System.Data.DataColumn
        ''' <summary>
        ''' RataGenerata and RataRelativaA are separate fields that share only the Rata prefix.
        ''' </summary>
        Private dcRataGenerata As System.Data.DataColumn
        Private dcCodFisCoob As System.Data.DataColumn
        Private dcCodIdCood As System.Data.DataColumn
        Private dcStatoTelDich As System.Data.DataColumn
        Private dcCodCabAdd As System.Data.DataColumn
        Private dcRataRelativaA As System.Data.DataColumn
        Private dcCodiceIBAN As System.Data.DataColumn
        Private dcStatoOTPModF24 As System.Data.DataColumn
        Private dcVersato As System.Data.DataColumn
        ''' <summary>
        ''' Sospeso and SospesoFinoA are two columns. The second only extends the first one's name.
        ''' </summary>
        Private dcSospeso As System.Data.DataColumn
        Private dcSospesoFinoA As System.Data.DataColumn
        Private dcNoRipIBAN As System.Data.DataColumn
        ''' <summary>
        ''' The four Sys_ fields are the only names in the list with an underscore.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Storico As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn
        Private dcKeyAutoDoc As System.Data.DataColumn
        ''' <summary>
        ''' StatoArch, DatVarArch, OraVarArch and SiglaOpArch share the Arch suffix. DatVarArch and
        ''' OraVarArch echo DatVar and OraVar but are their own columns.
        ''' </summary>
        Private dcStatoArch As System.Data.DataColumn
        Private dcDatVarArch As System.Data.DataColumn
        Private dcOraVarArch As System.Data.DataColumn
        Private dcSiglaOpArch As System.Data.DataColumn
        Private dcPubblica As System.Data.DataColumn
        ''' <summary>
        ''' dcNotifica is the last DataColumn field. Declaring a new field after it does not by
        ''' itself add a column to the table.
        ''' </summary>
        Private dcNotifica As System.Data.DataColumn
        ''' <summary>
        ''' Creates the table under the fixed name F24_014 and calls InitClass. It then sets the
        ''' values the base class uses when the records are saved.
        ''' </summary>
        Friend Sub New()
            ' The name is a literal here. The constructor below takes its name from the table it
            ' is given, so tables built the two ways can carry different names.
            MyBase.New("F24_014")
            ' InitClass runs right after the base constructor and before the five settings below,
            ' so while it runs those settings still hold whatever the base class gave them. Friend
            ' limits this constructor to code in the same assembly.
            Me.InitClass()

            ' These five settings are repeated word for word in the constructor below. Change them
            ' in both places, or tables built through the two constructors will be saved with
            ' different settings.
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            ' This is the table's position in the update order used when the data set is saved.
            ' Changing it changes when F24_014 rows are written relative to the other tables.
            Me.OrdineAggiornamento = 4
            ' Matches the daltadex segment of this file's namespace, Bridator.daltadex.Base.Serv_Persistenza.
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Builds the table around an existing DataTable and takes its name from table.TableName.
        ''' Passing Nothing raises NullReferenceException while the base constructor argument is
        ''' evaluated, before any setting is applied. This constructor does not call InitClass.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' VB requires MyBase.New to be the first statement of a constructor, so no check on
            ' table can run before table.TableName is read. Only that string reaches the base
            ' constructor, and nothing else of table is read here.
            MyBase.New(table.TableName)

            ' Because this constructor skips InitClass, nothing runs between the base constructor
            ' and these assignments.
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            ' The update order is 4 whatever name table carries, so a table built under another
            ' name still takes the same place in the save order.
            Me.OrdineAggiornamento = 4
            ' ProgramNs is the same literal in both constructors and does not depend on table.
            Me.ProgramNs = "daltadex"
        End Sub

    End Class

End Class

Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_221DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Every accessor in this table returns its stored DataColumn object itself. DataColumn is
        ''' a reference type, so each call hands out the same instance and makes no copy. ReadOnly
        ''' only stops the field being replaced through the property. Setting Caption, AllowDBNull,
        ''' DefaultValue or MaxLength on the returned object changes the schema for every row and
        ''' for every other caller holding it. Visual Basic identifiers ignore case, so a new member
        ''' spelled FlagColumn would clash with this one.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' If dcFLAG has not been assigned, Nothing comes back, since nothing is created
                ' here. Indexing a DataRow with a Nothing column throws instead of returning a
                ' value.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVar and OraVar are two independent columns. Writing one does not update the other, so
        ''' code that sets only one leaves them out of step.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' DatVar here and DatVer further down differ by one letter. A slip between the two
                ' accessors still compiles and reads or writes the other column, so check the
                ' spelling when editing either.
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' The getter does no lookup by name. It keeps returning the same object even if some code
        ''' later changes that column's ColumnName, so accessor-based code is unaffected by a
        ''' rename.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                ' A value read through this column comes back typed as Object. When the row holds
                ' no value it is DBNull.Value, so test row.IsNull(OraVarColumn) before converting,
                ' or the conversion throws.
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEdit is a column distinct from FLAG, and the two accessors share no state.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' Identity checks with Is work here. Comparing a column taken from the table's
                ' Columns collection with FlagEditColumn by reference shows whether they are the
                ' same column, without comparing names.
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Reading the three Chiave columns only returns them. No relation, primary key or
        ''' uniqueness rule is set up by these accessors.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' Nothing in this getter ties the column's ColumnName to the accessor's spelling.
                ' A string lookup such as Columns("ChiavePadre") is therefore not guaranteed to
                ' return this object, while the accessor always returns the field.
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom sits between ChiavePadre and ChiaveMov and, like them, is a bare field
        ''' read. The getter checks nothing about the data the column will hold in any row.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Holding the returned column in a local before a loop over many rows saves no real work,
        ''' since the getter only reads a field. It only shortens the loop body.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        ''' <summary>
        ''' Each Key column is a separate object. Every getter here just returns a field, so reading
        ''' them in any order has no side effect.
        ''' </summary>
        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                ' KeyRagSoc is the first of five accessors here whose names begin with Key:
                ' KeyRagSoc, KeyCodFis, KeyPrgCom, KeyAnno and, further down past the CULav pair,
                ' KeyCodCausPag.
                Return Me.dcKeyRagSoc
            End Get
        End Property

        ''' <summary>
        ''' KeyCodFis begins with Key, not CodFis, so a prefix search for "CodFis" skips it. A
        ''' case-sensitive Contains("CodFis") does catch it, and that search matches five names:
        ''' CodFis, KeyCodFis, CodFisSostSub, CodFisR and CodFisEstR.
        ''' </summary>
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property

        ''' <summary>
        ''' A DataRow indexer accepts this DataColumn directly. Passing the column object avoids the
        ''' name lookup that a string index performs on every access.
        ''' </summary>
        Public ReadOnly Property KeyPrgComColumn() As DataColumn
            Get
                Return Me.dcKeyPrgCom
            End Get
        End Property

        ''' <summary>
        ''' Contains("Anno") matches five accessors' names: KeyAnno, LD438_SomRestAnno,
        ''' LD439_ResAnnoPrec, LD466_Anno and LD519_AnnoApSucc. Only KeyAnno begins with Key, so a
        ''' Key-prefix filter returns just that one.
        ''' </summary>
        Public ReadOnly Property KeyAnnoColumn() As DataColumn
            Get
                Return Me.dcKeyAnno
            End Get
        End Property

        ''' <summary>
        ''' CULavDipPrgForn and CULavAutPrgForn differ only in Dip versus Aut. A slip between the
        ''' two still compiles and quietly targets the other column.
        ''' </summary>
        Public ReadOnly Property CULavDipPrgFornColumn() As DataColumn
            Get
                ' The returned column works with this table's rows only while it stays in the
                ' table's Columns collection. If it is removed, the field still holds the old
                ' object, and indexing a row with it throws because the column no longer belongs
                ' to the table.
                Return Me.dcCULavDipPrgForn
            End Get
        End Property

        Public ReadOnly Property CULavAutPrgFornColumn() As DataColumn
            Get
                Return Me.dcCULavAutPrgForn
            End Get
        End Property

        ''' <summary>
        ''' KeyCodCausPag is declared after the two CULav accessors rather than beside the other Key
        ''' accessors. Declaration order here neither reads nor sets the order of the table's
        ''' Columns collection.
        ''' </summary>
        Public ReadOnly Property KeyCodCausPagColumn() As DataColumn
            Get
                Return Me.dcKeyCodCausPag
            End Get
        End Property

        ''' <summary>
        ''' CodAna and CodSede both start with Cod, as do the CodCom, CodFis and CodEst groups. A
        ''' prefix filter on "Cod" pulls in all of these at once.
        ''' </summary>
        Public ReadOnly Property CodAnaColumn() As DataColumn
            Get
                Return Me.dcCodAna
            End Get
        End Property

        ''' <summary>
        ''' Writing a value through the row indexer with this column raises the table's
        ''' ColumnChanging and ColumnChanged events for it. A handler can inspect or reject the new
        ''' TipoCert value there.
        ''' </summary>
        Public ReadOnly Property TipoCertColumn() As DataColumn
            Get
                Return Me.dcTipoCert
            End Get
        End Property

        ''' <summary>
        ''' CalcoloColumn and CalcTotDetrColumn both begin with Calc, yet they are unrelated fields.
        ''' Reading one never evaluates or refreshes the other.
        ''' </summary>
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        ''' <summary>
        ''' After an edit, row(ProvenienzaColumn, DataRowVersion.Original) still returns the value
        ''' held before the edit until AcceptChanges runs. A row in the Added state has no Original
        ''' version, so that read throws for new rows.
        ''' </summary>
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        ''' <summary>
        ''' The getter touches no row, so it returns the same column whether the table holds zero
        ''' rows or thousands. It can be called on an empty table before any row is added.
        ''' </summary>
        Public ReadOnly Property AggImpTelemColumn() As DataColumn
            Get
                Return Me.dcAggImpTelem
            End Get
        End Property

        ''' <summary>
        ''' CodSede is a plain field read. Any format or length rule for its values comes from the
        ''' column's own settings or from calling code, not from this accessor.
        ''' </summary>
        Public ReadOnly Property CodSedeColumn() As DataColumn
            Get
                Return Me.dcCodSede
            End Get
        End Property

        ''' <summary>
        ''' Four columns begin with CodFis: CodFis, CodFisSostSub, CodFisR and CodFisEstR. A search
        ''' by the prefix "CodFis" matches all four, so use the accessor or the exact name.
        ''' </summary>
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        ''' <summary>
        ''' If MaxLength is set on a string column such as this one, assigning a longer string
        ''' through the row indexer throws. The accessor itself imposes no limit.
        ''' </summary>
        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return Me.dcCognome
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return Me.dcNome
            End Get
        End Property

        ''' <summary>
        ''' The getter does not restrict which values Sesso may hold. Any range rule would come from
        ''' the column's DataType, a constraint or the code that writes rows.
        ''' </summary>
        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                Return Me.dcSesso
            End Get
        End Property

        ''' <summary>
        ''' DatNas and DatNasR are distinct columns. The same holds for every pair that differs only
        ''' by a trailing R, such as Cognome and CognomeR or CodEst and CodEstR.
        ''' </summary>
        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return Me.dcDatNas
            End Get
        End Property

        Public ReadOnly Property CodComNasColumn() As DataColumn
            Get
                ' CodComNas, ComNas and ProNas form a trio of a code, then Com, then Pro. The same
                ' three-part shape recurs as CodComRes/ComRes/ProRes,
                ' CodComFisPrec/ComFisPrec/ProFisPrec, CodComFisCorr/ComFisCorr/ProFisCorr and,
                ' with an R suffix, CodComNasR/ComNasR/ProNasR.
                Return Me.dcCodComNas
            End Get
        End Property

        Public ReadOnly Property ComNasColumn() As DataColumn
            Get
                Return Me.dcComNas
            End Get
        End Property

        Public ReadOnly Property ProNasColumn() As DataColumn
            Get
                Return Me.dcProNas
            End Get
        End Property

        ''' <summary>
        ''' Clearing a value with row(CategPartColumn) = DBNull.Value succeeds only when AllowDBNull
        ''' is True on this column. Otherwise a NoNullAllowedException is thrown.
        ''' </summary>
        Public ReadOnly Property CategPartColumn() As DataColumn
            Get
                Return Me.dcCategPart
            End Get
        End Property

        Public ReadOnly Property EvEccColumn() As DataColumn
            Get
                Return Me.dcEvEcc
            End Get
        End Property

        Public ReadOnly Property CasiEsclPreCompColumn() As DataColumn
            Get
                Return Me.dcCasiEsclPreComp
            End Get
        End Property

        ''' <summary>
        ''' Setting ReadOnly on the returned CodEst column makes later writes through the row
        ''' indexer throw a ReadOnlyException for every row, since the flag belongs to the one
        ''' shared column object.
        ''' </summary>
        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property

        Public ReadOnly Property CodFisSostSubColumn() As DataColumn
            Get
                Return Me.dcCodFisSostSub
            End Get
        End Property

        ''' <summary>
        ''' CodComRes, CodComFisPrec, CodComFusionePrec, CodComFisCorr and CodComFusioneCorr are
        ''' five separate code columns, each kept beside its own Com and Pro columns where they
        ''' exist. A value written to one group is not copied to another.
        ''' </summary>
        Public ReadOnly Property CodComResColumn() As DataColumn
            Get
                Return Me.dcCodComRes
            End Get
        End Property

        Public ReadOnly Property ComResColumn() As DataColumn
            Get
                Return Me.dcComRes
            End Get
        End Property

        Public ReadOnly Property ProResColumn() As DataColumn
            Get
                Return Me.dcProRes
            End Get
        End Property

        ''' <summary>
        ''' IndRes and IndEstR differ both in the inner Est and in the trailing R. They are separate
        ''' columns, and neither getter derives anything from the other.
        ''' </summary>
        Public ReadOnly Property IndResColumn() As DataColumn
            Get
                Return Me.dcIndRes
            End Get
        End Property

        ''' <summary>
        ''' CapRes completes the Res group that starts at CodComRes. EndsWith("Res") returns exactly
        ''' five accessors here: CodComRes, ComRes, ProRes, IndRes and CapRes. LocResR is not among
        ''' them because it ends in R.
        ''' </summary>
        Public ReadOnly Property CapResColumn() As DataColumn
            Get
                Return Me.dcCapRes
            End Get
        End Property

        ''' <summary>
        ''' The Prec group and the Corr group mirror each other suffix for suffix: CodComFisPrec
        ''' with CodComFisCorr, ComFisPrec with ComFisCorr, ProFisPrec with ProFisCorr, and
        ''' CodComFusionePrec with CodComFusioneCorr. An edit touching one group has a like-named
        ''' column in the other to consider.
        ''' </summary>
        Public ReadOnly Property CodComFisPrecColumn() As DataColumn
            Get
                Return Me.dcCodComFisPrec
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("Prec") matches seven accessors: the four of the Prec group plus
        ''' LD26_AddComAccPrec, LD27_AddComSalPrec and LD439_ResAnnoPrec. Restrict by prefix too if
        ''' only the Prec group is wanted.
        ''' </summary>
        Public ReadOnly Property ComFisPrecColumn() As DataColumn
            Get
                Return Me.dcComFisPrec
            End Get
        End Property

        Public ReadOnly Property ProFisPrecColumn() As DataColumn
            Get
                Return Me.dcProFisPrec
            End Get
        End Property

        ''' <summary>
        ''' Unlike CodComFisPrec, CodComFusionePrec is followed by no Com or Pro accessor of its
        ''' own. It stands alone as a code column.
        ''' </summary>
        Public ReadOnly Property CodComFusionePrecColumn() As DataColumn
            Get
                Return Me.dcCodComFusionePrec
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("Corr") returns the four Corr accessors, CodComFisCorr, ComFisCorr, ProFisCorr
        ''' and CodComFusioneCorr, and also LD29_AddComAccCorr. Add a prefix check if only the Corr
        ''' group is meant.
        ''' </summary>
        Public ReadOnly Property CodComFisCorrColumn() As DataColumn
            Get
                Return Me.dcCodComFisCorr
            End Get
        End Property

        Public ReadOnly Property ComFisCorrColumn() As DataColumn
            Get
                Return Me.dcComFisCorr
            End Get
        End Property

        Public ReadOnly Property ProFisCorrColumn() As DataColumn
            Get
                Return Me.dcProFisCorr
            End Get
        End Property

        Public ReadOnly Property CodComFusioneCorrColumn() As DataColumn
            Get
                Return Me.dcCodComFusioneCorr
            End Get
        End Property

        ''' <summary>
        ''' The R-suffixed block runs from CodFisR to CodEstR. NonResSchumi sits inside it without
        ''' the R suffix, so a filter on names ending in R leaves it out.
        ''' </summary>
        Public ReadOnly Property CodFisRColumn() As DataColumn
            Get
                Return Me.dcCodFisR
            End Get
        End Property

        Public ReadOnly Property CognomeRColumn() As DataColumn
            Get
                Return Me.dcCognomeR
            End Get
        End Property

        Public ReadOnly Property NomeRColumn() As DataColumn
            Get
                Return Me.dcNomeR
            End Get
        End Property

        Public ReadOnly Property SessoRColumn() As DataColumn
            Get
                Return Me.dcSessoR
            End Get
        End Property

        Public ReadOnly Property DatNasRColumn() As DataColumn
            Get
                Return Me.dcDatNasR
            End Get
        End Property

        Public ReadOnly Property CodComNasRColumn() As DataColumn
            Get
                Return Me.dcCodComNasR
            End Get
        End Property

        Public ReadOnly Property ComNasRColumn() As DataColumn
            Get
                Return Me.dcComNasR
            End Get
        End Property

        Public ReadOnly Property ProNasRColumn() As DataColumn
            Get
                Return Me.dcProNasR
            End Get
        End Property

        ''' <summary>
        ''' CodFisEstR ends in R and begins with CodFis, so it falls in both the R block and a
        ''' CodFis prefix search. Code that routes columns by one name rule has to decide which
        ''' group owns it.
        ''' </summary>
        Public ReadOnly Property CodFisEstRColumn() As DataColumn
            Get
                Return Me.dcCodFisEstR
            End Get
        End Property

        ''' <summary>
        ''' LocResR holds Res in the middle rather than at the end. A search with Contains("Res")
        ''' catches it along with the Res group, NonResSchumi, LD439_ResAnnoPrec, and also
        ''' LD438_SomRestAnno and LD476_SomRestNetRit, where Res is part of Rest.
        ''' </summary>
        Public ReadOnly Property LocResRColumn() As DataColumn
            Get
                Return Me.dcLocResR
            End Get
        End Property

        Public ReadOnly Property IndEstRColumn() As DataColumn
            Get
                Return Me.dcIndEstR
            End Get
        End Property

        ''' <summary>
        ''' NonResSchumi contains Res but ends in neither Res nor R. EndsWith("Res") and
        ''' EndsWith("R") both pass over it, and only a Contains search or the accessor reaches it.
        ''' </summary>
        Public ReadOnly Property NonResSchumiColumn() As DataColumn
            Get
                Return Me.dcNonResSchumi
            End Get
        End Property

        Public ReadOnly Property CodEstRColumn() As DataColumn
            Get
                Return Me.dcCodEstR
            End Get
        End Property

        ''' <summary>
        ''' From here most names follow the pattern LD, a number, an underscore and a suffix. The
        ''' number alone does not always identify one column, so look columns up by full name or by
        ''' accessor.
        ''' </summary>
        Public ReadOnly Property LD1_RedTempoIndetColumn() As DataColumn
            Get
                Return Me.dcLD1_RedTempoIndet
            End Get
        End Property

        ''' <summary>
        ''' LD2_RedTempoDet and LD1_RedTempoIndet differ only by "In", as do LD456_RFTemDet and
        ''' LD455_RFTemIndet. The compiler accepts either spelling, so a slip writes to the wrong
        ''' column without any error.
        ''' </summary>
        Public ReadOnly Property LD2_RedTempoDetColumn() As DataColumn
            Get
                Return Me.dcLD2_RedTempoDet
            End Get
        End Property

        ''' <summary>
        ''' The LD number can be read from an accessor's name as the text between the leading LD and
        ''' the first underscore. LD3_RedPensColumn gives 3, and LD361_ImpLordaColumn gives 361.
        ''' </summary>
        Public ReadOnly Property LD3_RedPensColumn() As DataColumn
            Get
                Return Me.dcLD3_RedPens
            End Get
        End Property

        Public ReadOnly Property LD4_AltRedAssColumn() As DataColumn
            Get
                Return Me.dcLD4_AltRedAss
            End Get
        End Property

        Public ReadOnly Property LD5_AssPerConColumn() As DataColumn
            Get
                Return Me.dcLD5_AssPerCon
            End Get
        End Property

        Public ReadOnly Property LD6_GGLavDipColumn() As DataColumn
            Get
                Return Me.dcLD6_GGLavDip
            End Get
        End Property

        Public ReadOnly Property LD7_GGPensColumn() As DataColumn
            Get
                Return Me.dcLD7_GGPens
            End Get
        End Property

        ''' <summary>
        ''' LD8_DatIni and LD9_DatFin are independent columns. These getters enforce no ordering
        ''' between the two dates a row may hold.
        ''' </summary>
        Public ReadOnly Property LD8_DatIniColumn() As DataColumn
            Get
                Return Me.dcLD8_DatIni
            End Get
        End Property

        Public ReadOnly Property LD9_DatFinColumn() As DataColumn
            Get
                Return Me.dcLD9_DatFin
            End Get
        End Property

        ''' <summary>
        ''' The digits after the underscore belong to the suffix, not the number. Splitting
        ''' LD10_InForza3112 at the first underscore gives 10.
        ''' </summary>
        Public ReadOnly Property LD10_InForza3112Column() As DataColumn
            Get
                Return Me.dcLD10_InForza3112
            End Get
        End Property

        Public ReadOnly Property LD11_PeriodiPartColumn() As DataColumn
            Get
                Return Me.dcLD11_PeriodiPart
            End Get
        End Property

        ''' <summary>
        ''' The numbers in this list are not contiguous: LD12_ReddErogFr is followed by LD21_Rit. A
        ''' loop that builds names from consecutive numbers will meet numbers that match no accessor
        ''' here.
        ''' </summary>
        Public ReadOnly Property LD12_ReddErogFrColumn() As DataColumn
            Get
                Return Me.dcLD12_ReddErogFr
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("Rit") matches five accessors: LD21_Rit, LD472_ApplMaggRit,
        ''' LD476_SomRestNetRit, LD482_TotRit and LD498_Rit. LD468_Ritenute and LD513_TotRitOp
        ''' contain Rit but do not end with it.
        ''' </summary>
        Public ReadOnly Property LD21_RitColumn() As DataColumn
            Get
                Return Me.dcLD21_Rit
            End Get
        End Property

        ''' <summary>
        ''' Contains("AddReg") matches eight accessors: LD22_AddReg, LD23_AddRegTrat,
        ''' LD24_AddRegRappCess, LD31_AddRegSosp, LD32_AddRegSospTrat, LD162_AssAddReg, LD499_AddReg
        ''' and LD501_TotAddRegSosp.
        ''' </summary>
        Public ReadOnly Property LD22_AddRegColumn() As DataColumn
            Get
                Return Me.dcLD22_AddReg
            End Get
        End Property

        Public ReadOnly Property LD23_AddRegTratColumn() As DataColumn
            Get
                Return Me.dcLD23_AddRegTrat
            End Get
        End Property

        Public ReadOnly Property LD24_AddRegRappCessColumn() As DataColumn
            Get
                Return Me.dcLD24_AddRegRappCess
            End Get
        End Property

        Public ReadOnly Property LD25_AddComSalOldColumn() As DataColumn
            Get
                Return Me.dcLD25_AddComSalOld
            End Get
        End Property

        ''' <summary>
        ''' LD26_AddComAccPrec and LD27_AddComSalPrec differ only in Acc versus Sal. Each is its own
        ''' column, and a slip between them compiles.
        ''' </summary>
        Public ReadOnly Property LD26_AddComAccPrecColumn() As DataColumn
            Get
                Return Me.dcLD26_AddComAccPrec
            End Get
        End Property

        Public ReadOnly Property LD27_AddComSalPrecColumn() As DataColumn
            Get
                Return Me.dcLD27_AddComSalPrec
            End Get
        End Property

        Public ReadOnly Property LD28_AddComRappCessColumn() As DataColumn
            Get
                Return Me.dcLD28_AddComRappCess
            End Get
        End Property

        ''' <summary>
        ''' LD29_AddComAccCorr and LD26_AddComAccPrec differ only in the Corr and Prec endings. They
        ''' are separate columns, and nothing here copies a value from one to the other.
        ''' </summary>
        Public ReadOnly Property LD29_AddComAccCorrColumn() As DataColumn
            Get
                Return Me.dcLD29_AddComAccCorr
            End Get
        End Property

        ''' <summary>
        ''' Contains("Sosp") spans several separate blocks, seventeen accessors in all: LD30 to
        ''' LD36, LD131 to LD133, LD331 to LD333, LD483, LD500, LD501 and LD514.
        ''' </summary>
        Public ReadOnly Property LD30_RitSospColumn() As DataColumn
            Get
                Return Me.dcLD30_RitSosp
            End Get
        End Property

        Public ReadOnly Property LD31_AddRegSospColumn() As DataColumn
            Get
                Return Me.dcLD31_AddRegSosp
            End Get
        End Property

        Public ReadOnly Property LD32_AddRegSospTratColumn() As DataColumn
            Get
                Return Me.dcLD32_AddRegSospTrat
            End Get
        End Property

        Public ReadOnly Property LD33_AddComSospAccPColumn() As DataColumn
            Get
                Return Me.dcLD33_AddComSospAccP
            End Get
        End Property

        Public ReadOnly Property LD34_AddComSospSalPColumn() As DataColumn
            Get
                Return Me.dcLD34_AddComSospSalP
            End Get
        End Property

        ''' <summary>
        ''' LD35_AddComSospTrS and LD36_AddComSospTrA differ only in their final letter. Pick the
        ''' accessor carefully, since both compile in the same place.
        ''' </summary>
        Public ReadOnly Property LD35_AddComSospTrSColumn() As DataColumn
            Get
                Return Me.dcLD35_AddComSospTrS
            End Get
        End Property

        Public ReadOnly Property LD36_AddComSospTrAColumn() As DataColumn
            Get
                Return Me.dcLD36_AddComSospTrA
            End Get
        End Property

        ''' <summary>
        ''' VersAdd and DatVer have no LD prefix, although they sit between LD36 and LD51. Selecting
        ''' columns by the "LD" prefix skips them.
        ''' </summary>
        Public ReadOnly Property VersAddColumn() As DataColumn
            Get
                Return Me.dcVersAdd
            End Get
        End Property

        Public ReadOnly Property DatVerColumn() As DataColumn
            Get
                Return Me.dcDatVer
            End Get
        End Property

        Public ReadOnly Property LD51_EsitoColumn() As DataColumn
            Get
                Return Me.dcLD51_Esito
            End Get
        End Property

        Public ReadOnly Property LD52_RichMinAccColumn() As DataColumn
            Get
                Return Me.dcLD52_RichMinAcc
            End Get
        End Property

        ''' <summary>
        ''' Splitting LD54_7304Int and LD55_7304Rett at the first underscore gives 54 and 55. The
        ''' 7304 is part of each suffix.
        ''' </summary>
        Public ReadOnly Property LD54_7304IntColumn() As DataColumn
            Get
                Return Me.dcLD54_7304Int
            End Get
        End Property

        Public ReadOnly Property LD55_7304RettColumn() As DataColumn
            Get
                Return Me.dcLD55_7304Rett
            End Get
        End Property

        ''' <summary>
        ''' LD61 to LD64 carry the same suffixes as LD261 to LD264, and each twin's number is the
        ''' first plus 200: 61 becomes 261 and 64 becomes 264. The twins are distinct columns, and
        ''' nothing here copies a value from one to the other.
        ''' </summary>
        Public ReadOnly Property LD61_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD61_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD62_ImpRimbColumn() As DataColumn
            Get
                ' Twelve accessors end in ImpTratt: LD61, 71, 81, 91, 101, 111 and their plus-200
                ' twins. Contains("ImpTratt") does not match the ImpNoTratt columns, because No
                ' sits between Imp and Tratt.
                Return Me.dcLD62_ImpRimb
            End Get
        End Property

        Public ReadOnly Property LD63_ImpNoTrattColumn() As DataColumn
            Get
                ' Contains("Tratt") matches both the ImpTratt and the ImpNoTratt columns, plus
                ' LD390_CodTratt through LD395_TrattRecupSuc. Contains("Trat") adds
                ' LD23_AddRegTrat, LD32_AddRegSospTrat, LD121_IAccTrat and similar names. Match on
                ' the whole suffix.
                Return Me.dcLD63_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD64_ImpNoRimbColumn() As DataColumn
            Get
                ' Eight accessors end in ImpNoRimb and eight in ImpRimb, each set at 64/62, 74/72,
                ' 84/82, 94/92 and their twins plus 200.
                Return Me.dcLD64_ImpNoRimb
            End Get
        End Property

        ''' <summary>
        ''' The same plus-200 pattern applies here. LD71 to LD75 match LD271 to LD275, ending in
        ''' LD75_CodReg and LD275_CodReg.
        ''' </summary>
        Public ReadOnly Property LD71_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD71_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD72_ImpRimbColumn() As DataColumn
            Get
                Return Me.dcLD72_ImpRimb
            End Get
        End Property

        Public ReadOnly Property LD73_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD73_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD74_ImpNoRimbColumn() As DataColumn
            Get
                Return Me.dcLD74_ImpNoRimb
            End Get
        End Property

        ''' <summary>
        ''' LD75_CodReg ends the LD71 block with a code column rather than an amount suffix.
        ''' LD85_CodCom plays that role in the next block.
        ''' </summary>
        Public ReadOnly Property LD75_CodRegColumn() As DataColumn
            Get
                Return Me.dcLD75_CodReg
            End Get
        End Property

        ''' <summary>
        ''' LD81 to LD85 match LD281 to LD285. LD85_CodCom and LD285_CodCom are separate columns.
        ''' </summary>
        Public ReadOnly Property LD81_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD81_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD82_ImpRimbColumn() As DataColumn
            Get
                Return Me.dcLD82_ImpRimb
            End Get
        End Property

        Public ReadOnly Property LD83_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD83_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD84_ImpNoRimbColumn() As DataColumn
            Get
                Return Me.dcLD84_ImpNoRimb
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("CodCom") returns four accessors: LD85_CodCom, LD125_CodCom, LD285_CodCom and
        ''' LD325_CodCom. Names such as CodComNas start with CodCom and are not matched.
        ''' </summary>
        Public ReadOnly Property LD85_CodComColumn() As DataColumn
            Get
                Return Me.dcLD85_CodCom
            End Get
        End Property

        ''' <summary>
        ''' LD91 to LD94 match LD291 to LD294 by suffix.
        ''' </summary>
        Public ReadOnly Property LD91_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD91_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD92_ImpRimbColumn() As DataColumn
            Get
                Return Me.dcLD92_ImpRimb
            End Get
        End Property

        Public ReadOnly Property LD93_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD93_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD94_ImpNoRimbColumn() As DataColumn
            Get
                Return Me.dcLD94_ImpNoRimb
            End Get
        End Property

        ''' <summary>
        ''' LD101, LD102, LD111 and LD112 match LD301, LD302, LD311 and LD312 by suffix.
        ''' </summary>
        Public ReadOnly Property LD101_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD101_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD102_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD102_ImpNoTratt
            End Get
        End Property

        ''' <summary>
        ''' The number steps by 10 from LD101 to LD111 but by 200 to the twin. For example, 111 plus
        ''' 200 is 311, which gives LD311_ImpTratt.
        ''' </summary>
        Public ReadOnly Property LD111_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD111_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD112_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD112_ImpNoTratt
            End Get
        End Property

        ''' <summary>
        ''' LD121 to LD128 match LD321 to LD328 by suffix. LD123 and LD128 both end in RichMinAcc,
        ''' as does LD52, so five columns in the table end in RichMinAcc: LD52, LD123, LD128, LD323
        ''' and LD328.
        ''' </summary>
        Public ReadOnly Property LD121_IAccTratColumn() As DataColumn
            Get
                Return Me.dcLD121_IAccTrat
            End Get
        End Property

        ''' <summary>
        ''' LD122_IIAccTrat differs from LD121_IAccTrat by a single I, as LD127_IIAccCedSec does
        ''' from LD126_IAccCedSec. A one-letter slip compiles and targets the other column.
        ''' </summary>
        Public ReadOnly Property LD122_IIAccTratColumn() As DataColumn
            Get
                Return Me.dcLD122_IIAccTrat
            End Get
        End Property

        Public ReadOnly Property LD123_RichMinAccColumn() As DataColumn
            Get
                Return Me.dcLD123_RichMinAcc
            End Get
        End Property

        Public ReadOnly Property LD124_AccAddComColumn() As DataColumn
            Get
                Return Me.dcLD124_AccAddCom
            End Get
        End Property

        Public ReadOnly Property LD125_CodComColumn() As DataColumn
            Get
                Return Me.dcLD125_CodCom
            End Get
        End Property

        Public ReadOnly Property LD126_IAccCedSecColumn() As DataColumn
            Get
                Return Me.dcLD126_IAccCedSec
            End Get
        End Property

        Public ReadOnly Property LD127_IIAccCedSecColumn() As DataColumn
            Get
                Return Me.dcLD127_IIAccCedSec
            End Get
        End Property

        Public ReadOnly Property LD128_RichMinAccColumn() As DataColumn
            Get
                Return Me.dcLD128_RichMinAcc
            End Get
        End Property

        ''' <summary>
        ''' LD131 to LD133 match LD331 to LD333 by suffix.
        ''' </summary>
        Public ReadOnly Property LD131_AccSospColumn() As DataColumn
            Get
                Return Me.dcLD131_AccSosp
            End Get
        End Property

        ''' <summary>
        ''' Contains("AccAddCom") matches LD124_AccAddCom, LD132_AccAddComSosp, LD324_AccAddCom and
        ''' LD332_AccAddComSosp. Add EndsWith("Sosp") to separate the two pairs.
        ''' </summary>
        Public ReadOnly Property LD132_AccAddComSospColumn() As DataColumn
            Get
                Return Me.dcLD132_AccAddComSosp
            End Get
        End Property

        Public ReadOnly Property LD133_AccCedSecSospColumn() As DataColumn
            Get
                Return Me.dcLD133_AccCedSecSosp
            End Get
        End Property

        ''' <summary>
        ''' LD141 to LD143 and LD151 to LD153 use the same three suffixes: ImpErario, ImpRegione and
        ''' ImpComune. The second triple's numbers are the first's plus 10.
        ''' </summary>
        Public ReadOnly Property LD141_ImpErarioColumn() As DataColumn
            Get
                Return Me.dcLD141_ImpErario
            End Get
        End Property

        Public ReadOnly Property LD142_ImpRegioneColumn() As DataColumn
            Get
                Return Me.dcLD142_ImpRegione
            End Get
        End Property

        Public ReadOnly Property LD143_ImpComuneColumn() As DataColumn
            Get
                Return Me.dcLD143_ImpComune
            End Get
        End Property

        Public ReadOnly Property LD151_ImpErarioColumn() As DataColumn
            Get
                Return Me.dcLD151_ImpErario
            End Get
        End Property

        Public ReadOnly Property LD152_ImpRegioneColumn() As DataColumn
            Get
                Return Me.dcLD152_ImpRegione
            End Get
        End Property

        Public ReadOnly Property LD153_ImpComuneColumn() As DataColumn
            Get
                Return Me.dcLD153_ImpComune
            End Get
        End Property

        ''' <summary>
        ''' Contains("Irpef") matches four accessors: LD161_AssSaldoIrpef, LD469_IrpefSost,
        ''' LD470_IrpefTratSost and LD471_IrpefDip.
        ''' </summary>
        Public ReadOnly Property LD161_AssSaldoIrpefColumn() As DataColumn
            Get
                Return Me.dcLD161_AssSaldoIrpef
            End Get
        End Property

        Public ReadOnly Property LD162_AssAddRegColumn() As DataColumn
            Get
                Return Me.dcLD162_AssAddReg
            End Get
        End Property

        Public ReadOnly Property LD163_AssSalAddComColumn() As DataColumn
            Get
                Return Me.dcLD163_AssSalAddCom
            End Get
        End Property

        Public ReadOnly Property LD164_AssAccTassSepColumn() As DataColumn
            Get
                Return Me.dcLD164_AssAccTassSep
            End Get
        End Property

        Public ReadOnly Property LD165_ImpSostColumn() As DataColumn
            Get
                Return Me.dcLD165_ImpSost
            End Get
        End Property

        ''' <summary>
        ''' Contains("CedSec") matches seven accessors: LD126, LD127, LD133, LD326, LD327, LD333 and
        ''' this LD166_CedSeccaLoc, where CedSec is part of CedSecca.
        ''' </summary>
        Public ReadOnly Property LD166_CedSeccaLocColumn() As DataColumn
            Get
                Return Me.dcLD166_CedSeccaLoc
            End Get
        End Property

        ''' <summary>
        ''' LD261 to LD333 repeat the suffixes of LD61 to LD133, block for block, at plus 200. The
        ''' last pair is LD133_AccCedSecSosp with LD333_AccCedSecSosp, since 133 plus 200 is 333.
        ''' </summary>
        Public ReadOnly Property LD261_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD261_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD262_ImpRimbColumn() As DataColumn
            Get
                Return Me.dcLD262_ImpRimb
            End Get
        End Property

        Public ReadOnly Property LD263_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD263_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD264_ImpNoRimbColumn() As DataColumn
            Get
                Return Me.dcLD264_ImpNoRimb
            End Get
        End Property

        Public ReadOnly Property LD271_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD271_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD272_ImpRimbColumn() As DataColumn
            Get
                Return Me.dcLD272_ImpRimb
            End Get
        End Property

        Public ReadOnly Property LD273_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD273_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD274_ImpNoRimbColumn() As DataColumn
            Get
                Return Me.dcLD274_ImpNoRimb
            End Get
        End Property

        ''' <summary>
        ''' LD275_CodReg is the twin of LD75_CodReg, since 275 minus 200 is 75. They are the two
        ''' accessors ending in CodReg in this list, and neither getter reads the other.
        ''' </summary>
        Public ReadOnly Property LD275_CodRegColumn() As DataColumn
            Get
                Return Me.dcLD275_CodReg
            End Get
        End Property

        Public ReadOnly Property LD281_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD281_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD282_ImpRimbColumn() As DataColumn
            Get
                Return Me.dcLD282_ImpRimb
            End Get
        End Property

        Public ReadOnly Property LD283_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD283_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD284_ImpNoRimbColumn() As DataColumn
            Get
                Return Me.dcLD284_ImpNoRimb
            End Get
        End Property

        Public ReadOnly Property LD285_CodComColumn() As DataColumn
            Get
                Return Me.dcLD285_CodCom
            End Get
        End Property

        Public ReadOnly Property LD291_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD291_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD292_ImpRimbColumn() As DataColumn
            Get
                Return Me.dcLD292_ImpRimb
            End Get
        End Property

        Public ReadOnly Property LD293_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD293_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD294_ImpNoRimbColumn() As DataColumn
            Get
                Return Me.dcLD294_ImpNoRimb
            End Get
        End Property

        ''' <summary>
        ''' LD301_ImpTratt pairs with LD101_ImpTratt, since 301 minus 200 is 101. LD302_ImpNoTratt
        ''' pairs with LD102_ImpNoTratt in the same way.
        ''' </summary>
        Public ReadOnly Property LD301_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD301_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD302_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD302_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD311_ImpTrattColumn() As DataColumn
            Get
                Return Me.dcLD311_ImpTratt
            End Get
        End Property

        Public ReadOnly Property LD312_ImpNoTrattColumn() As DataColumn
            Get
                Return Me.dcLD312_ImpNoTratt
            End Get
        End Property

        Public ReadOnly Property LD321_IAccTratColumn() As DataColumn
            Get
                Return Me.dcLD321_IAccTrat
            End Get
        End Property

        Public ReadOnly Property LD322_IIAccTratColumn() As DataColumn
            Get
                Return Me.dcLD322_IIAccTrat
            End Get
        End Property

        Public ReadOnly Property LD323_RichMinAccColumn() As DataColumn
            Get
                Return Me.dcLD323_RichMinAcc
            End Get
        End Property

        Public ReadOnly Property LD324_AccAddComColumn() As DataColumn
            Get
                Return Me.dcLD324_AccAddCom
            End Get
        End Property

        Public ReadOnly Property LD325_CodComColumn() As DataColumn
            Get
                Return Me.dcLD325_CodCom
            End Get
        End Property

        Public ReadOnly Property LD326_IAccCedSecColumn() As DataColumn
            Get
                Return Me.dcLD326_IAccCedSec
            End Get
        End Property

        Public ReadOnly Property LD327_IIAccCedSecColumn() As DataColumn
            Get
                Return Me.dcLD327_IIAccCedSec
            End Get
        End Property

        Public ReadOnly Property LD328_RichMinAccColumn() As DataColumn
            Get
                Return Me.dcLD328_RichMinAcc
            End Get
        End Property

        ''' <summary>
        ''' LD331_AccSosp pairs with LD131_AccSosp, since 331 minus 200 is 131. LD332 and LD333
        ''' follow the same rule.
        ''' </summary>
        Public ReadOnly Property LD331_AccSospColumn() As DataColumn
            Get
                Return Me.dcLD331_AccSosp
            End Get
        End Property

        Public ReadOnly Property LD332_AccAddComSospColumn() As DataColumn
            Get
                Return Me.dcLD332_AccAddComSosp
            End Get
        End Property

        Public ReadOnly Property LD333_AccCedSecSospColumn() As DataColumn
            Get
                Return Me.dcLD333_AccCedSecSosp
            End Get
        End Property

        ''' <summary>
        ''' LD361_ImpLorda and LD375_ImpNetta are independent columns. No getter here derives one
        ''' from the other or from the Detr and Cred columns between them.
        ''' </summary>
        Public ReadOnly Property LD361_ImpLordaColumn() As DataColumn
            Get
                Return Me.dcLD361_ImpLorda
            End Get
        End Property

        ''' <summary>
        ''' Contains("FamNum") matches LD363_DetrFamNum, LD365_CredNoFamNum and LD366_CredFamNumRec.
        ''' Contains("Fam") also adds LD362_DetrCarFam.
        ''' </summary>
        Public ReadOnly Property LD362_DetrCarFamColumn() As DataColumn
            Get
                Return Me.dcLD362_DetrCarFam
            End Get
        End Property

        Public ReadOnly Property LD363_DetrFamNumColumn() As DataColumn
            Get
                Return Me.dcLD363_DetrFamNum
            End Get
        End Property

        Public ReadOnly Property LD365_CredNoFamNumColumn() As DataColumn
            Get
                Return Me.dcLD365_CredNoFamNum
            End Get
        End Property

        Public ReadOnly Property LD366_CredFamNumRecColumn() As DataColumn
            Get
                Return Me.dcLD366_CredFamNumRec
            End Get
        End Property

        ''' <summary>
        ''' Contains("Detr") matches ten accessors: LD362, LD363, LD367, LD369, LD370, CalcTotDetr,
        ''' LD374_TotDetr, LD384_DetrFruita, LD385_DetrNonFruita and LD516_DetrFruita.
        ''' </summary>
        Public ReadOnly Property LD367_DetrLavDipColumn() As DataColumn
            Get
                Return Me.dcLD367_DetrLavDip
            End Get
        End Property

        Public ReadOnly Property LD369_DetrOneriColumn() As DataColumn
            Get
                Return Me.dcLD369_DetrOneri
            End Get
        End Property

        ''' <summary>
        ''' Four names share CanLoc: LD370_DetrCanLoc, LD371_CredCanLoc, LD372_CredNoCanLoc and
        ''' LD373_CredCanLocRec. They differ only by Detr or Cred, No and Rec, so a slip among them
        ''' compiles.
        ''' </summary>
        Public ReadOnly Property LD370_DetrCanLocColumn() As DataColumn
            Get
                Return Me.dcLD370_DetrCanLoc
            End Get
        End Property

        Public ReadOnly Property LD371_CredCanLocColumn() As DataColumn
            Get
                Return Me.dcLD371_CredCanLoc
            End Get
        End Property

        Public ReadOnly Property LD372_CredNoCanLocColumn() As DataColumn
            Get
                Return Me.dcLD372_CredNoCanLoc
            End Get
        End Property

        Public ReadOnly Property LD373_CredCanLocRecColumn() As DataColumn
            Get
                Return Me.dcLD373_CredCanLocRec
            End Get
        End Property

        ''' <summary>
        ''' CalcTotDetr has no LD prefix and is a different column from LD374_TotDetr beside it.
        ''' Setting one does not set the other.
        ''' </summary>
        Public ReadOnly Property CalcTotDetrColumn() As DataColumn
            Get
                Return Me.dcCalcTotDetr
            End Get
        End Property

        ''' <summary>
        ''' Contains("TotDetr") matches both CalcTotDetr and LD374_TotDetr. Select by the full name
        ''' when only one is wanted.
        ''' </summary>
        Public ReadOnly Property LD374_TotDetrColumn() As DataColumn
            Get
                Return Me.dcLD374_TotDetr
            End Get
        End Property

        Public ReadOnly Property LD375_ImpNettaColumn() As DataColumn
            Get
                Return Me.dcLD375_ImpNetta
            End Get
        End Property

        ''' <summary>
        ''' LD376_CreImpEst uses Cre, not Cred, so Contains("Cred") misses it. That search matches
        ''' LD365, LD366, LD371, LD372 and LD373 only.
        ''' </summary>
        Public ReadOnly Property LD376_CreImpEstColumn() As DataColumn
            Get
                Return Me.dcLD376_CreImpEst
            End Get
        End Property

        Public ReadOnly Property LD381_UtilColumn() As DataColumn
            Get
                Return Me.dcLD381_Util
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("Rimb") returns seventeen accessors: this LD382_Rimb, the eight ImpRimb columns
        ''' and the eight ImpNoRimb columns.
        ''' </summary>
        Public ReadOnly Property LD382_RimbColumn() As DataColumn
            Get
                Return Me.dcLD382_Rimb
            End Get
        End Property

        Public ReadOnly Property LD383_CompErogColumn() As DataColumn
            Get
                Return Me.dcLD383_CompErog
            End Get
        End Property

        Public ReadOnly Property LD384_DetrFruitaColumn() As DataColumn
            Get
                Return Me.dcLD384_DetrFruita
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("DetrFruita") matches LD384_DetrFruita and LD516_DetrFruita but not
        ''' LD385_DetrNonFruita. Contains("Fruita") matches all three.
        ''' </summary>
        Public ReadOnly Property LD385_DetrNonFruitaColumn() As DataColumn
            Get
                Return Me.dcLD385_DetrNonFruita
            End Get
        End Property

        ''' <summary>
        ''' Contains("TrattRecup") matches LD393_TrattRecup and LD395_TrattRecupSuc, but not
        ''' LD394_TrattDaRecup, where Da splits the two words.
        ''' </summary>
        Public ReadOnly Property LD390_CodTrattColumn() As DataColumn
            Get
                Return Me.dcLD390_CodTratt
            End Get
        End Property

        Public ReadOnly Property LD391_TrattErogColumn() As DataColumn
            Get
                Return Me.dcLD391_TrattErog
            End Get
        End Property

        Public ReadOnly Property LD392_TrattNoErogColumn() As DataColumn
            Get
                Return Me.dcLD392_TrattNoErog
            End Get
        End Property

        Public ReadOnly Property LD393_TrattRecupColumn() As DataColumn
            Get
                Return Me.dcLD393_TrattRecup
            End Get
        End Property

        Public ReadOnly Property LD394_TrattDaRecupColumn() As DataColumn
            Get
                Return Me.dcLD394_TrattDaRecup
            End Get
        End Property

        Public ReadOnly Property LD395_TrattRecupSucColumn() As DataColumn
            Get
                Return Me.dcLD395_TrattRecupSuc
            End Get
        End Property

        Public ReadOnly Property LD421_VersatiColumn() As DataColumn
            Get
                Return Me.dcLD421_Versati
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("Dedotti") matches both LD422_Dedotti and LD423_NoDedotti. Use the full name to
        ''' tell them apart.
        ''' </summary>
        Public ReadOnly Property LD422_DedottiColumn() As DataColumn
            Get
                Return Me.dcLD422_Dedotti
            End Get
        End Property

        Public ReadOnly Property LD423_NoDedottiColumn() As DataColumn
            Get
                Return Me.dcLD423_NoDedotti
            End Get
        End Property

        ''' <summary>
        ''' Contains("TotOneri") matches LD431_TotOneri and LD440_TotOneriNo. Contains("Oneri") adds
        ''' LD369_DetrOneri.
        ''' </summary>
        Public ReadOnly Property LD431_TotOneriColumn() As DataColumn
            Get
                Return Me.dcLD431_TotOneri
            End Get
        End Property

        Public ReadOnly Property LD438_SomRestAnnoColumn() As DataColumn
            Get
                Return Me.dcLD438_SomRestAnno
            End Get
        End Property

        Public ReadOnly Property LD439_ResAnnoPrecColumn() As DataColumn
            Get
                Return Me.dcLD439_ResAnnoPrec
            End Get
        End Property

        Public ReadOnly Property LD440_TotOneriNoColumn() As DataColumn
            Get
                Return Me.dcLD440_TotOneriNo
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("Ded") matches both LD441_ContrVerDed and LD442_ContrVerNoDed, since NoDed also
        ''' ends in Ded.
        ''' </summary>
        Public ReadOnly Property LD441_ContrVerDedColumn() As DataColumn
            Get
                Return Me.dcLD441_ContrVerDed
            End Get
        End Property

        Public ReadOnly Property LD442_ContrVerNoDedColumn() As DataColumn
            Get
                Return Me.dcLD442_ContrVerNoDed
            End Get
        End Property

        Public ReadOnly Property LD444_AssSanColumn() As DataColumn
            Get
                Return Me.dcLD444_AssSan
            End Get
        End Property

        Public ReadOnly Property LD455_RFTemIndetColumn() As DataColumn
            Get
                Return Me.dcLD455_RFTemIndet
            End Get
        End Property

        Public ReadOnly Property LD456_RFTemDetColumn() As DataColumn
            Get
                Return Me.dcLD456_RFTemDet
            End Get
        End Property

        ''' <summary>
        ''' The suffix itself contains LD, so splitting this name on "LD" yields three pieces: an
        ''' empty string, "457_" and "PensOrfNoCI". Read the number from the leading LD up to the
        ''' first underscore instead.
        ''' </summary>
        Public ReadOnly Property LD457_LDPensOrfNoCIColumn() As DataColumn
            Get
                Return Me.dcLD457_LDPensOrfNoCI
            End Get
        End Property

        ''' <summary>
        ''' LD458_GiorniMar spells out Giorni, whereas LD6_GGLavDip, LD7_GGPens and LD461_GGPens use
        ''' GG. Contains("GG") returns only those three.
        ''' </summary>
        Public ReadOnly Property LD458_GiorniMarColumn() As DataColumn
            Get
                Return Me.dcLD458_GiorniMar
            End Get
        End Property

        Public ReadOnly Property LD459_AltriRedColumn() As DataColumn
            Get
                Return Me.dcLD459_AltriRed
            End Get
        End Property

        ''' <summary>
        ''' LD461_GGPens repeats the suffix of LD7_GGPens, but the two are separate columns.
        ''' </summary>
        Public ReadOnly Property LD461_GGPensColumn() As DataColumn
            Get
                Return Me.dcLD461_GGPens
            End Get
        End Property

        Public ReadOnly Property LD466_AnnoColumn() As DataColumn
            Get
                Return Me.dcLD466_Anno
            End Get
        End Property

        Public ReadOnly Property LD467_EccedColumn() As DataColumn
            Get
                Return Me.dcLD467_Ecced
            End Get
        End Property

        ''' <summary>
        ''' LD468_Ritenute contains Rit but does not end with it. It therefore shows up in
        ''' Contains("Rit") searches but not in EndsWith("Rit").
        ''' </summary>
        Public ReadOnly Property LD468_RitenuteColumn() As DataColumn
            Get
                Return Me.dcLD468_Ritenute
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("Sost") matches LD165_ImpSost, LD469_IrpefSost and LD470_IrpefTratSost.
        ''' CodFisSostSub contains Sost but ends in Sub.
        ''' </summary>
        Public ReadOnly Property LD469_IrpefSostColumn() As DataColumn
            Get
                Return Me.dcLD469_IrpefSost
            End Get
        End Property

        Public ReadOnly Property LD470_IrpefTratSostColumn() As DataColumn
            Get
                Return Me.dcLD470_IrpefTratSost
            End Get
        End Property

        Public ReadOnly Property LD471_IrpefDipColumn() As DataColumn
            Get
                Return Me.dcLD471_IrpefDip
            End Get
        End Property

        Public ReadOnly Property LD472_ApplMaggRitColumn() As DataColumn
            Get
                Return Me.dcLD472_ApplMaggRit
            End Get
        End Property

        Public ReadOnly Property LD473_CasiParColumn() As DataColumn
            Get
                Return Me.dcLD473_CasiPar
            End Get
        End Property

        ''' <summary>
        ''' The numbers 474 and 475 each appear twice: LD474_ErogNat with LD474_Benefit, and
        ''' LD475_BonCarb with LD475_FigliCarico. A map keyed on the LD number alone would put two
        ''' columns on one key, so key by full name.
        ''' </summary>
        Public ReadOnly Property LD474_ErogNatColumn() As DataColumn
            Get
                Return Me.dcLD474_ErogNat
            End Get
        End Property

        Public ReadOnly Property LD475_BonCarbColumn() As DataColumn
            Get
                Return Me.dcLD475_BonCarb
            End Get
        End Property

        ''' <summary>
        ''' LD474_Benefit and LD573_Benefit share a suffix but are distinct columns.
        ''' </summary>
        Public ReadOnly Property LD474_BenefitColumn() As DataColumn
            Get
                Return Me.dcLD474_Benefit
            End Get
        End Property

        Public ReadOnly Property LD475_FigliCaricoColumn() As DataColumn
            Get
                Return Me.dcLD475_FigliCarico
            End Get
        End Property

        Public ReadOnly Property LD476_SomRestNetRitColumn() As DataColumn
            Get
                Return Me.dcLD476_SomRestNetRit
            End Get
        End Property

        Public ReadOnly Property LD477_IndDisNASPIColumn() As DataColumn
            Get
                Return Me.dcLD477_IndDisNASPI
            End Get
        End Property

        Public ReadOnly Property LD481_TotReddColumn() As DataColumn
            Get
                Return Me.dcLD481_TotRedd
            End Get
        End Property

        ''' <summary>
        ''' Contains("TotRit") matches five accessors: LD482_TotRit, LD483, LD500 and LD514 ending
        ''' in TotRitSosp, and LD513_TotRitOp.
        ''' </summary>
        Public ReadOnly Property LD482_TotRitColumn() As DataColumn
            Get
                Return Me.dcLD482_TotRit
            End Get
        End Property

        ''' <summary>
        ''' Three columns end in TotRitSosp: LD483, LD500 and LD514. Each has its own accessor, and
        ''' nothing here links them.
        ''' </summary>
        Public ReadOnly Property LD483_TotRitSospColumn() As DataColumn
            Get
                Return Me.dcLD483_TotRitSosp
            End Get
        End Property

        Public ReadOnly Property LD496_QuotaEsColumn() As DataColumn
            Get
                Return Me.dcLD496_QuotaEs
            End Get
        End Property

        Public ReadOnly Property LD497_QuotaImpColumn() As DataColumn
            Get
                Return Me.dcLD497_QuotaImp
            End Get
        End Property

        ''' <summary>
        ''' LD498_Rit and LD499_AddReg repeat the suffixes of LD21_Rit and LD22_AddReg, but they are
        ''' different columns.
        ''' </summary>
        Public ReadOnly Property LD498_RitColumn() As DataColumn
            Get
                Return Me.dcLD498_Rit
            End Get
        End Property

        Public ReadOnly Property LD499_AddRegColumn() As DataColumn
            Get
                Return Me.dcLD499_AddReg
            End Get
        End Property

        Public ReadOnly Property LD500_TotRitSospColumn() As DataColumn
            Get
                Return Me.dcLD500_TotRitSosp
            End Get
        End Property

        Public ReadOnly Property LD501_TotAddRegSospColumn() As DataColumn
            Get
                Return Me.dcLD501_TotAddRegSosp
            End Get
        End Property

        ''' <summary>
        ''' LD511_TotCompDet and LD512_TotCompNoD differ in their endings. EndsWith("Det") catches
        ''' LD511 along with LD2_RedTempoDet and LD456_RFTemDet, but not LD512.
        ''' </summary>
        Public ReadOnly Property LD511_TotCompDetColumn() As DataColumn
            Get
                Return Me.dcLD511_TotCompDet
            End Get
        End Property

        Public ReadOnly Property LD512_TotCompNoDColumn() As DataColumn
            Get
                Return Me.dcLD512_TotCompNoD
            End Get
        End Property

        Public ReadOnly Property LD513_TotRitOpColumn() As DataColumn
            Get
                Return Me.dcLD513_TotRitOp
            End Get
        End Property

        Public ReadOnly Property LD514_TotRitSospColumn() As DataColumn
            Get
                Return Me.dcLD514_TotRitSosp
            End Get
        End Property

        ''' <summary>
        ''' LD515_CompErog and LD516_DetrFruita repeat the suffixes of LD383_CompErog and
        ''' LD384_DetrFruita, but they are different columns.
        ''' </summary>
        Public ReadOnly Property LD515_CompErogColumn() As DataColumn
            Get
                Return Me.dcLD515_CompErog
            End Get
        End Property

        Public ReadOnly Property LD516_DetrFruitaColumn() As DataColumn
            Get
                Return Me.dcLD516_DetrFruita
            End Get
        End Property

        Public ReadOnly Property LD519_AnnoApSuccColumn() As DataColumn
            Get
                Return Me.dcLD519_AnnoApSucc
            End Get
        End Property

        ''' <summary>
        ''' In LD531 to LD535, the number is 530 plus the digit after P. So LD533 carries TotImpP3
        ''' and LD535 carries TotImpP5.
        ''' </summary>
        Public ReadOnly Property LD531_TotImpP1Column() As DataColumn
            Get
                Return Me.dcLD531_TotImpP1
            End Get
        End Property

        Public ReadOnly Property LD532_TotImpP2Column() As DataColumn
            Get
                Return Me.dcLD532_TotImpP2
            End Get
        End Property

        Public ReadOnly Property LD533_TotImpP3Column() As DataColumn
            Get
                Return Me.dcLD533_TotImpP3
            End Get
        End Property

        Public ReadOnly Property LD534_TotImpP4Column() As DataColumn
            Get
                Return Me.dcLD534_TotImpP4
            End Get
        End Property

        Public ReadOnly Property LD535_TotImpP5Column() As DataColumn
            Get
                Return Me.dcLD535_TotImpP5
            End Get
        End Property

        ''' <summary>
        ''' LD571 to LD573 are the last three accessors in this list, numbered after the LD531 to
        ''' LD535 run.
        ''' </summary>
        Public ReadOnly Property LD571_CodiceColumn() As DataColumn
            Get
                Return Me.dcLD571_Codice
            End Get
        End Property

        ''' <summary>
        ''' LD572_PremiImpSos ends in Sos without a p, so Contains("Sosp") passes over it. Reach it
        ''' by its full name or this accessor.
        ''' </summary>
        Public ReadOnly Property LD572_PremiImpSosColumn() As DataColumn
            Get
                Return Me.dcLD572_PremiImpSos
            End Get
        End Property

        ''' <summary>
        ''' After row.Delete(), reading the current value through this or any column throws
        ''' DeletedRowInaccessibleException. row(LD573_BenefitColumn, DataRowVersion.Original) still
        ''' reads the value until AcceptChanges removes the row.
        ''' </summary>
        Public ReadOnly Property LD573_BenefitColumn() As DataColumn
            Get
                Return Me.dcLD573_Benefit
            End Get
        End Property

    End Class

End Class

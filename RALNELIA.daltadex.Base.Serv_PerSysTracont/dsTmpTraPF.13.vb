Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits DataSetBase

#Region "X804RFDataTable"
    Partial Public Class X804RFDataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "Column Properties"
        ''' <summary>
        ''' Each accessor hands back the DataColumn instance the table itself holds, not a copy.
        ''' DataRow.Item(DataColumn) with it reaches the value without a lookup by name. Callers
        ''' going through these properties keep working if a ColumnName changes; callers that
        ''' pass literal strings do not.
        ''' </summary>
        ReadOnly Property X804_DB7402023TCOColumn As DataColumn
            Get
                ' Only the reference is read-only. Settable members of the returned
                ' DataColumn, such as ColumnName, AllowDBNull or DefaultValue, can still be
                ' changed through it, and the change applies to every row of the table. If the
                ' field has not been assigned yet, the getter returns Nothing rather than
                ' throwing, and a later DataRow.Item call with that Nothing throws
                ' ArgumentNullException.
                Return Me.dcX804_DB7402023TCO
            End Get
        End Property

        ''' <summary>
        ''' The order of these properties does not set column ordinals. Ordinals follow the
        ''' order in which columns were added to the table's Columns collection, so moving a
        ''' property here leaves positional access unchanged.
        ''' </summary>
        ReadOnly Property X804_FLAGColumn As DataColumn
            Get
                ' Every getter in this region is a single field read with no check and no side
                ' effect, so calling one inside a loop over many rows costs nothing beyond the
                ' read itself.
                Return Me.dcX804_FLAG
            End Get
        End Property

        ''' <summary>
        ''' No access modifier is written on these properties, so Visual Basic makes each one
        ''' Public; other assemblies can call them on any instance they obtain, even though both
        ''' constructors of the table are Friend.
        ''' </summary>
        ReadOnly Property X804_ChiaveColumn As DataColumn
            Get
                ' DataRow.Item with a column object checks that the column belongs to the row's
                ' own table and throws ArgumentException if not, so this reference works only with
                ' rows of the same table instance it came from.
                Return Me.dcX804_Chiave
            End Get
        End Property

        ''' <summary>
        ''' Each accessor name is its field name with the dc prefix dropped and Column appended, so
        ''' dcX804_CodFis becomes X804_CodFisColumn; a new column should keep that rule so field and
        ''' property stay easy to pair.
        ''' </summary>
        ReadOnly Property X804_CodFisColumn As DataColumn
            Get
                ' Test row.IsNull with this column before reading a value that may be DBNull;
                ' converting DBNull with CStr or CDec throws InvalidCastException.
                Return Me.dcX804_CodFis
            End Get
        End Property

        ''' <summary>
        ''' Being ReadOnly with no Set, an assignment to this property does not compile; only code
        ''' inside the class can point the field at a different DataColumn.
        ''' </summary>
        ReadOnly Property X804_SubInsColumn As DataColumn
            Get
                ' Two reads return the same object, so a caller can fetch the column once before a
                ' loop over many rows and compare it with Is against other columns.
                Return Me.dcX804_SubIns
            End Get
        End Property

        ''' <summary>
        ''' ImpDal and ImpAl are declared side by side, ImpDal first, and differ only in the Dal and
        ''' Al part of their names; code that handles them as a pair must name both exactly.
        ''' </summary>
        ReadOnly Property X804_ImpDalColumn As DataColumn
            Get
                Return Me.dcX804_ImpDal
            End Get
        End Property

        ReadOnly Property X804_ImpAlColumn As DataColumn
            Get
                ' The returned column's Ordinal is its position in the table's Columns collection,
                ' or -1 once it has been removed from that collection, while this getter keeps
                ' returning the removed object.
                Return Me.dcX804_ImpAl
            End Get
        End Property

        ReadOnly Property X804_SimulazioneColumn As DataColumn
            Get
                ' DataRow.Item(column, DataRowVersion.Original) with this column reads the value
                ' as it was before the last AcceptChanges, and throws VersionNotFoundException on
                ' an added row, which has no original version.
                Return Me.dcX804_Simulazione
            End Get
        End Property

        ReadOnly Property X804_TipoDichColumn As DataColumn
            Get
                ' ColumnName can be renamed through this reference; renaming it to a name another
                ' column of the table already uses throws DuplicateNameException, and lookups by
                ' the old name string then find nothing.
                Return Me.dcX804_TipoDich
            End Get
        End Property

        ReadOnly Property X804_RipCodifColumn As DataColumn
            Get
                ' RipCodif and F1Codif share the Codif ending but are not neighbours: F1DesAt is
                ' declared between them, so a search on that ending returns both with another
                ' column in between.
                Return Me.dcX804_RipCodif
            End Get
        End Property

        ReadOnly Property X804_F1DesAtColumn As DataColumn
            Get
                ' F1DesAt and F1Codif share the F1 prefix and are adjacent; no other accessor here
                ' starts with X804_F1, so a prefix filter on it returns exactly these two.
                Return Me.dcX804_F1DesAt
            End Get
        End Property

        ReadOnly Property X804_F1CodifColumn As DataColumn
            Get
                Return Me.dcX804_F1Codif
            End Get
        End Property

        ReadOnly Property X804_TraStudiColumn As DataColumn
            Get
                ' TraStudi is one of several names starting with Tra; TraVal39 and TraVariazione
                ' appear much later, so Tra is not a marker that keeps these columns together.
                Return Me.dcX804_TraStudi
            End Get
        End Property

        ReadOnly Property X804_CausaEsclStudiColumn As DataColumn
            Get
                ' CausaEsclStudi follows TraStudi directly and both end in Studi, while the
                ' F32_StudiB and F35_StudiC fields end in StudiB and StudiC and sit far away in
                ' declaration order.
                Return Me.dcX804_CausaEsclStudi
            End Get
        End Property

        ReadOnly Property X804_VarAttFColumn As DataColumn
            Get
                Return Me.dcX804_VarAttF
            End Get
        End Property

        ReadOnly Property X804_CodComColumn As DataColumn
            Get
                ' Of the five adjacent columns from CodCom to ProAt, only CodCom lacks the At
                ' ending; F1DesAt, declared earlier, also ends in At, so an ending filter reaches
                ' beyond this run.
                Return Me.dcX804_CodCom
            End Get
        End Property

        ReadOnly Property X804_ComAtColumn As DataColumn
            Get
                Return Me.dcX804_ComAt
            End Get
        End Property

        ReadOnly Property X804_IndAtColumn As DataColumn
            Get
                Return Me.dcX804_IndAt
            End Get
        End Property

        ReadOnly Property X804_CapAtColumn As DataColumn
            Get
                Return Me.dcX804_CapAt
            End Get
        End Property

        ReadOnly Property X804_ProAtColumn As DataColumn
            Get
                ' The getter does not check whether the column still belongs to this table; after
                ' Columns.Remove the DataColumn's Table property is Nothing while this field still
                ' refers to it.
                Return Me.dcX804_ProAt
            End Get
        End Property

        ReadOnly Property X804_DatCessAttColumn As DataColumn
            Get
                ' Changing DataType through this reference throws ArgumentException once the
                ' column holds data, so a type change has to happen before rows are loaded.
                Return Me.dcX804_DatCessAtt
            End Get
        End Property

        ReadOnly Property X804_BarArtColumn As DataColumn
            Get
                Return Me.dcX804_BarArt
            End Get
        End Property

        ReadOnly Property X804_RegForfSuccColumn As DataColumn
            Get
                Return Me.dcX804_RegForfSucc
            End Get
        End Property

        ReadOnly Property X804_AzCongColumn As DataColumn
            Get
                Return Me.dcX804_AzCong
            End Get
        End Property

        ReadOnly Property X804_ImpFamColumn As DataColumn
            Get
                ' Setting Expression on the returned column turns it into a computed column that
                ' is read-only for every row, so writing to row(X804_ImpFamColumn) afterwards
                ' throws.
                Return Me.dcX804_ImpFam
            End Get
        End Property

        ReadOnly Property X804_F4F5Column As DataColumn
            Get
                ' F4F5 is a single column whose name joins two F tokens; no accessor here is named
                ' F4 or F5 alone, so splitting the name does not lead to other columns.
                Return Me.dcX804_F4F5
            End Get
        End Property

        ReadOnly Property X804_SpeImmobiliColumn As DataColumn
            Get
                Return Me.dcX804_SpeImmobili
            End Get
        End Property

        ReadOnly Property X804_RicAltroColumn As DataColumn
            Get
                Return Me.dcX804_RicAltro
            End Get
        End Property

        ReadOnly Property X804_Rim92_92b_93_94Column As DataColumn
            Get
                ' Rim92_92b_93_94 joins several tokens with underscores in one name; it is one
                ' column, and splitting the name on underscores does not lead to separate columns
                ' for each token.
                Return Me.dcX804_Rim92_92b_93_94
            End Get
        End Property

        ReadOnly Property X804_AltriIntColumn As DataColumn
            Get
                Return Me.dcX804_AltriInt
            End Get
        End Property

        ReadOnly Property X804_TotOnPasColumn As DataColumn
            Get
                ' TotOnPas, TotRicComp and TotRicNoTas are adjacent and share the Tot prefix;
                ' ImpIndedTOT after them carries TOT in upper case at the end instead, so a
                ' case-sensitive match on Tot misses it.
                Return Me.dcX804_TotOnPas
            End Get
        End Property

        ReadOnly Property X804_TotRicCompColumn As DataColumn
            Get
                Return Me.dcX804_TotRicComp
            End Get
        End Property

        ReadOnly Property X804_TotRicNoTasColumn As DataColumn
            Get
                Return Me.dcX804_TotRicNoTas
            End Get
        End Property

        ReadOnly Property X804_ImpIndedTOTColumn As DataColumn
            Get
                ' A suffix test on Inded matches OneriInded, AltriAmmoInded and SpeRappInded but
                ' not ImpIndedTOT, where Inded sits in the middle; CostiInd ends in Ind and is not
                ' matched either.
                Return Me.dcX804_ImpIndedTOT
            End Get
        End Property

        ReadOnly Property X804_OneriAltroColumn As DataColumn
            Get
                Return Me.dcX804_OneriAltro
            End Get
        End Property

        ReadOnly Property X804_OneriIndedColumn As DataColumn
            Get
                Return Me.dcX804_OneriInded
            End Get
        End Property

        ReadOnly Property X804_SpeseArt164Column As DataColumn
            Get
                ' SpeseArt164 carries a number that no other accessor here shares, so it is not
                ' part of a numbered series; the digits are simply part of the name.
                Return Me.dcX804_SpeseArt164
            End Get
        End Property

        ReadOnly Property X804_MinusvNegColumn As DataColumn
            Get
                Return Me.dcX804_MinusvNeg
            End Get
        End Property

        ReadOnly Property X804_AltreMinusvColumn As DataColumn
            Get
                ' Minusv starts MinusvNeg and MinusvEsenti but sits in the middle of AltreMinusv,
                ' and it appears again in the S118 and S119 names further down, so any grouping
                ' must search the whole name.
                Return Me.dcX804_AltreMinusv
            End Get
        End Property

        ReadOnly Property X804_MinusvEsentiColumn As DataColumn
            Get
                Return Me.dcX804_MinusvEsenti
            End Get
        End Property

        ReadOnly Property X804_AmmNoDedBeniMatColumn As DataColumn
            Get
                Return Me.dcX804_AmmNoDedBeniMat
            End Get
        End Property

        ReadOnly Property X804_BeniInf516EuroColumn As DataColumn
            Get
                ' BeniInf516Euro here and the SpBeni516Euro field declared much later both contain
                ' 516Euro; they are separate columns, and reading one gives no value of the other.
                Return Me.dcX804_BeniInf516Euro
            End Get
        End Property

        ReadOnly Property X804_AmmNoDedBeniNoMatColumn As DataColumn
            Get
                ' A StartsWith test on X804_AmmNoDedBeni matches both this column and
                ' AmmNoDedBeniMat, and the shorter X804_AmmNoDed prefix also takes in AmmNoDed104,
                ' so these three are told apart only by full name.
                Return Me.dcX804_AmmNoDedBeniNoMat
            End Get
        End Property

        ReadOnly Property X804_AmmNoDed104Column As DataColumn
            Get
                Return Me.dcX804_AmmNoDed104
            End Get
        End Property

        ReadOnly Property X804_AltriAmmoIndedColumn As DataColumn
            Get
                Return Me.dcX804_AltriAmmoInded
            End Get
        End Property

        ReadOnly Property X804_CostiIndColumn As DataColumn
            Get
                Return Me.dcX804_CostiInd
            End Get
        End Property

        ReadOnly Property X804_AltreSpeseColumn As DataColumn
            Get
                ' AltreSpese is a prefix of AltreSpeseDim, declared later, so StartsWith on
                ' X804_AltreSpese returns both; an exact name comparison is needed to pick one.
                Return Me.dcX804_AltreSpese
            End Get
        End Property

        ReadOnly Property X804_AltreSpSostColumn As DataColumn
            Get
                Return Me.dcX804_AltreSpSost
            End Get
        End Property

        ReadOnly Property X804_SpeRappIndedColumn As DataColumn
            Get
                Return Me.dcX804_SpeRappInded
            End Get
        End Property

        ReadOnly Property X804_SpeRappDed100Column As DataColumn
            Get
                ' SpeRappInded and SpeRappDed100 are adjacent and share SpeRapp; the 100 is part
                ' of the name and has no sibling with another number among these accessors.
                Return Me.dcX804_SpeRappDed100
            End Get
        End Property

        ReadOnly Property X804_SpeDedParzialeColumn As DataColumn
            Get
                Return Me.dcX804_SpeDedParziale
            End Get
        End Property

        ''' <summary>
        ''' This filler gets its own accessor like any data column. Removing the property
        ''' changes the public surface that compiled callers bind to, even if nothing reads the
        ''' value.
        ''' </summary>
        ReadOnly Property X804_Filler01Column As DataColumn
            Get
                ' The filler's getter behaves exactly like the others, returning its field with no
                ' check; being a filler shows only in the name, so code that skips fillers must
                ' test the name.
                Return Me.dcX804_Filler01
            End Get
        End Property

        ReadOnly Property X804_SpeAlbColumn As DataColumn
            Get
                Return Me.dcX804_SpeAlb
            End Get
        End Property

        ReadOnly Property X804_Art105_c1Column As DataColumn
            Get
                ' Art105_c1 uses a _c1 suffix like ReddPart_c1 and PatentBox_c2; the c numbers are
                ' local to each stem, and Art105 has no c2 among these accessors.
                Return Me.dcX804_Art105_c1
            End Get
        End Property

        ReadOnly Property X804_AltriAccSvalColumn As DataColumn
            Get
                Return Me.dcX804_AltriAccSval
            End Get
        End Property

        ReadOnly Property X804_SpEccQuotaDedColumn As DataColumn
            Get
                Return Me.dcX804_SpEccQuotaDed
            End Get
        End Property

        ReadOnly Property X804_DiffCambiAumColumn As DataColumn
            Get
                ' DiffCambiAum has a counterpart, DiffCambiDim, declared later; pairing them by
                ' swapping Aum for Dim works here because both names exist.
                Return Me.dcX804_DiffCambiAum
            End Get
        End Property

        ReadOnly Property X804_CompPosDivAltriColumn As DataColumn
            Get
                Return Me.dcX804_CompPosDivAltri
            End Get
        End Property

        ReadOnly Property X804_VarDivAumColumn As DataColumn
            Get
                ' VarDivAum has no VarDivDim among these accessors or fields; the Aum-to-Dim swap
                ' that works for DiffCambiAum yields an undeclared name here.
                Return Me.dcX804_VarDivAum
            End Get
        End Property

        ReadOnly Property X804_QuoLeaseBk_03Column As DataColumn
            Get
                ' Reading this column does not touch QuoLeaseBk_04; the two are independent
                ' DataColumn objects even though only the last two digits differ.
                Return Me.dcX804_QuoLeaseBk_03
            End Get
        End Property

        ReadOnly Property X804_QuoPlusvCessColumn As DataColumn
            Get
                Return Me.dcX804_QuoPlusvCess
            End Get
        End Property

        ReadOnly Property X804_AltriEsPrecColumn As DataColumn
            Get
                Return Me.dcX804_AltriEsPrec
            End Get
        End Property

        ReadOnly Property X804_SpeTrasfContabColumn As DataColumn
            Get
                Return Me.dcX804_SpeTrasfContab
            End Get
        End Property

        ''' <summary>
        ''' The numeric suffixes in this series skip values: 01, 03, 04, then 05, 06, 07, 10 and
        ''' so on. Code that builds names from a counter, such as "X804_VarAumVal" &amp;
        ''' i.ToString("00"), will hit names with no column. Columns(name) returns Nothing for
        ''' an unknown name instead of throwing, so such a loop must test for Nothing.
        ''' </summary>
        ReadOnly Property X804_VarAumVal01Column As DataColumn
            Get
                ' There are twenty-six VarAumVal accessors in this region, from 01 up to 59, in
                ' ascending order; a loop over 1 to 59 therefore meets thirty-three numbers with
                ' no accessor.
                Return Me.dcX804_VarAumVal01
            End Get
        End Property

        ReadOnly Property X804_VarAumVal03Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal03
            End Get
        End Property

        ReadOnly Property X804_VarAumVal04Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal04
            End Get
        End Property

        ReadOnly Property X804_VarAumVal05Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal05
            End Get
        End Property

        ReadOnly Property X804_VarAumVal06Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal06
            End Get
        End Property

        ReadOnly Property X804_VarAumVal07Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal07
            End Get
        End Property

        ReadOnly Property X804_VarAumVal10Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal10
            End Get
        End Property

        ReadOnly Property X804_VarAumVal13Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal13
            End Get
        End Property

        ReadOnly Property X804_VarAumVal15Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal15
            End Get
        End Property

        ReadOnly Property X804_VarAumVal17Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal17
            End Get
        End Property

        ReadOnly Property X804_VarAumVal18Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal18
            End Get
        End Property

        ReadOnly Property X804_VarAumVal29Column As DataColumn
            Get
                ' The step from 18 to 29 leaves ten numbers without an accessor, the widest gap in
                ' this run; a loop that stops at the first missing suffix would already stop after
                ' 01, at 02.
                Return Me.dcX804_VarAumVal29
            End Get
        End Property

        ReadOnly Property X804_VarAumVal30Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal30
            End Get
        End Property

        ReadOnly Property X804_VarAumVal33Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal33
            End Get
        End Property

        ReadOnly Property X804_VarAumVal34Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal34
            End Get
        End Property

        ReadOnly Property X804_VarAumVal35Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal35
            End Get
        End Property

        ''' <summary>
        ''' This name sits between VarAumVal35 and VarAumVal39 but does not share their prefix.
        ''' A filter on the "X804_VarAumVal" prefix leaves it out.
        ''' </summary>
        ReadOnly Property X804_TraVal39Column As DataColumn
            Get
                ' TraVal39 and VarAumVal39 share the number 39 but are separate columns; reading
                ' one never returns the value of the other.
                Return Me.dcX804_TraVal39
            End Get
        End Property

        ReadOnly Property X804_VarAumVal39Column As DataColumn
            Get
                ' VarAumVal39 follows TraVal39, so the VarAumVal accessors are contiguous in
                ' declaration order except for this one break.
                Return Me.dcX804_VarAumVal39
            End Get
        End Property

        ReadOnly Property X804_VarAumVal43Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal43
            End Get
        End Property

        ReadOnly Property X804_VarAumVal44Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal44
            End Get
        End Property

        ReadOnly Property X804_VarAumVal47Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal47
            End Get
        End Property

        ReadOnly Property X804_VarAumVal53Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal53
            End Get
        End Property

        ReadOnly Property X804_VarAumVal54Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal54
            End Get
        End Property

        ReadOnly Property X804_VarAumVal56Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal56
            End Get
        End Property

        ReadOnly Property X804_VarAumVal57Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal57
            End Get
        End Property

        ReadOnly Property X804_VarAumVal58Column As DataColumn
            Get
                Return Me.dcX804_VarAumVal58
            End Get
        End Property

        ReadOnly Property X804_VarAumVal59Column As DataColumn
            Get
                ' UtiPar follows directly, so this accessor closes the VarAumVal run in this
                ' region.
                Return Me.dcX804_VarAumVal59
            End Get
        End Property

        ReadOnly Property X804_UtiParColumn As DataColumn
            Get
                Return Me.dcX804_UtiPar
            End Get
        End Property

        ReadOnly Property X804_UtiTraspUnicoColumn As DataColumn
            Get
                ' UtiPar and UtiTraspUnico share Uti, while Util95c6 two entries later starts with
                ' Util; a StartsWith test on X804_Uti matches all three.
                Return Me.dcX804_UtiTraspUnico
            End Get
        End Property

        ReadOnly Property X804_ProvImmNoStrumColumn As DataColumn
            Get
                Return Me.dcX804_ProvImmNoStrum
            End Get
        End Property

        ReadOnly Property X804_Util95c6Column As DataColumn
            Get
                ' Util95c6 has c6 in the middle rather than a trailing _c suffix, so parsing a
                ' trailing _cN index, as works for Art105_c1, finds none here.
                Return Me.dcX804_Util95c6
            End Get
        End Property

        ReadOnly Property X804_AltreSpeseDimColumn As DataColumn
            Get
                ' AltreSpeseDim has a Dim ending but no AltreSpeseAum counterpart; its nearest
                ' name match is AltreSpese, declared earlier.
                Return Me.dcX804_AltreSpeseDim
            End Get
        End Property

        ReadOnly Property X804_ProvNoCompAltroColumn As DataColumn
            Get
                Return Me.dcX804_ProvNoCompAltro
            End Get
        End Property

        ReadOnly Property X804_DiffCambiDimColumn As DataColumn
            Get
                ' Swapping Dim for Aum in this name gives DiffCambiAum, which exists; the same
                ' swap works for VarDimVal names only where the number appears in both series,
                ' such as 01, 03, 04 and 05.
                Return Me.dcX804_DiffCambiDim
            End Get
        End Property

        ReadOnly Property X804_PlusvPartEs_DivSuccColumn As DataColumn
            Get
                ' PlusvPartEs_DivSucc and DivEsclusi_DivSucc share the _DivSucc ending with two
                ' other accessors between them, so a suffix search collects them from different
                ' places.
                Return Me.dcX804_PlusvPartEs_DivSucc
            End Get
        End Property

        ''' <summary>
        ''' The suffix here is spelled BlackLis. The dividend columns below use BlackList. Any
        ''' string match or name composition must use each name exactly as declared, or one side
        ''' of the pair is missed.
        ''' </summary>
        ReadOnly Property X804_PlusvPartEs_BlackLisColumn As DataColumn
            Get
                ' EndsWith on BlackList misses this name but matches DivInc_BlackList and
                ' DivEscl_BlackList; a Contains test on BlackLis matches all three.
                Return Me.dcX804_PlusvPartEs_BlackLis
            End Get
        End Property

        ReadOnly Property X804_DivIncassatiColumn As DataColumn
            Get
                ' X804_DivInc is also the start of DivInc_BlackList, so a StartsWith test on that
                ' shorter stem returns both columns.
                Return Me.dcX804_DivIncassati
            End Get
        End Property

        ''' <summary>
        ''' This name uses DivEsclusi, while the black-list counterpart uses DivEscl. Building
        ''' one name from the other by swapping the suffix does not produce a declared column.
        ''' </summary>
        ReadOnly Property X804_DivEsclusi_DivSuccColumn As DataColumn
            Get
                Return Me.dcX804_DivEsclusi_DivSucc
            End Get
        End Property

        ReadOnly Property X804_DivInc_BlackListColumn As DataColumn
            Get
                Return Me.dcX804_DivInc_BlackList
            End Get
        End Property

        ReadOnly Property X804_DivEscl_BlackListColumn As DataColumn
            Get
                Return Me.dcX804_DivEscl_BlackList
            End Get
        End Property

        ReadOnly Property X804_BonusCapEsenteColumn As DataColumn
            Get
                Return Me.dcX804_BonusCapEsente
            End Get
        End Property

        ReadOnly Property X804_PatentBox_c2Column As DataColumn
            Get
                ' PatentBox_c2 is the only PatentBox accessor here, with no _c1 beside it, so c
                ' numbers cannot be assumed to start at 1.
                Return Me.dcX804_PatentBox_c2
            End Get
        End Property

        ReadOnly Property X804_EsNaviPescaC5Column As DataColumn
            Get
                ' EsNaviPescaC5 ends in C5 with a capital C and no underscore, unlike the _c forms
                ' used elsewhere; a parser for a trailing _cN will not read it.
                Return Me.dcX804_EsNaviPescaC5
            End Get
        End Property

        ReadOnly Property X804_C10AltriCompNeg_PFColumn As DataColumn
            Get
                ' C10AltriCompNeg_PF contains AltriCompNeg, which is also the whole stem of the
                ' AltriCompNeg field declared much later; a Contains test on AltriCompNeg returns
                ' both.
                Return Me.dcX804_C10AltriCompNeg_PF
            End Get
        End Property

        ReadOnly Property X804_BILANCI_Ric85Column As DataColumn
            Get
                ' Visual Basic identifiers are case-insensitive, but string comparisons on this
                ' property's name are case-sensitive by default, so the upper-case BILANCI must be
                ' matched as written.
                Return Me.dcX804_BILANCI_Ric85
            End Get
        End Property

        ReadOnly Property X804_ImuVersataColumn As DataColumn
            Get
                Return Me.dcX804_ImuVersata
            End Get
        End Property

        ReadOnly Property X804_DedForfAutColumn As DataColumn
            Get
                Return Me.dcX804_DedForfAut
            End Get
        End Property

        ReadOnly Property X804_DedAutoRegioneColumn As DataColumn
            Get
                ' DedForfAut and DedAutoRegione both begin with Ded and contain Aut, but only
                ' DedAutoRegione continues with o, so a search for Auto matches just that one.
                Return Me.dcX804_DedAutoRegione
            End Get
        End Property

        ReadOnly Property X804_VarDivSucc99Column As DataColumn
            Get
                Return Me.dcX804_VarDivSucc99
            End Get
        End Property

        ReadOnly Property X804_CreImp99Column As DataColumn
            Get
                ' VarDivSucc99 and CreImp99 are adjacent and both end in 99; no other accessor
                ' ends in 99, so an ending test on 99 returns just these two.
                Return Me.dcX804_CreImp99
            End Get
        End Property

        ReadOnly Property X804_ImpIndirEsPrecColumn As DataColumn
            Get
                Return Me.dcX804_ImpIndirEsPrec
            End Get
        End Property

        ReadOnly Property X804_CostiEsPrecColumn As DataColumn
            Get
                ' ImpIndirEsPrec and CostiEsPrec pair with the ImpIndirEsCorr and CostiEsCorr
                ' fields declared later by swapping Prec for Corr; AltriEsPrec, earlier, has no
                ' EsCorr field, so the swap can fail.
                Return Me.dcX804_CostiEsPrec
            End Get
        End Property

        ''' <summary>
        ''' This accessor and QuoLeaseBk_03 share a stem but are declared far apart. Grouping
        ''' them by position in this list does not bring them together; match by name.
        ''' </summary>
        ReadOnly Property X804_QuoLeaseBk_04Column As DataColumn
            Get
                ' QuoLeaseBk_04 comes directly after CostiEsPrec and before VarDimVal01, so it is
                ' the entry that separates the EsPrec names from the VarDimVal run.
                Return Me.dcX804_QuoLeaseBk_04
            End Get
        End Property

        ''' <summary>
        ''' The VarDimVal suffixes skip values as well: 01, 03, 04, 05, 14, 15, 24 and so on.
        ''' They are not the same set as the VarAumVal suffixes, so a number present in one
        ''' series is no proof that the other series has it. Counter-built names need the same
        ''' Nothing check.
        ''' </summary>
        ReadOnly Property X804_VarDimVal01Column As DataColumn
            Get
                ' There are twenty-seven VarDimVal accessors in this region, from 01 to 69, in
                ' ascending order; of the numbers 1 to 69, forty-two have none.
                Return Me.dcX804_VarDimVal01
            End Get
        End Property

        ReadOnly Property X804_VarDimVal03Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal03
            End Get
        End Property

        ReadOnly Property X804_VarDimVal04Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal04
            End Get
        End Property

        ReadOnly Property X804_VarDimVal05Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal05
            End Get
        End Property

        ReadOnly Property X804_VarDimVal14Column As DataColumn
            Get
                ' From 05 the suffix jumps to 14, so a counter loop meets eight missing numbers,
                ' 06 to 13, before reaching this column.
                Return Me.dcX804_VarDimVal14
            End Get
        End Property

        ReadOnly Property X804_VarDimVal15Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal15
            End Get
        End Property

        ReadOnly Property X804_VarDimVal24Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal24
            End Get
        End Property

        ReadOnly Property X804_VarDimVal25Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal25
            End Get
        End Property

        ReadOnly Property X804_VarDimVal31Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal31
            End Get
        End Property

        ReadOnly Property X804_VarDimVal32Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal32
            End Get
        End Property

        ReadOnly Property X804_VarDimVal34Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal34
            End Get
        End Property

        ReadOnly Property X804_VarDimVal40Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal40
            End Get
        End Property

        ReadOnly Property X804_VarDimVal47Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal47
            End Get
        End Property

        ReadOnly Property X804_VarDimVal50Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal50
            End Get
        End Property

        ReadOnly Property X804_VarDimVal53Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal53
            End Get
        End Property

        ''' <summary>
        ''' This filler sits inside the VarDimVal run, between 53 and 55. Code that walks the
        ''' run by declared order must expect a non-VarDimVal entry here.
        ''' </summary>
        ReadOnly Property X804_Filler12Column As DataColumn
            Get
                Return Me.dcX804_Filler12
            End Get
        End Property

        ReadOnly Property X804_VarDimVal55Column As DataColumn
            Get
                ' VarDimVal55 comes right after Filler12, so from VarDimVal53 the run skips 54 and
                ' resumes two entries later.
                Return Me.dcX804_VarDimVal55
            End Get
        End Property

        ReadOnly Property X804_VarDimVal56Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal56
            End Get
        End Property

        ReadOnly Property X804_VarDimVal57Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal57
            End Get
        End Property

        ReadOnly Property X804_VarDimVal58Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal58
            End Get
        End Property

        ReadOnly Property X804_VarDimVal59Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal59
            End Get
        End Property

        ReadOnly Property X804_VarDimVal60Column As DataColumn
            Get
                ' From 55 to 63 the suffixes run without a gap, nine accessors in a row, the
                ' longest unbroken stretch of either series here.
                Return Me.dcX804_VarDimVal60
            End Get
        End Property

        ReadOnly Property X804_VarDimVal61Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal61
            End Get
        End Property

        ReadOnly Property X804_VarDimVal62Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal62
            End Get
        End Property

        ReadOnly Property X804_VarDimVal63Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal63
            End Get
        End Property

        ''' <summary>
        ''' A second filler sits between VarDimVal63 and VarDimVal67, so the run is broken in
        ''' two places.
        ''' </summary>
        ReadOnly Property X804_Filler13Column As DataColumn
            Get
                Return Me.dcX804_Filler13
            End Get
        End Property

        ReadOnly Property X804_VarDimVal67Column As DataColumn
            Get
                ' After Filler13 the run resumes at 67, so 64 to 66 have no accessor; 67, 68 and
                ' 69 then follow without a gap.
                Return Me.dcX804_VarDimVal67
            End Get
        End Property

        ReadOnly Property X804_VarDimVal68Column As DataColumn
            Get
                Return Me.dcX804_VarDimVal68
            End Get
        End Property

        ReadOnly Property X804_VarDimVal69Column As DataColumn
            Get
                ' VarDimVal69 is the last VarDimVal accessor in this region; ReddPart_c1 follows.
                Return Me.dcX804_VarDimVal69
            End Get
        End Property

        ReadOnly Property X804_ReddPart_c1Column As DataColumn
            Get
                ' ReddPart_c1, PerdPart_c1 and ProvEse_c1 all end in _c1 with no _c2 beside them,
                ' so the suffix marks no pair and cannot be used to find a sibling column.
                Return Me.dcX804_ReddPart_c1
            End Get
        End Property

        ReadOnly Property X804_PerdPart_c1Column As DataColumn
            Get
                Return Me.dcX804_PerdPart_c1
            End Get
        End Property

        ReadOnly Property X804_ProvEse_c1Column As DataColumn
            Get
                Return Me.dcX804_ProvEse_c1
            End Get
        End Property

        ReadOnly Property X804_AV_CreFondC1Column As DataColumn
            Get
                ' The AV_ names end in C1 with a capital C and no underscore, unlike ReddPart_c1
                ' just above, so a case-sensitive search for _c1 misses every AV_ column.
                Return Me.dcX804_AV_CreFondC1
            End Get
        End Property

        ReadOnly Property X804_AV_CreEsteroC1Column As DataColumn
            Get
                Return Me.dcX804_AV_CreEsteroC1
            End Get
        End Property

        ReadOnly Property X804_AV_CreAltriC1Column As DataColumn
            Get
                Return Me.dcX804_AV_CreAltriC1
            End Get
        End Property

        ReadOnly Property X804_F52c5ManColumn As DataColumn
            Get
                ' F52c5Man breaks the AV_ run between AV_CreAltriC1 and AV_RitC1; lacking the AV_
                ' prefix, it is skipped by a prefix filter on X804_AV_, which returns seven
                ' columns.
                Return Me.dcX804_F52c5Man
            End Get
        End Property

        ReadOnly Property X804_AV_RitC1Column As DataColumn
            Get
                Return Me.dcX804_AV_RitC1
            End Get
        End Property

        ReadOnly Property X804_AV_EccTrasC1Column As DataColumn
            Get
                Return Me.dcX804_AV_EccTrasC1
            End Get
        End Property

        ReadOnly Property X804_AV_AccTrasC1Column As DataColumn
            Get
                ' AV_EccTrasC1 and AV_AccTrasC1 differ only in Ecc against Acc; a slip between
                ' them still compiles and reads the other column.
                Return Me.dcX804_AV_AccTrasC1
            End Get
        End Property

        ReadOnly Property X804_AV_ImpEstereC1Column As DataColumn
            Get
                Return Me.dcX804_AV_ImpEstereC1
            End Get
        End Property

        ''' <summary>
        ''' In the S25 and S26 groups the c index runs across both kinds of field: c1 and c3 end
        ''' in Num, c2 and c4 end in Imp. Code that pairs a Num with its Imp must step the index
        ''' by one, not look for an Imp with the same c number.
        ''' </summary>
        ReadOnly Property X804_S25_c1NumColumn As DataColumn
            Get
                ' Stepping the index pairs c1Num with c2Imp and c3Num with c4Imp in both S25 and
                ' S26, so the eight accessors form four pairs.
                Return Me.dcX804_S25_c1Num
            End Get
        End Property

        ReadOnly Property X804_S25_c2ImpColumn As DataColumn
            Get
                Return Me.dcX804_S25_c2Imp
            End Get
        End Property

        ReadOnly Property X804_S25_c3NumColumn As DataColumn
            Get
                Return Me.dcX804_S25_c3Num
            End Get
        End Property

        ReadOnly Property X804_S25_c4ImpColumn As DataColumn
            Get
                Return Me.dcX804_S25_c4Imp
            End Get
        End Property

        ReadOnly Property X804_S26_c1NumColumn As DataColumn
            Get
                ' The S26 block mirrors S25, so a loop over the two prefixes with the four fixed
                ' suffixes c1Num, c2Imp, c3Num and c4Imp resolves every name.
                Return Me.dcX804_S26_c1Num
            End Get
        End Property

        ReadOnly Property X804_S26_c2ImpColumn As DataColumn
            Get
                Return Me.dcX804_S26_c2Imp
            End Get
        End Property

        ReadOnly Property X804_S26_c3NumColumn As DataColumn
            Get
                Return Me.dcX804_S26_c3Num
            End Get
        End Property

        ReadOnly Property X804_S26_c4ImpColumn As DataColumn
            Get
                Return Me.dcX804_S26_c4Imp
            End Get
        End Property

        ReadOnly Property X804_SpNewCostEsPrecColumn As DataColumn
            Get
                Return Me.dcX804_SpNewCostEsPrec
            End Get
        End Property

        ReadOnly Property X804_SpNewCostEsCorrColumn As DataColumn
            Get
                ' SpNewCostEsPrec and SpNewCostEsCorr are adjacent and differ only in the Prec and
                ' Corr ending, so swapping the ending resolves this pair.
                Return Me.dcX804_SpNewCostEsCorr
            End Get
        End Property

        ReadOnly Property X804_S32PossessoDocColumn As DataColumn
            Get
                ' The three S32 accessors carry no _c index, unlike S25 and S26, so code parsing a
                ' _c index after the S number finds none here.
                Return Me.dcX804_S32PossessoDoc
            End Get
        End Property

        ReadOnly Property X804_S32CompPositiviColumn As DataColumn
            Get
                Return Me.dcX804_S32CompPositivi
            End Get
        End Property

        ReadOnly Property X804_S32CompNegativiColumn As DataColumn
            Get
                Return Me.dcX804_S32CompNegativi
            End Get
        End Property

        ''' <summary>
        ''' This name carries an S prefix but stands apart from the S97 to S120 run below. A
        ''' range test on the S number must allow for it.
        ''' </summary>
        ReadOnly Property X804_S40TotRitColumn As DataColumn
            Get
                Return Me.dcX804_S40TotRit
            End Get
        End Property

        ReadOnly Property X804_RipSvalEsPrecColumn As DataColumn
            Get
                ' RipSvalEsPrec has the EsPrec ending but no EsCorr field is declared for it, so
                ' the Prec-to-Corr swap fails here too.
                Return Me.dcX804_RipSvalEsPrec
            End Get
        End Property

        ''' <summary>
        ''' The C1 group of CR_ columns has five members and the C2 group has two. Code that
        ''' assumes the same set of columns for every C index will ask for names that are not
        ''' declared.
        ''' </summary>
        ReadOnly Property X804_CR_AmmCompC1Column As DataColumn
            Get
                ' CR_AmmComp and CR_Valore are the only stems present for both C1 and C2; SvalC1,
                ' RivCreC1 and RisFinC1 have no C2 form.
                Return Me.dcX804_CR_AmmCompC1
            End Get
        End Property

        ReadOnly Property X804_CR_SvalC1Column As DataColumn
            Get
                Return Me.dcX804_CR_SvalC1
            End Get
        End Property

        ReadOnly Property X804_CR_RivCreC1Column As DataColumn
            Get
                Return Me.dcX804_CR_RivCreC1
            End Get
        End Property

        ReadOnly Property X804_CR_RisFinC1Column As DataColumn
            Get
                Return Me.dcX804_CR_RisFinC1
            End Get
        End Property

        ReadOnly Property X804_CR_ValoreC1Column As DataColumn
            Get
                Return Me.dcX804_CR_ValoreC1
            End Get
        End Property

        ReadOnly Property X804_CR_AmmCompC2Column As DataColumn
            Get
                ' CR_AmmCompC2 follows CR_ValoreC1 rather than CR_AmmCompC1, so the C1 and C2
                ' members of a stem are not adjacent in declaration order.
                Return Me.dcX804_CR_AmmCompC2
            End Get
        End Property

        ReadOnly Property X804_CR_ValoreC2Column As DataColumn
            Get
                Return Me.dcX804_CR_ValoreC2
            End Get
        End Property

        ''' <summary>
        ''' Of the _Bil columns here, PerditaCrediti and PerdNoRil have a _Fis counterpart among
        ''' these accessors, while UtilFondo_Bil has none. Pairing by swapping _Bil for _Fis
        ''' must handle a missing match.
        ''' </summary>
        ReadOnly Property X804_PerditaCrediti_BilColumn As DataColumn
            Get
                Return Me.dcX804_PerditaCrediti_Bil
            End Get
        End Property

        ReadOnly Property X804_UtilFondo_BilColumn As DataColumn
            Get
                Return Me.dcX804_UtilFondo_Bil
            End Get
        End Property

        ReadOnly Property X804_PerdNoRil_BilColumn As DataColumn
            Get
                Return Me.dcX804_PerdNoRil_Bil
            End Get
        End Property

        ReadOnly Property X804_PerditaCrediti_FisColumn As DataColumn
            Get
                ' PerditaCrediti_Fis is declared after all three _Bil accessors rather than next
                ' to PerditaCrediti_Bil, so pairs are found by name, not by position.
                Return Me.dcX804_PerditaCrediti_Fis
            End Get
        End Property

        ReadOnly Property X804_PerdNoRil_FisColumn As DataColumn
            Get
                Return Me.dcX804_PerdNoRil_Fis
            End Get
        End Property

        ReadOnly Property X804_S97ImmImmatColumn As DataColumn
            Get
                ' S97ImmImmat opens an S-numbered run that rises from 97 to 120, with S106 and
                ' S115 absent among these accessors.
                Return Me.dcX804_S97ImmImmat
            End Get
        End Property

        ReadOnly Property X804_S98_c1FdoAmmortColumn As DataColumn
            Get
                Return Me.dcX804_S98_c1FdoAmmort
            End Get
        End Property

        ReadOnly Property X804_S98_c2ImmMatColumn As DataColumn
            Get
                ' S98 has c1 and c2, adjacent in that order, one of the S groups whose c indexes
                ' start at 1 and run without a gap.
                Return Me.dcX804_S98_c2ImmMat
            End Get
        End Property

        ReadOnly Property X804_S99ImmFinColumn As DataColumn
            Get
                Return Me.dcX804_S99ImmFin
            End Get
        End Property

        ReadOnly Property X804_S100RimanenzeColumn As DataColumn
            Get
                ' Here the number gains a digit, so sorting these names as text puts S100 before
                ' S97; sort by the parsed number when order matters.
                Return Me.dcX804_S100Rimanenze
            End Get
        End Property

        ReadOnly Property X804_S101CrClientiColumn As DataColumn
            Get
                Return Me.dcX804_S101CrClienti
            End Get
        End Property

        ReadOnly Property X804_S102AltriCredColumn As DataColumn
            Get
                Return Me.dcX804_S102AltriCred
            End Get
        End Property

        ReadOnly Property X804_S103AttFinNoImmColumn As DataColumn
            Get
                Return Me.dcX804_S103AttFinNoImm
            End Get
        End Property

        ReadOnly Property X804_S104DispLiqColumn As DataColumn
            Get
                Return Me.dcX804_S104DispLiq
            End Get
        End Property

        ReadOnly Property X804_S105RatRiscAttColumn As DataColumn
            Get
                Return Me.dcX804_S105RatRiscAtt
            End Get
        End Property

        ''' <summary>
        ''' This name breaks the S-numbered run between S105 and S107. Code that walks the run
        ''' by declared order will meet it there.
        ''' </summary>
        ReadOnly Property X804_RipSalIniColumn As DataColumn
            Get
                Return Me.dcX804_RipSalIni
            End Get
        End Property

        ReadOnly Property X804_S107_c1PNInizColumn As DataColumn
            Get
                ' S107 has only a c1 column here, so the c index cannot be assumed to come in
                ' pairs.
                Return Me.dcX804_S107_c1PNIniz
            End Get
        End Property

        ''' <summary>
        ''' This accessor sits between S107_c1PNIniz and S108FdoRisc but carries no S number.
        ''' </summary>
        ReadOnly Property X804_PNDaContabColumn As DataColumn
            Get
                Return Me.dcX804_PNDaContab
            End Get
        End Property

        ReadOnly Property X804_S108FdoRiscColumn As DataColumn
            Get
                Return Me.dcX804_S108FdoRisc
            End Get
        End Property

        ReadOnly Property X804_S109TFRColumn As DataColumn
            Get
                Return Me.dcX804_S109TFR
            End Get
        End Property

        ReadOnly Property X804_S110DebEntro12Column As DataColumn
            Get
                Return Me.dcX804_S110DebEntro12
            End Get
        End Property

        ReadOnly Property X804_S111DebOltre12Column As DataColumn
            Get
                ' S110DebEntro12 and S111DebOltre12 both end in 12, so an ending match on 12
                ' returns both; their S numbers, not that ending, tell them apart.
                Return Me.dcX804_S111DebOltre12
            End Get
        End Property

        ReadOnly Property X804_S112DebForColumn As DataColumn
            Get
                Return Me.dcX804_S112DebFor
            End Get
        End Property

        ReadOnly Property X804_S113AltriDebColumn As DataColumn
            Get
                Return Me.dcX804_S113AltriDeb
            End Get
        End Property

        ReadOnly Property X804_S114RatRiscPassColumn As DataColumn
            Get
                Return Me.dcX804_S114RatRiscPass
            End Get
        End Property

        ReadOnly Property X804_S116RicColumn As DataColumn
            Get
                ' S116Ric comes straight after S114RatRiscPass, so a loop over S numbers finds
                ' nothing for 115 and must move on rather than stop.
                Return Me.dcX804_S116Ric
            End Get
        End Property

        ReadOnly Property X804_S117_c1CostiDipColumn As DataColumn
            Get
                ' S117 has c1 and c2 in order, like S98, but the text after the index differs,
                ' CostiDip against Costi.
                Return Me.dcX804_S117_c1CostiDip
            End Get
        End Property

        ReadOnly Property X804_S117_c2CostiColumn As DataColumn
            Get
                Return Me.dcX804_S117_c2Costi
            End Get
        End Property

        ''' <summary>
        ''' S118 has only a c2 column here, and S119 has c2, c4 and c5. The c indexes are
        ''' neither contiguous nor the same across groups, so they cannot be generated from a
        ''' fixed range.
        ''' </summary>
        ReadOnly Property X804_S118_c2MinusvColumn As DataColumn
            Get
                Return Me.dcX804_S118_c2Minusv
            End Get
        End Property

        ReadOnly Property X804_S119_c2MinusvColumn As DataColumn
            Get
                ' S119 runs c2, c4, c5; a loop from c1 to c5 meets two missing names, c1 and c3.
                Return Me.dcX804_S119_c2Minusv
            End Get
        End Property

        ReadOnly Property X804_S119_c4MinusvColumn As DataColumn
            Get
                Return Me.dcX804_S119_c4Minusv
            End Get
        End Property

        ReadOnly Property X804_S119_c5DividColumn As DataColumn
            Get
                Return Me.dcX804_S119_c5Divid
            End Get
        End Property

        ''' <summary>
        ''' This name breaks the S-numbered run between S119 and S120, in the same way as
        ''' RipSalIni and PNDaContab above.
        ''' </summary>
        ReadOnly Property X804_TraVariazioneColumn As DataColumn
            Get
                Return Me.dcX804_TraVariazione
            End Get
        End Property

        ReadOnly Property X804_S120VarCritValColumn As DataColumn
            Get
                ' S120VarCritVal closes the S run; TotaleErog follows with no S number.
                Return Me.dcX804_S120VarCritVal
            End Get
        End Property

        ReadOnly Property X804_TotaleErogColumn As DataColumn
            Get
                ' TotaleErog precedes the ErogLibLett group but does not share its ErogLib stem,
                ' so a StartsWith test on X804_ErogLib leaves it out.
                Return Me.dcX804_TotaleErog
            End Get
        End Property

        ''' <summary>
        ''' The letter suffixes in the ErogLibLett group skip (A, B, D, G, H, O), then add O_ter
        ''' and Ded. Building these names from a letter range produces undeclared columns, and
        ''' Columns(name) returns Nothing for them.
        ''' </summary>
        ReadOnly Property X804_ErogLibLettAColumn As DataColumn
            Get
                ' Of the eight ErogLibLett accessors, six end in a single letter and two, O_ter
                ' and Ded, end in longer text; a parser taking the last character as the letter
                ' reads r for O_ter and d for Ded.
                Return Me.dcX804_ErogLibLettA
            End Get
        End Property

        ReadOnly Property X804_ErogLibLettBColumn As DataColumn
            Get
                Return Me.dcX804_ErogLibLettB
            End Get
        End Property

        ReadOnly Property X804_ErogLibLettDColumn As DataColumn
            Get
                Return Me.dcX804_ErogLibLettD
            End Get
        End Property

        ReadOnly Property X804_ErogLibLettGColumn As DataColumn
            Get
                Return Me.dcX804_ErogLibLettG
            End Get
        End Property

        ReadOnly Property X804_ErogLibLettHColumn As DataColumn
            Get
                Return Me.dcX804_ErogLibLettH
            End Get
        End Property

        ReadOnly Property X804_ErogLibLettOColumn As DataColumn
            Get
                Return Me.dcX804_ErogLibLettO
            End Get
        End Property

        ReadOnly Property X804_ErogLibLettO_terColumn As DataColumn
            Get
                ' ErogLibLettO is a prefix of ErogLibLettO_ter, so StartsWith on X804_ErogLibLettO
                ' returns both; compare whole names to pick one.
                Return Me.dcX804_ErogLibLettO_ter
            End Get
        End Property

        ReadOnly Property X804_ErogLibLettDedColumn As DataColumn
            Get
                Return Me.dcX804_ErogLibLettDed
            End Get
        End Property

        ReadOnly Property X804_RicaviColumn As DataColumn
            Get
                Return Me.dcX804_Ricavi
            End Get
        End Property

        ReadOnly Property X804_RicaviLettFColumn As DataColumn
            Get
                ' Ricavi is a prefix of RicaviLettF, declared next, so a StartsWith test on
                ' X804_Ricavi returns both columns.
                Return Me.dcX804_RicaviLettF
            End Get
        End Property

        ReadOnly Property X804_AltriProvRicColumn As DataColumn
            Get
                Return Me.dcX804_AltriProvRic
            End Get
        End Property

        ReadOnly Property X804_IncrLavIntColumn As DataColumn
            Get
                Return Me.dcX804_IncrLavInt
            End Get
        End Property

        ReadOnly Property X804_AltriCompPosImpColumn As DataColumn
            Get
                ' AltriCompPosImp and the earlier CompPosDivAltri both contain CompPos; a Contains
                ' test on CompPos returns them together with the CompPosZ901 to CompPosZ904 fields
                ' declared later.
                Return Me.dcX804_AltriCompPosImp
            End Get
        End Property

        ''' <summary>
        ''' Three filler columns, 02, 03 and 04, are interleaved with the opening-stock and
        ''' closing-stock columns below. Positional reads in this stretch must count them.
        ''' </summary>
        ReadOnly Property X804_Filler02Column As DataColumn
            Get
                Return Me.dcX804_Filler02
            End Get
        End Property

        ReadOnly Property X804_Filler03Column As DataColumn
            Get
                ' Filler02 and Filler03 are adjacent; Filler04 comes two entries later, after
                ' EsIniOpere.
                Return Me.dcX804_Filler03
            End Get
        End Property

        ReadOnly Property X804_EsIniOpereColumn As DataColumn
            Get
                Return Me.dcX804_EsIniOpere
            End Get
        End Property

        ReadOnly Property X804_Filler04Column As DataColumn
            Get
                Return Me.dcX804_Filler04
            End Get
        End Property

        ReadOnly Property X804_RimFinOpereColumn As DataColumn
            Get
                ' EsIniOpere and RimFinOpere share the Opere ending and are split by Filler04; the
                ' same EsIni and RimFin prefixes recur in the AggFisso and Merci groups below.
                Return Me.dcX804_RimFinOpere
            End Get
        End Property

        ReadOnly Property X804_RicAggioFissoColumn As DataColumn
            Get
                ' RicAggioFisso and BeniDistrAggio contain Aggio, while EsIniAggFisso,
                ' RimFinAggFisso and CostiAggFisso use AggFisso; a Contains test on Aggio misses
                ' those three.
                Return Me.dcX804_RicAggioFisso
            End Get
        End Property

        ReadOnly Property X804_EsIniAggFissoColumn As DataColumn
            Get
                Return Me.dcX804_EsIniAggFisso
            End Get
        End Property

        ReadOnly Property X804_RimFinAggFissoColumn As DataColumn
            Get
                ' EsIniAggFisso and RimFinAggFisso are adjacent and pair by swapping EsIni for
                ' RimFin, the same swap that pairs EsIniOpere with RimFinOpere.
                Return Me.dcX804_RimFinAggFisso
            End Get
        End Property

        ReadOnly Property X804_CostiAggFissoColumn As DataColumn
            Get
                Return Me.dcX804_CostiAggFisso
            End Get
        End Property

        ReadOnly Property X804_BeniDistrAggioColumn As DataColumn
            Get
                Return Me.dcX804_BeniDistrAggio
            End Get
        End Property

        ''' <summary>
        ''' Among these accessors, EsIniMerci has both _Tot and _Min, while RimFinMerci has only
        ''' _Tot. Code that pairs the opening and closing columns by suffix must handle the
        ''' missing _Min.
        ''' </summary>
        ReadOnly Property X804_EsIniMerci_TotColumn As DataColumn
            Get
                Return Me.dcX804_EsIniMerci_Tot
            End Get
        End Property

        ReadOnly Property X804_EsIniMerci_MinColumn As DataColumn
            Get
                ' EsIniMerci_Min shares the EsIniMerci stem with _Tot, so StartsWith on
                ' X804_EsIniMerci returns both; the ending decides which is meant.
                Return Me.dcX804_EsIniMerci_Min
            End Get
        End Property

        ReadOnly Property X804_RimFinMerci_TotColumn As DataColumn
            Get
                Return Me.dcX804_RimFinMerci_Tot
            End Get
        End Property

#End Region

    End Class
#End Region

End Class

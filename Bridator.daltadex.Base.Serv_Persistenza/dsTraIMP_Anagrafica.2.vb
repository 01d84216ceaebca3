' Defines part of a strongly typed DataTable and its row type for the IMP_001 table of the
' dsTraIMP_Anagrafica dataset. The table side exposes each column object through a read-only
' accessor. It also wraps the DataRowCollection with a typed count, indexer, add, remove,
' enumeration and a two-part primary-key lookup. Row creation runs through NewRowFromBuilder, so
' every row the table builds is an _IMP_001Row. That row caches its owning table in its
' constructor, then reads and writes each field by passing the table's column and its name to
' base-class helpers. Only the TipoDich setter checks its input before writing.
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_001DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each ...Column accessor below returns the DataColumn object held in a field of the
        ''' table, not a cell value. The row properties use that object in two ways: as the key for
        ''' the row indexer, and as the source of the column name passed to the field helpers.
        ''' Replacing or renaming a column therefore affects both uses at once.
        ''' </summary>
        ReadOnly Property TipoDichSemp770Column() As DataColumn
            Get
                Return dcTipoDichSemp770
            End Get
        End Property

        ReadOnly Property CorrIntParz770Column() As DataColumn
            Get
                Return dcCorrIntParz770
            End Get
        End Property

        ReadOnly Property TipoDichIrapColumn() As DataColumn
            Get
                Return dcTipoDichIrap
            End Get
        End Property

        ReadOnly Property TipoDichCNMColumn() As DataColumn
            Get
                Return dcTipoDichCNM
            End Get
        End Property

        ReadOnly Property IniPerColumn() As DataColumn
            Get
                Return dcIniPer
            End Get
        End Property

        ReadOnly Property FinPerColumn() As DataColumn
            Get
                Return dcFinPer
            End Get
        End Property

        ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return dcSimulazione
            End Get
        End Property

        ReadOnly Property PrgTipoDichCNMColumn() As DataColumn
            Get
                Return dcPrgTipoDichCNM
            End Get
        End Property

        ReadOnly Property FisDivColumn() As DataColumn
            Get
                Return dcFisDiv
            End Get
        End Property

        ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return dcParIva
            End Get
        End Property

        ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return dcTelefono
            End Get
        End Property

        ReadOnly Property FaxColumn() As DataColumn
            Get
                Return dcFax
            End Get
        End Property

        ReadOnly Property NumRegImpColumn() As DataColumn
            Get
                Return dcNumRegImp
            End Get
        End Property

        ''' <summary>
        ''' AliIres and AliIrap are separate columns from CalcAliIres, the IRES_n_n set, CalcAliIrap
        ''' and the Ali_n_n set further down. Nothing in this table derives one from another, so
        ''' keeping them consistent is up to the code that fills the rows.
        ''' </summary>
        ReadOnly Property AliIresColumn() As DataColumn
            Get
                Return dcAliIres
            End Get
        End Property

        ReadOnly Property AliIrapColumn() As DataColumn
            Get
                Return dcAliIrap
            End Get
        End Property

        ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return dcCognome
            End Get
        End Property

        ReadOnly Property NomeColumn() As DataColumn
            Get
                Return dcNome
            End Get
        End Property

        ReadOnly Property CittadColumn() As DataColumn
            Get
                Return dcCittad
            End Get
        End Property

        ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return dcDatNas
            End Get
        End Property

        ReadOnly Property SessoColumn() As DataColumn
            Get
                Return dcSesso
            End Get
        End Property

        ReadOnly Property CodComNasColumn() As DataColumn
            Get
                Return dcCodComNas
            End Get
        End Property

        ReadOnly Property ComNasColumn() As DataColumn
            Get
                Return dcComNas
            End Get
        End Property

        ReadOnly Property ProNasColumn() As DataColumn
            Get
                Return dcProNas
            End Get
        End Property

        ReadOnly Property SiglaColumn() As DataColumn
            Get
                Return dcSigla
            End Get
        End Property

        ReadOnly Property StaEstColumn() As DataColumn
            Get
                Return dcStaEst
            End Get
        End Property

        ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return dcFisEst
            End Get
        End Property

        ReadOnly Property RagSocColumn() As DataColumn
            Get
                Return dcRagSoc
            End Get
        End Property

        ReadOnly Property CodComFisColumn() As DataColumn
            Get
                Return dcCodComFis
            End Get
        End Property

        ReadOnly Property ComFisColumn() As DataColumn
            Get
                Return dcComFis
            End Get
        End Property

        ReadOnly Property ProFisColumn() As DataColumn
            Get
                Return dcProFis
            End Get
        End Property

        ReadOnly Property IndFisColumn() As DataColumn
            Get
                Return dcIndFis
            End Get
        End Property

        ReadOnly Property CapFisColumn() As DataColumn
            Get
                Return dcCapFis
            End Get
        End Property

        ReadOnly Property CodComForColumn() As DataColumn
            Get
                Return dcCodComFor
            End Get
        End Property

        ReadOnly Property ComForColumn() As DataColumn
            Get
                Return dcComFor
            End Get
        End Property

        ReadOnly Property ProForColumn() As DataColumn
            Get
                Return dcProFor
            End Get
        End Property

        ReadOnly Property IndForColumn() As DataColumn
            Get
                Return dcIndFor
            End Get
        End Property

        ReadOnly Property CapForColumn() As DataColumn
            Get
                Return dcCapFor
            End Get
        End Property

        ReadOnly Property RifConvColumn() As DataColumn
            Get
                Return dcRifConv
            End Get
        End Property

        ''' <summary>
        ''' CalcAliIres comes before twelve numbered columns, IRES_2_1 to IRES_2_6 and then IRES_1_1
        ''' to IRES_1_6. CalcAliIrap later repeats the same shape with Ali_2_1 to Ali_2_6 and
        ''' Ali_1_1 to Ali_1_6. Code that builds these column names in a loop must cover both
        ''' prefixes, the 2 group listed before the 1 group, and all six suffixes.
        ''' </summary>
        ReadOnly Property CalcAliIresColumn() As DataColumn
            Get
                Return dcCalcAliIres
            End Get
        End Property

        ReadOnly Property IRES_2_1Column() As DataColumn
            Get
                Return dcIRES_2_1
            End Get
        End Property

        ReadOnly Property IRES_2_2Column() As DataColumn
            Get
                Return dcIRES_2_2
            End Get
        End Property

        ReadOnly Property IRES_2_3Column() As DataColumn
            Get
                Return dcIRES_2_3
            End Get
        End Property

        ReadOnly Property IRES_2_4Column() As DataColumn
            Get
                Return dcIRES_2_4
            End Get
        End Property

        ReadOnly Property IRES_2_5Column() As DataColumn
            Get
                Return dcIRES_2_5
            End Get
        End Property

        ReadOnly Property IRES_2_6Column() As DataColumn
            Get
                Return dcIRES_2_6
            End Get
        End Property

        ReadOnly Property IRES_1_1Column() As DataColumn
            Get
                Return dcIRES_1_1
            End Get
        End Property

        ReadOnly Property IRES_1_2Column() As DataColumn
            Get
                Return dcIRES_1_2
            End Get
        End Property

        ReadOnly Property IRES_1_3Column() As DataColumn
            Get
                Return dcIRES_1_3
            End Get
        End Property

        ReadOnly Property IRES_1_4Column() As DataColumn
            Get
                Return dcIRES_1_4
            End Get
        End Property

        ReadOnly Property IRES_1_5Column() As DataColumn
            Get
                Return dcIRES_1_5
            End Get
        End Property

        ReadOnly Property IRES_1_6Column() As DataColumn
            Get
                Return dcIRES_1_6
            End Get
        End Property

        ReadOnly Property CalcAliIrapColumn() As DataColumn
            Get
                Return dcCalcAliIrap
            End Get
        End Property

        ReadOnly Property Ali_2_1Column() As DataColumn
            Get
                Return dcAli_2_1
            End Get
        End Property

        ReadOnly Property Ali_2_2Column() As DataColumn
            Get
                Return dcAli_2_2
            End Get
        End Property

        ReadOnly Property Ali_2_3Column() As DataColumn
            Get
                Return dcAli_2_3
            End Get
        End Property

        ReadOnly Property Ali_2_4Column() As DataColumn
            Get
                Return dcAli_2_4
            End Get
        End Property

        ReadOnly Property Ali_2_5Column() As DataColumn
            Get
                Return dcAli_2_5
            End Get
        End Property

        ReadOnly Property Ali_2_6Column() As DataColumn
            Get
                Return dcAli_2_6
            End Get
        End Property

        ReadOnly Property Ali_1_1Column() As DataColumn
            Get
                Return dcAli_1_1
            End Get
        End Property

        ReadOnly Property Ali_1_2Column() As DataColumn
            Get
                Return dcAli_1_2
            End Get
        End Property

        ReadOnly Property Ali_1_3Column() As DataColumn
            Get
                Return dcAli_1_3
            End Get
        End Property

        ReadOnly Property Ali_1_4Column() As DataColumn
            Get
                Return dcAli_1_4
            End Get
        End Property

        ReadOnly Property Ali_1_5Column() As DataColumn
            Get
                Return dcAli_1_5
            End Get
        End Property

        ReadOnly Property Ali_1_6Column() As DataColumn
            Get
                Return dcAli_1_6
            End Get
        End Property

        ReadOnly Property LiqFallColumn() As DataColumn
            Get
                Return dcLiqFall
            End Get
        End Property

        ReadOnly Property CodifColumn() As DataColumn
            Get
                Return dcCodif
            End Get
        End Property

        ReadOnly Property DesAtColumn() As DataColumn
            Get
                Return dcDesAt
            End Get
        End Property

        ReadOnly Property TassazioneColumn() As DataColumn
            Get
                Return dcTassazione
            End Get
        End Property

        ReadOnly Property TrasparenzaColumn() As DataColumn
            Get
                Return dcTrasparenza
            End Get
        End Property

        ReadOnly Property GeneraScContColumn() As DataColumn
            Get
                Return dcGeneraScCont
            End Get
        End Property

        ReadOnly Property TassConsColumn() As DataColumn
            Get
                Return dcTassCons
            End Get
        End Property

        ReadOnly Property TrustColumn() As DataColumn
            Get
                Return dcTrust
            End Get
        End Property

        ReadOnly Property RegimeSIIQColumn() As DataColumn
            Get
                Return dcRegimeSIIQ
            End Get
        End Property

        ReadOnly Property FlagIAnnoFiscColumn() As DataColumn
            Get
                Return dcFlagIAnnoFisc
            End Get
        End Property

        ReadOnly Property FlagIAnnoDedColumn() As DataColumn
            Get
                Return dcFlagIAnnoDed
            End Get
        End Property

        ReadOnly Property RicStoricoColumn() As DataColumn
            Get
                Return dcRicStorico
            End Get
        End Property

        ReadOnly Property CalcIresColumn() As DataColumn
            Get
                Return dcCalcIres
            End Get
        End Property

        ReadOnly Property CalcIrapColumn() As DataColumn
            Get
                Return dcCalcIrap
            End Get
        End Property

        ReadOnly Property EMailColumn() As DataColumn
            Get
                Return dcEMail
            End Get
        End Property

        ReadOnly Property NonInviareMailColumn() As DataColumn
            Get
                Return dcNonInviareMail
            End Get
        End Property

        ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property

        ReadOnly Property AttCessColumn() As DataColumn
            Get
                Return dcAttCess
            End Get
        End Property

        ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return dcCodReg
            End Get
        End Property

        ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property

        ReadOnly Property DesAttColumn() As DataColumn
            Get
                Return dcDesAtt
            End Get
        End Property

        ReadOnly Property TipoContColumn() As DataColumn
            Get
                Return dcTipoCont
            End Get
        End Property

        ReadOnly Property ImpConColumn() As DataColumn
            Get
                Return dcImpCon
            End Get
        End Property

        ReadOnly Property StatoDivColumn() As DataColumn
            Get
                Return dcStatoDiv
            End Get
        End Property

        ReadOnly Property StatoPFColumn() As DataColumn
            Get
                Return dcStatoPF
            End Get
        End Property

        ReadOnly Property RegioneColumn() As DataColumn
            Get
                Return dcRegione
            End Get
        End Property

        ReadOnly Property CalcDispIrapColumn() As DataColumn
            Get
                Return dcCalcDispIrap
            End Get
        End Property

        ReadOnly Property CodSogColumn() As DataColumn
            Get
                Return dcCodSog
            End Get
        End Property

        ReadOnly Property DispIrapColumn() As DataColumn
            Get
                Return dcDispIrap
            End Get
        End Property

        ReadOnly Property SituazColumn() As DataColumn
            Get
                Return dcSituaz
            End Get
        End Property

        ReadOnly Property NaturaColumn() As DataColumn
            Get
                Return dcNatura
            End Get
        End Property

        ''' <summary>
        ''' From CodRegOld to DispIrapOld, and again for CodifOld and DesAtOld, each accessor has a
        ''' twin column of the same name without the Old suffix earlier in the table: CodReg,
        ''' Regione, ImpCon, CodAtt, DesAtt, CalcDispIrap, CodSog, DispIrap, Codif and DesAt. They
        ''' are independent columns, and nothing here copies one into the other.
        ''' </summary>
        ReadOnly Property CodRegOldColumn() As DataColumn
            Get
                Return dcCodRegOld
            End Get
        End Property

        ReadOnly Property RegioneOldColumn() As DataColumn
            Get
                Return dcRegioneOld
            End Get
        End Property

        ReadOnly Property ImpConOldColumn() As DataColumn
            Get
                Return dcImpConOld
            End Get
        End Property

        ReadOnly Property CodAttOldColumn() As DataColumn
            Get
                Return dcCodAttOld
            End Get
        End Property

        ReadOnly Property DesAttOldColumn() As DataColumn
            Get
                Return dcDesAttOld
            End Get
        End Property

        ReadOnly Property CalcDispIrapOldColumn() As DataColumn
            Get
                Return dcCalcDispIrapOld
            End Get
        End Property

        ReadOnly Property CodSogOldColumn() As DataColumn
            Get
                Return dcCodSogOld
            End Get
        End Property

        ReadOnly Property DispIrapOldColumn() As DataColumn
            Get
                Return dcDispIrapOld
            End Get
        End Property

        ReadOnly Property EditCampiColColumn() As DataColumn
            Get
                Return dcEditCampiCol
            End Get
        End Property

        ReadOnly Property VariazioneCodFisColumn() As DataColumn
            Get
                Return dcVariazioneCodFis
            End Get
        End Property

        ReadOnly Property StatoDivPostColumn() As DataColumn
            Get
                Return dcStatoDivPost
            End Get
        End Property

        ReadOnly Property SocInCorsoColumn() As DataColumn
            Get
                Return dcSocInCorso
            End Get
        End Property

        ReadOnly Property MaggiorazioneIresColumn() As DataColumn
            Get
                Return dcMaggiorazioneIres
            End Get
        End Property

        ReadOnly Property MaggiIresAnnoPrecColumn() As DataColumn
            Get
                Return dcMaggiIresAnnoPrec
            End Get
        End Property

        ReadOnly Property CollImmobiliDisColumn() As DataColumn
            Get
                Return dcCollImmobiliDis
            End Get
        End Property

        ReadOnly Property MailInviataRiepColumn() As DataColumn
            Get
                Return dcMailInviataRiep
            End Get
        End Property

        ReadOnly Property NonResidenteColumn() As DataColumn
            Get
                Return dcNonResidente
            End Get
        End Property

        ReadOnly Property StabOrgColumn() As DataColumn
            Get
                Return dcStabOrg
            End Get
        End Property

        ReadOnly Property ImpresaSocialeColumn() As DataColumn
            Get
                Return dcImpresaSociale
            End Get
        End Property

        ReadOnly Property CodCafCassFiscColumn() As DataColumn
            Get
                Return dcCodCafCassFisc
            End Get
        End Property

        ReadOnly Property AddIRESColumn() As DataColumn
            Get
                Return dcAddIRES
            End Get
        End Property

        ReadOnly Property ContMaggColumn() As DataColumn
            Get
                Return dcContMagg
            End Get
        End Property

        ReadOnly Property AddIRESNewColumn() As DataColumn
            Get
                Return dcAddIRESNew
            End Get
        End Property

        ReadOnly Property NoContPrimaNotaColumn() As DataColumn
            Get
                Return dcNoContPrimaNota
            End Get
        End Property

        ''' <summary>
        ''' FindByKey passes its second argument, named Sys_NumArc, as the second element of the key
        ''' it searches on.
        ''' </summary>
        ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ReadOnly Property CodifOldColumn() As DataColumn
            Get
                Return dcCodifOld
            End Get
        End Property

        ReadOnly Property DesAtOldColumn() As DataColumn
            Get
                Return dcDesAtOld
            End Get
        End Property

        ''' <summary>
        ''' DataRowCollection.Count includes rows whose RowState is Deleted, because they stay in
        ''' the collection until changes are accepted. Rows taken out through Remove_IMP_001Row are
        ''' no longer counted, and detached rows from New_IMP_001Row are not counted until they are
        ''' added.
        ''' </summary>
        ReadOnly Property Count() As Int32
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Takes a zero-based position; DataRowCollection throws for any index outside 0 to Count -
        ''' 1. The DirectCast holds because NewRowFromBuilder makes every row of this table an
        ''' _IMP_001Row. A row in Deleted state is still returned, but reading its current values
        ''' throws.
        ''' </summary>
        Default ReadOnly Property Item(ByVal index As Int32) As _IMP_001Row
            Get
                Return DirectCast(Rows(index), _IMP_001Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base Clone builds a new instance of this same typed table with the schema,
            ' constraints and settings copied but no rows, which is why the cast to
            ' _IMP_001DataTable succeeds.
            Dim dt As _IMP_001DataTable = DirectCast(MyBase.Clone, _IMP_001DataTable)
            ' InitVars runs on the copy before it is returned, so the copy's instance state is set
            ' up from its own copied schema. The column accessors rely on that state, since they
            ' return stored fields instead of looking columns up by name.
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' Aggiunge un nuovo record alla tabella.
        ''' </summary>
        Public Function New_IMP_001Row() As _IMP_001Row
            ' NewRow builds the row through NewRowFromBuilder, with this table's schema and column
            ' defaults, but leaves it detached. Despite the summary, the row is not in Rows, not
            ' counted and not found by FindByKey until it is passed to Add_IMP_001Row.
            Return DirectCast(NewRow, _IMP_001Row)
        End Function

        ''' <summary>
        ''' Rimuove un record dalla tabella.
        ''' </summary>
        Public Sub Remove_IMP_001Row(ByVal row As _IMP_001Row)
            ' DataRowCollection.Remove takes the row out at once instead of marking it Deleted, so
            ' no pending deletion is left in the table's changes for a later update to pick up.
            ' Passing a row that is not in this collection raises an exception.
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Aggiunge un record alla tabella.
        ''' </summary>
        Public Sub Add_IMP_001Row(ByVal row As _IMP_001Row)
            ' Rows.Add appends the row and applies the table's constraints. It throws if the row
            ' is already in a table, if it was created by another table's NewRow, or if a unique
            ' or primary key value duplicates an existing row. After such a failure the row is not
            ' added to Rows.
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Restituisce un enumeratore con tutti i record della tabella.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Returns the collection's own enumerator, so For Each over the table yields rows
            ' typed as Object, including Deleted ones. Adding or removing rows during the loop
            ' makes the next step of the enumeration throw.
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this factory for every row it creates, whether through NewRow or when
        ''' loading or merging data, so every row of this table is an _IMP_001Row. The casts in
        ''' Item, New_IMP_001Row and FindByKey depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IMP_001Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which element type to use when it allocates arrays of rows, for example
        ''' the result of Select, so those arrays can be treated as _IMP_001Row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IMP_001Row)
        End Function

        ''' <summary>
        ''' Permette di ricercare un record attraverso la chiave primaria.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _IMP_001Row
            ' Rows.Find compares the values by position against the table's primary key columns,
            ' so the key must have exactly two columns and the first receives KeyDic. With no
            ' primary key it throws MissingPrimaryKeyException; with no match it returns Nothing,
            ' which DirectCast passes through unchanged. For example, KeyDic "A" with Sys_NumArc
            ' "1" returns only a row whose two key columns hold exactly those values, and a
            ' detached row is never found.
            Return DirectCast(Rows.Find(New Object() {KeyDic, Sys_NumArc}), _IMP_001Row)
        End Function
    End Class

    <DebuggerStepThrough()> _
    Partial Public Class _IMP_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Declared Friend, so rows are created only through the table's NewRowFromBuilder. The
        ''' DebuggerStepThrough attribute on the class makes the debugger step over its members
        ''' rather than into them.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already set Table from the builder. Caching it as the typed
            ' table lets every property below reach its column objects without a cast on each
            ' access.
            Me.dtIMP_001 = DirectCast(Me.Table, _IMP_001DataTable)
        End Sub

        ''' <summary>
        ''' Every row property has the same shape. The getter reads the raw cell through the row
        ''' indexer with the table's column, then passes it with the column name to a base helper
        ''' that matches the property type, GetFieldString or GetFieldShort. The setter passes the
        ''' cell, the new value and the column name to SetField. How missing values and conversions
        ''' are handled is decided inside those helpers, not here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dtIMP_001.FLAGColumn), dtIMP_001.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.FLAGColumn), Value, dtIMP_001.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dtIMP_001.DatVarColumn), dtIMP_001.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.DatVarColumn), Value, dtIMP_001.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtIMP_001.OraVarColumn), dtIMP_001.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.OraVarColumn), Value, dtIMP_001.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dtIMP_001.FlagEditColumn), dtIMP_001.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.FlagEditColumn), Value, dtIMP_001.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KeyDic shares its name with FindByKey's first argument. When this column is part of the
        ''' primary key, setting a value that another row already has with the same Sys_NumArc
        ''' raises a ConstraintException.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Return GetFieldString(Me(dtIMP_001.KeyDicColumn), dtIMP_001.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.KeyDicColumn), Value, dtIMP_001.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return GetFieldString(Me(dtIMP_001.KeyRagSocColumn), dtIMP_001.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.KeyRagSocColumn), Value, dtIMP_001.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dtIMP_001.KeyCodFisColumn), dtIMP_001.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.KeyCodFisColumn), Value, dtIMP_001.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property SubIns() As String
            Get
                Return GetFieldString(Me(dtIMP_001.SubInsColumn), dtIMP_001.SubInsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.SubInsColumn), Value, dtIMP_001.SubInsColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As String
            Get
                Return GetFieldString(Me(dtIMP_001.CodAnagColumn), dtIMP_001.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.CodAnagColumn), Value, dtIMP_001.CodAnagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldShort like the other numeric fields, but the setter below accepts
        ''' only a limited set of values.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.TipoDichColumn), dtIMP_001.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text "0|1|2|3|4|5". A single digit from 0
                ' to 5 is found, so those values pass. The value 6 gives "6", which is absent. The
                ' value -1 gives "-1", which is absent because the text has no minus sign. The
                ' value 12 gives "12", which is absent because the bars separate the digits. So
                ' exactly 0 through 5 are accepted.
                If "0|1|2|3|4|5".Contains(Value.ToString()) = False Then
                    ' A rejected value opens a modal message box naming the value and the column,
                    ' and execution continues only after the user dismisses it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella IMP_001", Value.ToString), MsgBoxStyle.OkOnly)
                    ' Exiting here skips SetField, so the stored value stays as it was. The caller
                    ' gets no exception or flag to say the assignment was ignored.
                    Exit Property
                End If
                SetField(Me(dtIMP_001.TipoDichColumn), Value, dtIMP_001.TipoDichColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike TipoDich, this setter and the other Short setters below write any Short value
        ''' without a range check, so any limits on them are left to the caller.
        ''' </summary>
        Public Property PrgTipoDichRed() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.PrgTipoDichRedColumn), dtIMP_001.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIMP_001.PrgTipoDichRedColumn), Value, dtIMP_001.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property

        Public Property ReddIrap() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.ReddIrapColumn), dtIMP_001.ReddIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIMP_001.ReddIrapColumn), Value, dtIMP_001.ReddIrapColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichIrap() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.PrgTipoDichIrapColumn), dtIMP_001.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIMP_001.PrgTipoDichIrapColumn), Value, dtIMP_001.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDichSemp770() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.TipoDichSemp770Column), dtIMP_001.TipoDichSemp770Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIMP_001.TipoDichSemp770Column), Value, dtIMP_001.TipoDichSemp770Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CorrIntParz770 is a String property placed among Short fields, so it goes through
        ''' GetFieldString and SetField with text, not a number.
        ''' </summary>
        Public Property CorrIntParz770() As String
            Get
                Return GetFieldString(Me(dtIMP_001.CorrIntParz770Column), dtIMP_001.CorrIntParz770Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_001.CorrIntParz770Column), Value, dtIMP_001.CorrIntParz770Column.ColumnName)
            End Set
        End Property

        Public Property TipoDichIrap() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.TipoDichIrapColumn), dtIMP_001.TipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIMP_001.TipoDichIrapColumn), Value, dtIMP_001.TipoDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDichCNM() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.TipoDichCNMColumn), dtIMP_001.TipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Like the other Short setters, this one writes the value without checking it
                ' against a list.
                SetField(Me(dtIMP_001.TipoDichCNMColumn), Value, dtIMP_001.TipoDichCNMColumn.ColumnName)
            End Set
        End Property

    End Class


End Class

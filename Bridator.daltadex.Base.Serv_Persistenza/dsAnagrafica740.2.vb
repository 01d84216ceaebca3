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
        ''' Column accessors for the 740_001 table. Each returns a cached DataColumn field, and row
        ''' properties read and write through these columns, so the fields must be set before any
        ''' row property is used.
        ''' </summary>
        Public ReadOnly Property CodComResColumn() As DataColumn
            Get
                ' Returns the cached field directly and never looks the column up by name in
                ' Columns. If the field is still Nothing, no error is raised here. The error comes
                ' later, when a row property indexes with it, and DataRow's indexer then throws an
                ' ArgumentNullException.
                Return Me.dcCodComRes
            End Get
        End Property

        ''' <summary>
        ''' This accessor is ReadOnly, so callers cannot replace the column. They can still change
        ''' the returned column's own settings, such as ColumnName, and every row property reads
        ''' ColumnName again on each call before passing it to its helper.
        ''' </summary>
        Public ReadOnly Property PrgFornColumn() As DataColumn
            Get
                Return Me.dcPrgForn
            End Get
        End Property

        ''' <summary>
        ''' The returned object belongs to this table instance only. A DataRow indexer checks that
        ''' the column belongs to the row's own table, so using this object on a row of another
        ''' instance throws. A table made by Clone counts as another instance.
        ''' </summary>
        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return Me.dcCodAnag
            End Get
        End Property
        ''' <summary>
        ''' TipoDich reads and writes through this column. Because that setter writes even after its
        ''' message, code that reads this column directly cannot assume the stored value is in 0 to
        ''' 5.
        ''' </summary>
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property
        ''' <summary>
        ''' TipoDich_IRAP writes through this column with no allowed-value test. This column and
        ''' TipoDichColumn therefore follow different rules even though both hold Int16 values.
        ''' </summary>
        Public ReadOnly Property TipoDich_IRAPColumn() As DataColumn
            Get
                Return Me.dcTipoDich_IRAP
            End Get
        End Property
        ''' <summary>
        ''' PrgForn_IRAP uses this column, which is separate from PrgFornColumn. Writing one of the
        ''' two properties never changes the other's value.
        ''' </summary>
        Public ReadOnly Property PrgForn_IRAPColumn() As DataColumn
            Get
                Return Me.dcPrgForn_IRAP
            End Get
        End Property

        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return Me.dcPrgTipoDichRed
            End Get
        End Property
        Public ReadOnly Property ReddIrapColumn() As DataColumn
            Get
                Return Me.dcReddIrap
            End Get
        End Property
        Public ReadOnly Property PrgTipoDichIrapColumn() As DataColumn
            Get
                Return Me.dcPrgTipoDichIrap
            End Get
        End Property
        Public ReadOnly Property TipoDichSemp770Column() As DataColumn
            Get
                Return Me.dcTipoDichSemp770
            End Get
        End Property
        Public ReadOnly Property CorrIntParz770Column() As DataColumn
            Get
                Return Me.dcCorrIntParz770
            End Get
        End Property
        Public ReadOnly Property TipoDichCNMColumn() As DataColumn
            Get
                Return Me.dcTipoDichCNM
            End Get
        End Property
        Public ReadOnly Property ImpDalColumn() As DataColumn
            Get
                Return Me.dcImpDal
            End Get
        End Property
        Public ReadOnly Property ImpAlColumn() As DataColumn
            Get
                Return Me.dcImpAl
            End Get
        End Property
        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property
        Public ReadOnly Property PrgTipoDichCNMColumn() As DataColumn
            Get
                Return Me.dcPrgTipoDichCNM
            End Get
        End Property
        Public ReadOnly Property PrgForn2Column() As DataColumn
            Get
                Return Me.dcPrgForn2
            End Get
        End Property
        Public ReadOnly Property KEYCAF_852Column() As DataColumn
            Get
                Return Me.dcKEYCAF_852
            End Get
        End Property
        Public ReadOnly Property SatoLiqColumn() As DataColumn
            Get
                Return Me.dcSatoLiq
            End Get
        End Property
        Public ReadOnly Property VariazioneCodFisColumn() As DataColumn
            Get
                Return Me.dcVariazioneCodFis
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property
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
        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                Return Me.dcSesso
            End Get
        End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return Me.dcDatNas
            End Get
        End Property
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return Me.dcCodCom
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
        Public ReadOnly Property CapResColumn() As DataColumn
            Get
                Return Me.dcCapRes
            End Get
        End Property
        Public ReadOnly Property TipoResColumn() As DataColumn
            Get
                Return Me.dcTipoRes
            End Get
        End Property
        Public ReadOnly Property IndResColumn() As DataColumn
            Get
                Return Me.dcIndRes
            End Get
        End Property
        Public ReadOnly Property NumCivResColumn() As DataColumn
            Get
                Return Me.dcNumCivRes
            End Get
        End Property
        Public ReadOnly Property FrazResColumn() As DataColumn
            Get
                Return Me.dcFrazRes
            End Get
        End Property
        Public ReadOnly Property DatVarResColumn() As DataColumn
            Get
                Return Me.dcDatVarRes
            End Get
        End Property
        Public ReadOnly Property VarCivColumn() As DataColumn
            Get
                Return Me.dcVarCiv
            End Get
        End Property
        Public ReadOnly Property StaCivColumn() As DataColumn
            Get
                Return Me.dcStaCiv
            End Get
        End Property
        Public ReadOnly Property AccEredColumn() As DataColumn
            Get
                Return Me.dcAccEred
            End Get
        End Property
        Public ReadOnly Property LiqVolColumn() As DataColumn
            Get
                Return Me.dcLiqVol
            End Get
        End Property
        Public ReadOnly Property DatVarCivColumn() As DataColumn
            Get
                Return Me.dcDatVarCiv
            End Get
        End Property
        Public ReadOnly Property DomicilioNoResColumn() As DataColumn
            Get
                Return Me.dcDomicilioNoRes
            End Get
        End Property
        Public ReadOnly Property VediIstruzColumn() As DataColumn
            Get
                Return Me.dcVediIstruz
            End Get
        End Property
        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return Me.dcTelefono
            End Get
        End Property
        Public ReadOnly Property EMailColumn() As DataColumn
            Get
                Return Me.dcEMail
            End Get
        End Property
        Public ReadOnly Property NumTelCelColumn() As DataColumn
            Get
                Return Me.dcNumTelCel
            End Get
        End Property
        Public ReadOnly Property EveNatColumn() As DataColumn
            Get
                Return Me.dcEveNat
            End Get
        End Property
        Public ReadOnly Property CodComFisColumn() As DataColumn
            Get
                Return Me.dcCodComFis
            End Get
        End Property
        Public ReadOnly Property ComFisColumn() As DataColumn
            Get
                Return Me.dcComFis
            End Get
        End Property
        Public ReadOnly Property ProFisColumn() As DataColumn
            Get
                Return Me.dcProFis
            End Get
        End Property
        Public ReadOnly Property FusioneComuniOldColumn() As DataColumn
            Get
                Return Me.dcFusioneComuniOld
            End Get
        End Property
        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property
        Public ReadOnly Property DesRegColumn() As DataColumn
            Get
                Return Me.dcDesReg
            End Get
        End Property
        Public ReadOnly Property CodComFis2Column() As DataColumn
            Get
                Return Me.dcCodComFis2
            End Get
        End Property
        Public ReadOnly Property ComFis2Column() As DataColumn
            Get
                Return Me.dcComFis2
            End Get
        End Property
        Public ReadOnly Property ProFis2Column() As DataColumn
            Get
                Return Me.dcProFis2
            End Get
        End Property
        Public ReadOnly Property FusioneComuniColumn() As DataColumn
            Get
                Return Me.dcFusioneComuni
            End Get
        End Property
        Public ReadOnly Property BarCas1Column() As DataColumn
            Get
                Return Me.dcBarCas1
            End Get
        End Property
        Public ReadOnly Property BarCas2Column() As DataColumn
            Get
                Return Me.dcBarCas2
            End Get
        End Property
        Public ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return Me.dcFisEst
            End Get
        End Property
        Public ReadOnly Property StatoFedColumn() As DataColumn
            Get
                Return Me.dcStatoFed
            End Get
        End Property
        Public ReadOnly Property StaEstColumn() As DataColumn
            Get
                Return Me.dcStaEst
            End Get
        End Property
        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property
        Public ReadOnly Property ComEstColumn() As DataColumn
            Get
                Return Me.dcComEst
            End Get
        End Property
        Public ReadOnly Property IndEstColumn() As DataColumn
            Get
                Return Me.dcIndEst
            End Get
        End Property
        Public ReadOnly Property NonResSchumiColumn() As DataColumn
            Get
                Return Me.dcNonResSchumi
            End Get
        End Property
        Public ReadOnly Property TipoAppColumn() As DataColumn
            Get
                Return Me.dcTipoApp
            End Get
        End Property
        Public ReadOnly Property RifIntColumn() As DataColumn
            Get
                Return Me.dcRifInt
            End Get
        End Property
        Public ReadOnly Property RifConvColumn() As DataColumn
            Get
                Return Me.dcRifConv
            End Get
        End Property
        Public ReadOnly Property NonInviareMailColumn() As DataColumn
            Get
                Return Me.dcNonInviareMail
            End Get
        End Property
        Public ReadOnly Property MailInviataLaserColumn() As DataColumn
            Get
                Return Me.dcMailInviataLaser
            End Get
        End Property
        Public ReadOnly Property MailInviataRiepColumn() As DataColumn
            Get
                Return Me.dcMailInviataRiep
            End Get
        End Property
        Public ReadOnly Property MailInviataImpTelColumn() As DataColumn
            Get
                Return Me.dcMailInviataImpTel
            End Get
        End Property
        Public ReadOnly Property MailInviataSaldoAccColumn() As DataColumn
            Get
                Return Me.dcMailInviataSaldoAcc
            End Get
        End Property
        Public ReadOnly Property MailInviataIIAccColumn() As DataColumn
            Get
                Return Me.dcMailInviataIIAcc
            End Get
        End Property
        Public ReadOnly Property MailInviataCircColumn() As DataColumn
            Get
                Return Me.dcMailInviataCirc
            End Get
        End Property
        Public ReadOnly Property MailInviataRivIvsColumn() As DataColumn
            Get
                Return Me.dcMailInviataRivIvs
            End Get
        End Property
        Public ReadOnly Property MailImpTel58Column() As DataColumn
            Get
                Return Me.dcMailImpTel58
            End Get
        End Property
        Public ReadOnly Property MailInvVersamentiColumn() As DataColumn
            Get
                Return Me.dcMailInvVersamenti
            End Get
        End Property
        Public ReadOnly Property MailInviataVerColumn() As DataColumn
            Get
                Return Me.dcMailInviataVer
            End Get
        End Property
        Public ReadOnly Property MailInviataContrIVSColumn() As DataColumn
            Get
                Return Me.dcMailInviataContrIVS
            End Get
        End Property
        Public ReadOnly Property MailInvImpFamAzConColumn() As DataColumn
            Get
                Return Me.dcMailInvImpFamAzCon
            End Get
        End Property
        Public ReadOnly Property MailInviataVersColumn() As DataColumn
            Get
                Return Me.dcMailInviataVers
            End Get
        End Property
        Public ReadOnly Property MailInviataProConvColumn() As DataColumn
            Get
                Return Me.dcMailInviataProConv
            End Get
        End Property
        Public ReadOnly Property SimulazioneSeccaColumn() As DataColumn
            Get
                Return Me.dcSimulazioneSecca
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        Public ReadOnly Property CollImmobiliDisColumn() As DataColumn
            Get
                Return Me.dcCollImmobiliDis
            End Get
        End Property
        Public ReadOnly Property ImmSeqEseColumn() As DataColumn
            Get
                Return Me.dcImmSeqEse
            End Get
        End Property
        Public ReadOnly Property CessAttColumn() As DataColumn
            Get
                Return Me.dcCessAtt
            End Get
        End Property
        Public ReadOnly Property EreditaSeqColumn() As DataColumn
            Get
                Return Me.dcEreditaSeq
            End Get
        End Property
        Public ReadOnly Property CodEstContrColumn() As DataColumn
            Get
                Return Me.dcCodEstContr
            End Get
        End Property
        Public ReadOnly Property StatoTelDichColumn() As DataColumn
            Get
                Return Me.dcStatoTelDich
            End Get
        End Property
        Public ReadOnly Property StatoTelDich258Column() As DataColumn
            Get
                Return Me.dcStatoTelDich258
            End Get
        End Property
        Public ReadOnly Property CodCafCassFiscColumn() As DataColumn
            Get
                Return Me.dcCodCafCassFisc
            End Get
        End Property
        Public ReadOnly Property StatoOTPImpTelReddColumn() As DataColumn
            Get
                Return Me.dcStatoOTPImpTelRedd
            End Get
        End Property
        Public ReadOnly Property StatoOTPImpTel258Column() As DataColumn
            Get
                Return Me.dcStatoOTPImpTel258
            End Get
        End Property
        Public ReadOnly Property StatoOTPImpFamColumn() As DataColumn
            Get
                Return Me.dcStatoOTPImpFam
            End Get
        End Property
        Public ReadOnly Property StatoOTPAzConColumn() As DataColumn
            Get
                Return Me.dcStatoOTPAzCon
            End Get
        End Property
        Public ReadOnly Property StatoOTPAutOneriColumn() As DataColumn
            Get
                Return Me.dcStatoOTPAutOneri
            End Get
        End Property
        Public ReadOnly Property StatoOTPAutFamCarColumn() As DataColumn
            Get
                Return Me.dcStatoOTPAutFamCar
            End Get
        End Property
        Public ReadOnly Property RidAccAttCessColumn() As DataColumn
            Get
                Return Me.dcRidAccAttCess
            End Get
        End Property
        Public ReadOnly Property DichAgg730Column() As DataColumn
            Get
                Return Me.dcDichAgg730
            End Get
        End Property
        Public ReadOnly Property AER_DatScaricamentoColumn() As DataColumn
            Get
                Return Me.dcAER_DatScaricamento
            End Get
        End Property
        Public ReadOnly Property AER_TotRuoliColumn() As DataColumn
            Get
                Return Me.dcAER_TotRuoli
            End Get
        End Property
        Public ReadOnly Property IIAccontoRidColumn() As DataColumn
            Get
                Return Me.dcIIAccontoRid
            End Get
        End Property
        Public ReadOnly Property StatoOTPDelegaColumn() As DataColumn
            Get
                Return Me.dcStatoOTPDelega
            End Get
        End Property
        Public ReadOnly Property StatoOTPDelegaSuccColumn() As DataColumn
            Get
                Return Me.dcStatoOTPDelegaSucc
            End Get
        End Property
        Public ReadOnly Property StatoOTPRifiutoColumn() As DataColumn
            Get
                Return Me.dcStatoOTPRifiuto
            End Get
        End Property
        Public ReadOnly Property StatoOTPRifiutoSuccColumn() As DataColumn
            Get
                Return Me.dcStatoOTPRifiutoSucc
            End Get
        End Property
        ''' <summary>
        ''' This column supplies the second value in FindByKey's key array. If a caller passes the
        ''' two values in the wrong order, Find compares each value against the wrong key column,
        ''' and the search can miss the row or match a different one.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' This counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted, so it can be larger than the number of live records.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Example: add three rows, then call Delete on one without AcceptChanges, and
                ' Count is still 3. A loop from 0 to Count - 1 through Item reaches the deleted
                ' row. Reading any of that row's properties throws, because DataRow refuses to
                ' return the current value of a deleted row.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows, not by key. An index outside 0 to Count - 1 throws from the
        ''' underlying row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_001Row
            Get
                ' The cast holds because this table builds every one of its rows through
                ' NewRowFromBuilder.
                Return CType(Me.Rows(index), _740_001Row)

            End Get
        End Property

        ''' <summary>
        ''' Returns an empty copy of the schema. DataTable.Clone creates an instance of the runtime
        ''' type, which is why the cast to _740_001DataTable holds.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' DataTable.Clone copies the structure, including columns and constraints such as the
            ' primary key, but copies no rows. The clone therefore starts empty, and FindByKey on
            ' it works with the same key layout.
            Dim cln As _740_001DataTable = CType(MyBase.Clone(), _740_001DataTable)
            ' MyBase.Clone produces a new table with its own columns. InitVars runs on the copy
            ' before it is returned, so the copy's column accessors are set up for the copy's own
            ' columns.
            cln.InitVars()
            ' The result is typed as DataTable to match the override. Callers must cast it back to
            ' _740_001DataTable to reach the column accessors, Item and FindByKey.
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It takes no part in Count, FindByKey or enumeration until
        ''' Add_740_001Row puts it into the table.
        ''' </summary>
        Public Function New_740_001Row() As _740_001Row
            ' NewRow fills each field with its column's DefaultValue and builds the row through
            ' NewRowFromBuilder. That is why the cast holds, and why the new row's Table already
            ' refers to this table, which the row constructor depends on.
            Return CType(Me.NewRow, _740_001Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted. No pending deletion
        ''' is left behind for a later update to send.
        ''' </summary>
        Public Sub Remove_740_001Row(ByVal row As _740_001Row)
            ' Passing a row that is not in this collection throws. After removal the row is
            ' Detached and keeps no data. Reading any of its properties then throws, so callers
            ' should read what they need before calling this.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add rejects a row that already belongs to a table. It also raises a constraint
        ''' error when the row breaks a constraint, such as a duplicate primary key.
        ''' </summary>
        Public Sub Add_740_001Row(ByVal row As _740_001Row)
            ' A row created by another table's builder is rejected, and so is Nothing. If the
            ' primary key is KeyDic then Sys_NumArc, as FindByKey expects, then adding a second
            ' row with the same pair, such as "K1" and "A" twice, throws on the second Add and the
            ' first row stays as it was.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows as plain objects, so callers cast each item to _740_001Row. Changing
        ''' Rows while this enumeration is running throws.
        ''' </summary>
        Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' With no access modifier, a Function in a VB class is Public. The items are the same
            ' entries that Count counts, so deleted rows that are not yet accepted are included
            ' and their properties cannot be read.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row this table creates comes through here. That is why the casts to _740_001Row in
        ''' Item, New_740_001Row and FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder links the new row to this table. The row constructor reads Me.Table and
            ' casts it to _740_001DataTable, and that cast holds because this override is the only
            ' place rows of this table are built.
            Return New _740_001Row(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type when it allocates arrays of rows for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Keep this type in step with what NewRowFromBuilder returns. DataTable allocates
            ' arrays of this element type, for example for Select, and fills them with rows from
            ' NewRowFromBuilder, so a different type here would make those arrays unable to hold
            ' the rows.
            Return GetType(_740_001Row)
        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key of exactly two columns, and the values must come in the
        ''' same order as the key columns: KeyDic first, then Sys_NumArc. If the table has no
        ''' primary key, the call throws. If no row matches, the result is Nothing.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String) As _740_001Row
            ' Example: FindByKey("K1", "A") builds the array {"K1", "A"} and asks the key index
            ' for a row whose first key column matches "K1" and whose second matches "A". When
            ' there is no match, CType of Nothing gives Nothing, so callers must test the result
            ' before reading any property.
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_NumArc}), _740_001Row)
        End Function

    End Class
    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _740_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
#Region " Members "

#End Region

#Region " Constructors "

        ''' <summary>
        ''' Friend, so rows are created only inside this assembly, in practice by NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first, because only after it has taken the builder
            ' does Me.Table refer to the owning table. The cast on the next statement depends on
            ' that.
            MyBase.new(rb)
            ' Me.Table is the table whose builder made this row, and it is set even while the row
            ' is detached. The cast throws if that table is not a _740_001DataTable.
            Me.dt740_001 = CType(Me.Table, _740_001DataTable)
        End Sub

#End Region

#Region " 740_001.FLAG "

        ''' <summary>
        ''' The getter passes the helper the raw object stored in the column, which can be
        ''' DBNull.Value when nothing was written and the column has no default. It also passes the
        ''' column name. What comes back for DBNull depends on GetFieldString, not on this property.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Each property indexes the row by the column object and also passes the column
                ' name to the helper. A column added to the table therefore needs both its
                ' accessor on the table and a property here.
                Return GetFieldString(Me(Me.dt740_001.FLAGColumn), Me.dt740_001.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter never assigns Me(column) itself. The new value reaches the column
                ' only through SetField, which also receives the current stored object and the
                ' column name.
                SetField(Me(Me.dt740_001.FLAGColumn), Value, Me.dt740_001.FLAGColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.DatVar "

        ''' <summary>
        ''' This value is typed String here. No date or time parsing happens in this property, so
        ''' any format rule for the text is left to the helpers and to callers.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.DatVarColumn), Me.dt740_001.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.DatVarColumn), Value, Me.dt740_001.DatVarColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.OraVar "

        ''' <summary>
        ''' Like DatVar, this value is read and written as plain text. Nothing here checks that it
        ''' matches DatVar or any other column of the row.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.OraVarColumn), Me.dt740_001.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.OraVarColumn), Value, Me.dt740_001.OraVarColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.FlagEdit "

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.FlagEditColumn), Me.dt740_001.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.FlagEditColumn), Value, Me.dt740_001.FlagEditColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.KeyDic "

        ''' <summary>
        ''' This value is the first element of FindByKey's key. Changing it on a row already in the
        ''' table changes which key finds that row. If the column is part of the primary key and the
        ''' new value, together with Sys_NumArc, matches another row, the set can throw a constraint
        ''' error straight away.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.KeyDicColumn), Me.dt740_001.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.KeyDicColumn), Value, Me.dt740_001.KeyDicColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.KeyRagSoc "

        Public Property KeyRagSoc() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.KeyRagSocColumn), Me.dt740_001.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.KeyRagSocColumn), Value, Me.dt740_001.KeyRagSocColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.KeyCodFis "

        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.KeyCodFisColumn), Me.dt740_001.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.KeyCodFisColumn), Value, Me.dt740_001.KeyCodFisColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.SubIns "

        Public Property SubIns() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.SubInsColumn), Me.dt740_001.SubInsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.SubInsColumn), Value, Me.dt740_001.SubInsColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.C_CodReg "

        Public Property C_CodReg() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.C_CodRegColumn), Me.dt740_001.C_CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.C_CodRegColumn), Value, Me.dt740_001.C_CodRegColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.C_CodPro "

        Public Property C_CodPro() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.C_CodProColumn), Me.dt740_001.C_CodProColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.C_CodProColumn), Value, Me.dt740_001.C_CodProColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.C_CodCom "

        Public Property C_CodCom() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.C_CodComColumn), Me.dt740_001.C_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.C_CodComColumn), Value, Me.dt740_001.C_CodComColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.C_CodZon "

        Public Property C_CodZon() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.C_CodZonColumn), Me.dt740_001.C_CodZonColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.C_CodZonColumn), Value, Me.dt740_001.C_CodZonColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.KEYCAF "

        Public Property KEYCAF() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.KEYCAFColumn), Me.dt740_001.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.KEYCAFColumn), Value, Me.dt740_001.KEYCAFColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.CodComRes "

        ''' <summary>
        ''' This property reads through CodComResColumn. If that accessor's field has not been set
        ''' up yet, the first thing to throw is the indexer on this line, not the accessor.
        ''' </summary>
        Public Property CodComRes() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.CodComResColumn), Me.dt740_001.CodComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.CodComResColumn), Value, Me.dt740_001.CodComResColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.PrgForn "

        ''' <summary>
        ''' PrgForn and PrgForn_IRAP are stored in separate columns. Writing one leaves the other
        ''' unchanged, and nothing in these properties keeps the two in step.
        ''' </summary>
        Public Property PrgForn() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.PrgFornColumn), Me.dt740_001.PrgFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.PrgFornColumn), Value, Me.dt740_001.PrgFornColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.CodAnag "

        ''' <summary>
        ''' This is a plain text property. The value written is passed unchanged to SetField, and no
        ''' test or conversion happens here.
        ''' </summary>
        Public Property CodAnag() As String
            Get
                Return GetFieldString(Me(Me.dt740_001.CodAnagColumn), Me.dt740_001.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_001.CodAnagColumn), Value, Me.dt740_001.CodAnagColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.TipoDich "

        ''' <summary>
        ''' Read as a short integer. The setter checks the value against the allowed list, unlike
        ''' TipoDich_IRAP.
        ''' </summary>
        Public Property TipoDich() As Int16
            Get
                ' The allowed-list test lives only in the setter, so reading performs no check. A
                ' value outside 0 to 5 that is already in the column, for instance one written
                ' through TipoDichColumn directly, is passed to GetFieldShort without any message.
                Return GetFieldShort(Me(Me.dt740_001.TipoDichColumn), Me.dt740_001.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This is a substring test of the value's text against the list. For example, 3
                ' gives "3", which is found, so there is no message. 7 gives "7", which is not
                ' found. 12 gives "12", which is not a substring because the digits are separated
                ' by "|". -1 gives "-1", which is not found. In effect only 0 to 5 pass without a
                ' message.
                If (Not "0|1|2|3|4|5".Contains(Value.ToString)) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella 740_001", Value.ToString))
                ' The value is stored whether or not the check above showed a message, so values
                ' outside 0 to 5 still reach the column.
                SetField(Me(Me.dt740_001.TipoDichColumn), Value, Me.dt740_001.TipoDichColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.TipoDich_IRAP "

        ''' <summary>
        ''' Any Int16 is written unchanged. This setter has no allowed-value check.
        ''' </summary>
        Public Property TipoDich_IRAP() As Int16
            Get
                ' This getter reads a separate column from TipoDich through the same GetFieldShort
                ' helper. The two properties can therefore return different numbers for the same
                ' row.
                Return GetFieldShort(Me(Me.dt740_001.TipoDich_IRAPColumn), Me.dt740_001.TipoDich_IRAPColumn.ColumnName)

            End Get
            Set(ByVal Value As Int16)
                ' Example: 12 is written straight to the column here with no message. Given to
                ' TipoDich, the same 12 would first show the message and then be written as well.
                SetField(Me(Me.dt740_001.TipoDich_IRAPColumn), Value, Me.dt740_001.TipoDich_IRAPColumn.ColumnName)
            End Set
        End Property
#End Region

#Region " 740_001.PrgForn_IRAP "

        Public Property PrgForn_IRAP() As String
            Get
                ' This property reads PrgForn_IRAPColumn, not PrgFornColumn. A caller that mixes
                ' the two up gets the other column's text without any error.
                Return GetFieldString(Me(Me.dt740_001.PrgForn_IRAPColumn), Me.dt740_001.PrgForn_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value goes to SetField together with the current stored object and the
                ' column name, exactly as in the other String properties of this row. There is no
                ' check that ties this value to TipoDich_IRAP.
                SetField(Me(Me.dt740_001.PrgForn_IRAPColumn), Value, Me.dt740_001.PrgForn_IRAPColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class

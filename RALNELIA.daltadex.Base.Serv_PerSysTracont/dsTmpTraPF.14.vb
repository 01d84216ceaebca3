Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTmpTraPF
    Inherits DataSetBase

    Partial Public Class X804RFDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each Column property returns the table's DataColumn for one field. The row indexes
        ''' through these, and they are the arguments to pass to the Ext* metadata properties.
        ''' </summary>
        Public ReadOnly Property X804_RimFinMerci_MinColumn() As System.Data.DataColumn
            Get
                ' The getter returns a field cached on the table instead of looking the column up
                ' in Columns by name, so each call is a plain field read. The row properties fetch
                ' their column through getters like this one on every read and write, which keeps
                ' the lookup cheap when whole rows are filled or scanned.
                Return Me.dcX804_RimFinMerci_Min
            End Get
        End Property

        Public ReadOnly Property X804_CostiMatPrimeColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_CostiMatPrime
            End Get
        End Property

        Public ReadOnly Property X804_CostiProdServColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_CostiProdServ
            End Get
        End Property

        ''' <summary>
        ''' Filler columns have their own getter like every other field, so their ExtLenCampoOrg and
        ''' ExtTipoCampoOrg values can be read the same way as those of the named data columns.
        ''' </summary>
        Public ReadOnly Property X804_Filler05Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler05
            End Get
        End Property

        Public ReadOnly Property X804_AltriCostiServColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltriCostiServ
            End Get
        End Property

        Public ReadOnly Property X804_LeasingBeniMobColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_LeasingBeniMob
            End Get
        End Property

        Public ReadOnly Property X804_GodBMobNoFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_GodBMobNoFin
            End Get
        End Property

        Public ReadOnly Property X804_CanoniB_StrumColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_CanoniB_Strum
            End Get
        End Property

        Public ReadOnly Property X804_Filler06Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler06
            End Get
        End Property

        Public ReadOnly Property X804_AltriCostiGodBeniColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltriCostiGodBeni
            End Get
        End Property

        Public ReadOnly Property X804_AltreSpProfEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltreSpProfEst
            End Get
        End Property

        Public ReadOnly Property X804_Filler07Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler07
            End Get
        End Property

        Public ReadOnly Property X804_AltreSpCoCoCoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltreSpCoCoCo
            End Get
        End Property

        Public ReadOnly Property X804_AltreSpLavDipColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltreSpLavDip
            End Get
        End Property

        Public ReadOnly Property X804_AmmBeniStrumColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AmmBeniStrum
            End Get
        End Property

        Public ReadOnly Property X804_SpBeni516EuroColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_SpBeni516Euro
            End Get
        End Property

        Public ReadOnly Property X804_AltreQuoteAmmColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltreQuoteAmm
            End Get
        End Property

        Public ReadOnly Property X804_AccantonamentiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_Accantonamenti
            End Get
        End Property

        Public ReadOnly Property X804_Filler08Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler08
            End Get
        End Property

        Public ReadOnly Property X804_AssSoloLavoroColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AssSoloLavoro
            End Get
        End Property

        Public ReadOnly Property X804_TrasferimentiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_Trasferimenti
            End Get
        End Property

        Public ReadOnly Property X804_MinusvalenzeF23Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_MinusvalenzeF23
            End Get
        End Property

        Public ReadOnly Property X804_AccTFRFondiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AccTFRFondi
            End Get
        End Property

        Public ReadOnly Property X804_ImpIndirEsCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_ImpIndirEsCorr
            End Get
        End Property

        Public ReadOnly Property X804_ErogLibDaContabColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_ErogLibDaContab
            End Get
        End Property

        Public ReadOnly Property X804_CostiEsCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_CostiEsCorr
            End Get
        End Property

        Public ReadOnly Property X804_AltriCompNegColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltriCompNeg
            End Get
        End Property

        Public ReadOnly Property X804_AltroGestFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltroGestFin
            End Get
        End Property

        Public ReadOnly Property X804_AltriIntOneriFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltriIntOneriFin
            End Get
        End Property

        Public ReadOnly Property X804_Filler09Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler09
            End Get
        End Property

        Public ReadOnly Property X804_BeniLocFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_BeniLocFin
            End Get
        End Property

        Public ReadOnly Property X804_AltriBeniStrumColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltriBeniStrum
            End Get
        End Property

        Public ReadOnly Property X804_EsenteIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_EsenteIva
            End Get
        End Property

        Public ReadOnly Property X804_VolAffColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_VolAff
            End Get
        End Property

        Public ReadOnly Property X804_F32_StudiBColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_F32_StudiB
            End Get
        End Property

        Public ReadOnly Property X804_AltreOpColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltreOp
            End Get
        End Property

        Public ReadOnly Property X804_IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_Iva
            End Get
        End Property

        Public ReadOnly Property X804_SplitPaymentColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_SplitPayment
            End Get
        End Property

        Public ReadOnly Property X804_IvaDiCuiAnniPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_IvaDiCuiAnniPrec
            End Get
        End Property

        Public ReadOnly Property X804_IvaDiCuiAnnoCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_IvaDiCuiAnnoCorr
            End Get
        End Property

        Public ReadOnly Property X804_IvaIntrattenimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_IvaIntrattenimento
            End Get
        End Property

        Public ReadOnly Property X804_F35_StudiCColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_F35_StudiC
            End Get
        End Property

        Public ReadOnly Property X804_AltraIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltraIva
            End Get
        End Property

        Public ReadOnly Property X804_VarAumVal41Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarAumVal41
            End Get
        End Property

        Public ReadOnly Property X804_VarAumVal62Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarAumVal62
            End Get
        End Property

        Public ReadOnly Property X804_VarAumVal63Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarAumVal63
            End Get
        End Property

        Public ReadOnly Property X804_VarAumVal66Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarAumVal66
            End Get
        End Property

        Public ReadOnly Property X804_DocumentazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_Documentazione
            End Get
        End Property

        Public ReadOnly Property X804_NaviRegistroIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_NaviRegistroInt
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal21Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal21
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal71Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal71
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal75Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal75
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal76Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal76
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal77Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal77
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal79Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal79
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal80Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal80
            End Get
        End Property

        Public ReadOnly Property X804_RicVendPrestColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_RicVendPrest
            End Get
        End Property

        Public ReadOnly Property X804_AltriRicProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_AltriRicProv
            End Get
        End Property

        Public ReadOnly Property X804_VarAumVal68Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarAumVal68
            End Get
        End Property

        Public ReadOnly Property X804_FlagCassaColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_FlagCassa
            End Get
        End Property

        Public ReadOnly Property X804_CompPosZ901Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_CompPosZ901
            End Get
        End Property

        Public ReadOnly Property X804_CompPosZ902Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_CompPosZ902
            End Get
        End Property

        Public ReadOnly Property X804_CompPosZ903Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_CompPosZ903
            End Get
        End Property

        Public ReadOnly Property X804_CompPosZ904Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_CompPosZ904
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal81Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal81
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal82Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal82
            End Get
        End Property

        Public ReadOnly Property X804_Filler10Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler10
            End Get
        End Property

        Public ReadOnly Property X804_Filler11Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler11
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal85Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal85
            End Get
        End Property

        Public ReadOnly Property X804_VarAumVal67Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarAumVal67
            End Get
        End Property

        Public ReadOnly Property X804_VarAumVal69Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarAumVal69
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal29Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal29
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal86Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal86
            End Get
        End Property

        Public ReadOnly Property X804_VarDimVal89Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_VarDimVal89
            End Get
        End Property

        Public ReadOnly Property X804_PlusvDedCessAzColumn() As System.Data.DataColumn
            Get
                Return Me.dcX804_PlusvDedCessAz
            End Get
        End Property

        Public ReadOnly Property X804_Filler14Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler14
            End Get
        End Property

        Public ReadOnly Property X804_Filler15Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler15
            End Get
        End Property

        Public ReadOnly Property X804_Filler16Column() As System.Data.DataColumn
            Get
                Return Me.dcX804_Filler16
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count. It includes rows in any state that are still in the
                ' collection.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default makes table(i) shorthand for table.Item(i). After RemoveX804RFRow, later rows
        ''' move down one place, so an index taken before the removal can point at a different row
        ''' afterwards.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X804RFRow
            Get
                ' The index is zero-based. Rows(index) throws IndexOutOfRangeException outside the
                ' range 0 to Count - 1.
                Return CType(Me.Rows(index), X804RFRow)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The cast throws InvalidCastException if the base Clone returns an object of another
            ' type. A change in how the base builds the copy therefore fails here, not later at a
            ' column property.
            Dim cln As X804RFDataTable = CType(MyBase.Clone, X804RFDataTable)
            ' MyBase.Clone copies only the schema, as a new instance of this typed table. InitVars
            ' runs on the copy before it is returned, so the column properties can be used on it.
            cln.InitVars()
            ' The declared return type is DataTable, so a caller must cast the copy back to
            ' X804RFDataTable before it can use Count, Item or the column properties.
            Return cln
        End Function

        ''' <summary>
        ''' A row from here has the table's schema but is not counted by Count, not reachable
        ''' through Item and not yielded by GetEnumerator until AddX804RFRow puts it into Rows.
        ''' </summary>
        Public Function NewX804RFRow() As X804RFRow
            ' The cast holds because NewRow goes through NewRowFromBuilder. The new row is
            ' detached until it is passed to AddX804RFRow.
            Return CType(Me.NewRow, X804RFRow)
        End Function

        ''' <summary>
        ''' The row must be in this table's Rows at the time of the call. A row from another table,
        ''' or one already removed, makes Rows.Remove raise an exception instead of being ignored.
        ''' </summary>
        Public Sub RemoveX804RFRow(ByVal row As X804RFRow)
            ' Rows.Remove takes the row out of the collection immediately, without leaving it
            ' marked as Deleted. A later update will not see it as a deletion.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add appends at the end and sets the row state to Added, so right after this call
        ''' Item(Count - 1) returns the same row.
        ''' </summary>
        Public Sub AddX804RFRow(ByVal row As X804RFRow)
            ' The row should come from this table's NewX804RFRow and still be detached. Rows.Add
            ' throws if the row already belongs to a table.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator walks Rows in index order, the same order that Item uses, so a For Each
        ''' and a loop from 0 to Count - 1 visit the rows in the same sequence.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Rows are yielded as Object. A For Each loop with an X804RFRow variable casts each
            ' one.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes every row this table creates an X804RFRow. The casts in Item and
            ' NewX804RFRow depend on it.
            Return New X804RFRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds arrays of rows, so those arrays hold
            ' X804RFRow elements.
            Return GetType(X804RFRow)
        End Function

        ''' <summary>
        ''' No check is made that dc belongs to this table. The property reads only dc's own
        ''' ExtendedProperties, so it works for a column of any table, and a dc of Nothing fails
        ''' with NullReferenceException before any lookup.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' A column without this key yields Nothing, which CType turns into 0 instead of
                ' raising. The same applies to ExtLenCampoOrg, ExtLenDec and ExtTipoValidita.
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"), Integer)
            End Get
        End Property

        ''' <summary>
        ''' Under Option Strict Off, stored text that is a number, such as "16", converts to 16.
        ''' Text that is not a number makes CType throw InvalidCastException, and nothing here turns
        ''' that into 0.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' The length is read from the column's metadata. It is separate from the fixed
                ' Left lengths used by the row setters.
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"), Integer)
            End Get
        End Property

        ''' <summary>
        ''' A missing key reads as 0 here as well, so a column without this key cannot be told apart
        ''' from one that declares zero decimals.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenDec"), Integer)
            End Get
        End Property

        ''' <summary>
        ''' The Integer found in the metadata is returned as it is. Its value is not checked against
        ''' any list of codes here.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"), Integer)
            End Get
        End Property

        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' This is a fixed constant. It is not computed from the columns' ExtLenCampoOrg
                ' values, so it does not follow changes to them.
                Return 3148
            End Get
        End Property

        ''' <summary>
        ''' A value of another type is converted, not rejected. Under Option Strict Off, an Integer
        ''' 5 stored under this key comes back as the string "5".
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' Returns Nothing when the column has no description key.
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"), String)
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X804RFRow
        Inherits DataRow

        ''' <summary>
        ''' Friend keeps code outside this assembly from building rows directly. Such code gets rows
        ''' from NewX804RFRow, which reaches this constructor through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New must run first: it attaches the row to the builder's table, and Me.Table
            ' has no value until that call has returned.
            MyBase.New(rb)
            ' Rows of this type are created only through X804RFDataTable.NewRowFromBuilder, so the
            ' cast of Me.Table holds. The typed table is cached for the column lookups in every
            ' property.
            Me.dtX804RF = CType(Me.Table, X804RFDataTable)
        End Sub


        ''' <summary>
        ''' Every property below follows one pattern. The getter reads through the DataRow indexer
        ''' and maps DBNull to an empty value of its type, and the setter maps that same empty value
        ''' back to DBNull. Each assignment goes through the indexer, so it raises the table's
        ''' ColumnChanging and ColumnChanged events and moves an Unchanged attached row to Modified
        ''' when no edit is open. A column that forbids nulls rejects the clearing branch with
        ''' NoNullAllowedException.
        ''' </summary>
        Public Property X804_DB7402023TCO() As String
            Get
                Try
                    ' Under Option Strict Off, CType converts a stored value that is not a string
                    ' into text instead of throwing, so a stored Integer 7 reads as "7". Only
                    ' DBNull, and values with no conversion to String, reach the Catch.
                    Return CType(Me(Me.dtX804RF.X804_DB7402023TCOColumn), String)
                Catch e As InvalidCastException
                    ' Casting DBNull to String throws InvalidCastException, so a cleared field
                    ' reads back as "", the same value the setter turns into DBNull. Other
                    ' exceptions, such as reading a deleted or detached row, still propagate.
                    Return ""
                End Try
            End Get
            Set(Value As String)
                ' In VB string comparison Nothing equals "", so both null and empty input clear
                ' the field to DBNull. Any other value is stored whole, or cut to the field's
                ' length.
                If (Value = "") Then
                    ' The clearing branch writes DBNull, not "". A field set to "" or Nothing is
                    ' therefore null in the table and in any data later written from it.
                    Me(Me.dtX804RF.X804_DB7402023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DB7402023TCOColumn) = Microsoft.VisualBasic.Left(Value, 0)
                End If
            End Set
        End Property

        Public Property X804_FLAG() As String
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                ' A single space is not equal to "", so " " is kept as a one-character value and
                ' is not cleared. Only Nothing and the zero-length string take the DBNull branch.
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left keeps only the first character, so "YES" is stored as "Y", and a
                    ' one-character input is stored as it is.
                    Me(Me.dtX804RF.X804_FLAGColumn) = Microsoft.VisualBasic.Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X804_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' At most 2 characters. "ABC" is stored as "AB", and "A" is stored unchanged,
                    ' with no padding up to the full length.
                    Me(Me.dtX804RF.X804_ChiaveColumn) = Microsoft.VisualBasic.Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X804_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most 16 characters. A 20-character value keeps its first 16,
                    ' and a 10-character value is stored unchanged.
                    Me(Me.dtX804RF.X804_CodFisColumn) = Microsoft.VisualBasic.Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X804_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_SubInsColumn) = System.Convert.DBNull
                Else
                    ' At most 1 character, as for X804_FLAG. The rest of a longer value is dropped
                    ' without notice.
                    Me(Me.dtX804RF.X804_SubInsColumn) = Microsoft.VisualBasic.Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X804_ImpDal() As Date
            Get
                Try
                    ' A stored Date comes back as it is, with any time of day it carries. The
                    ' getter does not cut the value to a whole day.
                    Return CType(Me(Me.dtX804RF.X804_ImpDalColumn), Date)
                Catch e As InvalidCastException
                    ' Same as reading a null: the no-date value Date.MinValue.
                    Return New Date(0)
                End Try
            End Get
            Set(Value As Date)
                ' New Date(0) is zero ticks, the same as Date.MinValue. It means "no date": the
                ' setter stores it as DBNull, and the getter returns it for a null field.
                If (Value = New Date(0)) Then
                    ' The comparison uses the whole value. A date one tick above Date.MinValue is
                    ' stored, not cleared, and reads back as that same date.
                    Me(Me.dtX804RF.X804_ImpDalColumn) = System.Convert.DBNull
                Else
                    ' The setter itself neither strips a time of day nor checks a range. The value
                    ' goes to the indexer as given.
                    Me(Me.dtX804RF.X804_ImpDalColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_ImpAl() As Date
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_ImpAlColumn), Date)
                Catch e As InvalidCastException
                    ' A null end date reads as Date.MinValue. Callers comparing ImpDal and ImpAl
                    ' should treat it as absent, not as an early date.
                    Return New Date(0)
                End Try
            End Get
            Set(Value As Date)
                ' Date.MinValue clears the field; any other date is stored as given.
                If (Value = New Date(0)) Then
                    Me(Me.dtX804RF.X804_ImpAlColumn) = System.Convert.DBNull
                Else
                    ' No check ties this value to X804_ImpDal. An end date earlier than the start
                    ' date is stored without complaint.
                    Me(Me.dtX804RF.X804_ImpAlColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    ' Any InvalidCastException, not only DBNull, reads as False.
                    Return False
                End Try
            End Get
            Set(Value As Boolean)
                ' False is stored as DBNull, and DBNull reads back as False. Once written, an
                ' explicit False and a never-set flag look the same in the table.
                If (Value = False) Then
                    Me(Me.dtX804RF.X804_SimulazioneColumn) = System.Convert.DBNull
                Else
                    ' Value is always True on this branch, because False took the clearing branch.
                    ' This setter never writes an explicit False into the column.
                    Me(Me.dtX804RF.X804_SimulazioneColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' At most 1 character, so "AB" is stored as "A". An input that starts with a
                    ' space keeps that space as its only character.
                    Me(Me.dtX804RF.X804_TipoDichColumn) = Microsoft.VisualBasic.Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X804_RipCodif() As Boolean
            Get
                Try
                    ' Same mapping as X804_Simulazione: a null or unconvertible value reads as
                    ' False and raises no error.
                    Return CType(Me(Me.dtX804RF.X804_RipCodifColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(Value As Boolean)
                If (Value = False) Then
                    Me(Me.dtX804RF.X804_RipCodifColumn) = System.Convert.DBNull
                Else
                    ' Only True reaches this branch, so through this setter the column holds
                    ' either True or DBNull.
                    Me(Me.dtX804RF.X804_RipCodifColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_F1DesAt() As String
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_F1DesAtColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_F1DesAtColumn) = System.Convert.DBNull
                Else
                    ' At most 46 characters. A 50-character input keeps its first 46.
                    Me(Me.dtX804RF.X804_F1DesAtColumn) = Microsoft.VisualBasic.Left(Value, 46)
                End If
            End Set
        End Property

        Public Property X804_F1Codif() As String
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_F1CodifColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_F1CodifColumn) = System.Convert.DBNull
                Else
                    ' At most 6 characters. Longer input is cut, not rejected.
                    Me(Me.dtX804RF.X804_F1CodifColumn) = Microsoft.VisualBasic.Left(Value, 6)
                End If
            End Set
        End Property

        Public Property X804_TraStudi() As Boolean
            Get
                Try
                    ' A stored text of "True" converts under Option Strict Off and reads as True.
                    ' Only a value with no Boolean conversion, or DBNull, falls to False.
                    Return CType(Me(Me.dtX804RF.X804_TraStudiColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(Value As Boolean)
                If (Value = False) Then
                    Me(Me.dtX804RF.X804_TraStudiColumn) = System.Convert.DBNull
                Else
                    ' As for the other flags, only True is written, and clearing the flag leaves
                    ' DBNull.
                    Me(Me.dtX804RF.X804_TraStudiColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_CausaEsclStudi() As Decimal
            Get
                Try
                    ' A stored numeric value of another type, such as an Integer 12, converts to
                    ' 12D under Option Strict Off. Only DBNull, or a value with no numeric
                    ' conversion, reaches the Catch.
                    Return CType(Me(Me.dtX804RF.X804_CausaEsclStudiColumn), Decimal)
                Catch e As InvalidCastException
                    ' A null field reads as 0, the same value the setter stores as DBNull.
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(Value As Decimal)
                ' Zero is stored as DBNull, and a null field reads back as 0. A real zero and a
                ' missing value cannot be told apart after the write.
                If (Value = CType(0, Decimal)) Then
                    Me(Me.dtX804RF.X804_CausaEsclStudiColumn) = System.Convert.DBNull
                Else
                    ' Decimal equality ignores scale, so 0.00D equals 0 and is cleared as well.
                    ' Any nonzero value, negative ones included, is stored unchanged, so -3.5
                    ' stays -3.5.
                    Me(Me.dtX804RF.X804_CausaEsclStudiColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_VarAttF() As Boolean
            Get
                Try
                    ' Reads False both for a null field and for any value that cannot become a
                    ' Boolean, so a False here does not prove the field was ever set.
                    Return CType(Me(Me.dtX804RF.X804_VarAttFColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(Value As Boolean)
                If (Value = False) Then
                    Me(Me.dtX804RF.X804_VarAttFColumn) = System.Convert.DBNull
                Else
                    ' Only True reaches this branch. Writing False clears the field instead of
                    ' storing False.
                    Me(Me.dtX804RF.X804_VarAttFColumn) = Value
                End If
            End Set
        End Property

        Public Property X804_CodCom() As String
            Get
                Try
                    ' A null field reads as "", the same value that clears it, so the getter
                    ' cannot show whether the field was cleared or never set.
                    Return CType(Me(Me.dtX804RF.X804_CodComColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_CodComColumn) = System.Convert.DBNull
                Else
                    ' At most 4 characters. Longer input is cut, not rejected.
                    Me(Me.dtX804RF.X804_CodComColumn) = Microsoft.VisualBasic.Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X804_ComAt() As String
            Get
                Try
                    Return CType(Me(Me.dtX804RF.X804_ComAtColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_ComAtColumn) = System.Convert.DBNull
                Else
                    ' At most 28 characters. Longer input is cut, not rejected.
                    Me(Me.dtX804RF.X804_ComAtColumn) = Microsoft.VisualBasic.Left(Value, 28)
                End If
            End Set
        End Property

        Public Property X804_IndAt() As String
            Get
                Try
                    ' A value longer than 30 characters can only be in the field if it was written
                    ' through the indexer rather than this setter. The getter returns it uncut.
                    Return CType(Me(Me.dtX804RF.X804_IndAtColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_IndAtColumn) = System.Convert.DBNull
                Else
                    ' At most 30 characters. Longer input is cut, not rejected.
                    Me(Me.dtX804RF.X804_IndAtColumn) = Microsoft.VisualBasic.Left(Value, 30)
                End If
            End Set
        End Property

        Public Property X804_CapAt() As String
            Get
                Try
                    ' Returns the stored text as it is. Leading zeros in a stored value such as
                    ' "00100" are kept, because the column is read as a String, not a number.
                    Return CType(Me(Me.dtX804RF.X804_CapAtColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If (Value = "") Then
                    Me(Me.dtX804RF.X804_CapAtColumn) = System.Convert.DBNull
                Else
                    ' At most 5 characters. A 7-character input keeps its first 5.
                    Me(Me.dtX804RF.X804_CapAtColumn) = Microsoft.VisualBasic.Left(Value, 5)
                End If
            End Set
        End Property

    End Class

End Class

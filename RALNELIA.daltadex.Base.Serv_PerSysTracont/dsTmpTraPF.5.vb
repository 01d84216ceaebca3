' Defines a typed table for the dataset, plus the typed row class that goes with it, in the manner
' of a generated strongly typed DataSet. The table exposes each column through a property that
' returns a cached DataColumn field. It creates its rows through NewRowFromBuilder, so every row
' it produces is an X802RERow. Each row keeps a reference to its owning table and reads and writes
' its cells through those column properties. Empty strings, the default Date, zero Decimals and
' False Booleans are stored as DBNull, and read back from DBNull as those same defaults. The Ext*
' properties read per-column metadata from the ExtendedProperties of each DataColumn.
Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X802REDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Every ...Column property follows this pattern: it hands back the DataColumn kept in a
        ''' matching dc field of this table, and does not look the column up by name. The row
        ''' properties index cells through these accessors. A property therefore returns whatever
        ''' its field holds, including Nothing if the field has not been assigned for this instance.
        ''' </summary>
        Public ReadOnly Property X802_DB7402023TCOColumn() As DataColumn
            Get
                Return Me.dcX802_DB7402023TCO
            End Get
        End Property

        Public ReadOnly Property X802_FLAGColumn() As DataColumn
            Get
                Return Me.dcX802_FLAG
            End Get
        End Property

        Public ReadOnly Property X802_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX802_Chiave
            End Get
        End Property

        Public ReadOnly Property X802_CodFisColumn() As DataColumn
            Get
                Return Me.dcX802_CodFis
            End Get
        End Property

        Public ReadOnly Property X802_SubInsColumn() As DataColumn
            Get
                Return Me.dcX802_SubIns
            End Get
        End Property

        Public ReadOnly Property X802_ImpDalColumn() As DataColumn
            Get
                Return Me.dcX802_ImpDal
            End Get
        End Property

        Public ReadOnly Property X802_ImpAlColumn() As DataColumn
            Get
                Return Me.dcX802_ImpAl
            End Get
        End Property

        Public ReadOnly Property X802_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX802_Simulazione
            End Get
        End Property

        Public ReadOnly Property X802_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX802_TipoDich
            End Get
        End Property

        Public ReadOnly Property X802_RipCodifColumn() As DataColumn
            Get
                Return Me.dcX802_RipCodif
            End Get
        End Property

        Public ReadOnly Property X802_E1DesAtColumn() As DataColumn
            Get
                Return Me.dcX802_E1DesAt
            End Get
        End Property

        Public ReadOnly Property X802_E1CodifColumn() As DataColumn
            Get
                Return Me.dcX802_E1Codif
            End Get
        End Property

        Public ReadOnly Property X802_TraStudiColumn() As DataColumn
            Get
                Return Me.dcX802_TraStudi
            End Get
        End Property

        Public ReadOnly Property X802_E1CauseStuColumn() As DataColumn
            Get
                Return Me.dcX802_E1CauseStu
            End Get
        End Property

        Public ReadOnly Property X802_VarAttEColumn() As DataColumn
            Get
                Return Me.dcX802_VarAttE
            End Get
        End Property

        Public ReadOnly Property X802_CodComAtColumn() As DataColumn
            Get
                Return Me.dcX802_CodComAt
            End Get
        End Property

        Public ReadOnly Property X802_ComAtColumn() As DataColumn
            Get
                Return Me.dcX802_ComAt
            End Get
        End Property

        Public ReadOnly Property X802_IndAtColumn() As DataColumn
            Get
                Return Me.dcX802_IndAt
            End Get
        End Property

        Public ReadOnly Property X802_CapAtColumn() As DataColumn
            Get
                Return Me.dcX802_CapAt
            End Get
        End Property

        Public ReadOnly Property X802_ProAtColumn() As DataColumn
            Get
                Return Me.dcX802_ProAt
            End Get
        End Property

        Public ReadOnly Property X802_DatCessAttColumn() As DataColumn
            Get
                Return Me.dcX802_DatCessAtt
            End Get
        End Property

        Public ReadOnly Property X802_ContrMinColumn() As DataColumn
            Get
                Return Me.dcX802_ContrMin
            End Get
        End Property

        Public ReadOnly Property X802_E2RedColumn() As DataColumn
            Get
                Return Me.dcX802_E2Red
            End Get
        End Property

        Public ReadOnly Property X802_E2Column() As DataColumn
            Get
                Return Me.dcX802_E2
            End Get
        End Property

        Public ReadOnly Property X802_E3Column() As DataColumn
            Get
                Return Me.dcX802_E3
            End Get
        End Property

        Public ReadOnly Property X802_E4Column() As DataColumn
            Get
                Return Me.dcX802_E4
            End Get
        End Property

        Public ReadOnly Property X802_E5AltroColumn() As DataColumn
            Get
                Return Me.dcX802_E5Altro
            End Get
        End Property

        Public ReadOnly Property X802_E7QuoteAmmColumn() As DataColumn
            Get
                Return Me.dcX802_E7QuoteAmm
            End Get
        End Property

        ''' <summary>
        ''' The Filler columns are exposed like any other column. Nothing in this table gives them
        ''' special handling.
        ''' </summary>
        Public ReadOnly Property X802_Filler01Column() As DataColumn
            Get
                Return Me.dcX802_Filler01
            End Get
        End Property

        Public ReadOnly Property X802_Filler02Column() As DataColumn
            Get
                Return Me.dcX802_Filler02
            End Get
        End Property

        Public ReadOnly Property X802_E7MaggColumn() As DataColumn
            Get
                Return Me.dcX802_E7Magg
            End Get
        End Property

        Public ReadOnly Property X802_E7Magg_29Column() As DataColumn
            Get
                Return Me.dcX802_E7Magg_29
            End Get
        End Property

        Public ReadOnly Property X802_E8OneriColumn() As DataColumn
            Get
                Return Me.dcX802_E8Oneri
            End Get
        End Property

        Public ReadOnly Property X802_E8MaggColumn() As DataColumn
            Get
                Return Me.dcX802_E8Magg
            End Get
        End Property

        Public ReadOnly Property X802_E8Magg_29Column() As DataColumn
            Get
                Return Me.dcX802_E8Magg_29
            End Get
        End Property

        Public ReadOnly Property X802_E9Column() As DataColumn
            Get
                Return Me.dcX802_E9
            End Get
        End Property

        Public ReadOnly Property X802_E10AltreSpeColumn() As DataColumn
            Get
                Return Me.dcX802_E10AltreSpe
            End Get
        End Property

        Public ReadOnly Property X802_E10DiCuiBeniColumn() As DataColumn
            Get
                Return Me.dcX802_E10DiCuiBeni
            End Get
        End Property

        Public ReadOnly Property X802_E11Column() As DataColumn
            Get
                Return Me.dcX802_E11
            End Get
        End Property

        Public ReadOnly Property X802_E11CoCoCoColumn() As DataColumn
            Get
                Return Me.dcX802_E11CoCoCo
            End Get
        End Property

        Public ReadOnly Property X802_Filler08Column() As DataColumn
            Get
                Return Me.dcX802_Filler08
            End Get
        End Property

        Public ReadOnly Property X802_E12Column() As DataColumn
            Get
                Return Me.dcX802_E12
            End Get
        End Property

        Public ReadOnly Property X802_Filler09Column() As DataColumn
            Get
                Return Me.dcX802_Filler09
            End Get
        End Property

        Public ReadOnly Property X802_E13Column() As DataColumn
            Get
                Return Me.dcX802_E13
            End Get
        End Property

        Public ReadOnly Property X802_E14Column() As DataColumn
            Get
                Return Me.dcX802_E14
            End Get
        End Property

        Public ReadOnly Property X802_E15AltreColumn() As DataColumn
            Get
                Return Me.dcX802_E15Altre
            End Get
        End Property

        Public ReadOnly Property X802_E15SpeseAddColumn() As DataColumn
            Get
                Return Me.dcX802_E15SpeseAdd
            End Get
        End Property

        Public ReadOnly Property X802_E16DiCuiColumn() As DataColumn
            Get
                Return Me.dcX802_E16DiCui
            End Get
        End Property

        Public ReadOnly Property X802_E16AltreColumn() As DataColumn
            Get
                Return Me.dcX802_E16Altre
            End Get
        End Property

        Public ReadOnly Property X802_E17DiCuiColumn() As DataColumn
            Get
                Return Me.dcX802_E17DiCui
            End Get
        End Property

        Public ReadOnly Property X802_E17AltreSpeFormColumn() As DataColumn
            Get
                Return Me.dcX802_E17AltreSpeForm
            End Get
        End Property

        Public ReadOnly Property X802_E17AltreColumn() As DataColumn
            Get
                Return Me.dcX802_E17Altre
            End Get
        End Property

        Public ReadOnly Property X802_E18Column() As DataColumn
            Get
                Return Me.dcX802_E18
            End Get
        End Property

        Public ReadOnly Property X802_E19DivColumn() As DataColumn
            Get
                Return Me.dcX802_E19Div
            End Get
        End Property

        Public ReadOnly Property X802_Filler03Column() As DataColumn
            Get
                Return Me.dcX802_Filler03
            End Get
        End Property

        Public ReadOnly Property X802_E19CostiColumn() As DataColumn
            Get
                Return Me.dcX802_E19Costi
            End Get
        End Property

        Public ReadOnly Property X802_E19AltriColumn() As DataColumn
            Get
                Return Me.dcX802_E19Altri
            End Get
        End Property

        Public ReadOnly Property X802_E19c3Column() As DataColumn
            Get
                Return Me.dcX802_E19c3
            End Get
        End Property

        Public ReadOnly Property X802_E26Column() As DataColumn
            Get
                Return Me.dcX802_E26
            End Get
        End Property

        ''' <summary>
        ''' The GGCalc and GGPeriodo pairs run over the suffixes 17 to 21, while the Cos5 and Spe5
        ''' columns further down run from 17 to 22. Code that walks these columns by suffix must not
        ''' assume that all of the groups share the same range.
        ''' </summary>
        Public ReadOnly Property X802_C_TipoTrasColumn() As DataColumn
            Get
                Return Me.dcX802_C_TipoTras
            End Get
        End Property

        Public ReadOnly Property X802_C_GGCalc_17Column() As DataColumn
            Get
                Return Me.dcX802_C_GGCalc_17
            End Get
        End Property

        Public ReadOnly Property X802_C_GGPeriodo_17Column() As DataColumn
            Get
                Return Me.dcX802_C_GGPeriodo_17
            End Get
        End Property

        Public ReadOnly Property X802_C_GGCalc_18Column() As DataColumn
            Get
                Return Me.dcX802_C_GGCalc_18
            End Get
        End Property

        Public ReadOnly Property X802_C_GGPeriodo_18Column() As DataColumn
            Get
                Return Me.dcX802_C_GGPeriodo_18
            End Get
        End Property

        Public ReadOnly Property X802_C_GGCalc_19Column() As DataColumn
            Get
                Return Me.dcX802_C_GGCalc_19
            End Get
        End Property

        Public ReadOnly Property X802_C_GGPeriodo_19Column() As DataColumn
            Get
                Return Me.dcX802_C_GGPeriodo_19
            End Get
        End Property

        Public ReadOnly Property X802_C_GGCalc_20Column() As DataColumn
            Get
                Return Me.dcX802_C_GGCalc_20
            End Get
        End Property

        Public ReadOnly Property X802_C_GGPeriodo_20Column() As DataColumn
            Get
                Return Me.dcX802_C_GGPeriodo_20
            End Get
        End Property

        Public ReadOnly Property X802_C_GGCalc_21Column() As DataColumn
            Get
                Return Me.dcX802_C_GGCalc_21
            End Get
        End Property

        Public ReadOnly Property X802_C_GGPeriodo_21Column() As DataColumn
            Get
                Return Me.dcX802_C_GGPeriodo_21
            End Get
        End Property

        Public ReadOnly Property X802_C_Cos5_17Column() As DataColumn
            Get
                Return Me.dcX802_C_Cos5_17
            End Get
        End Property

        Public ReadOnly Property X802_C_Cos5_18Column() As DataColumn
            Get
                Return Me.dcX802_C_Cos5_18
            End Get
        End Property

        Public ReadOnly Property X802_C_Cos5_19Column() As DataColumn
            Get
                Return Me.dcX802_C_Cos5_19
            End Get
        End Property

        Public ReadOnly Property X802_C_Cos5_20Column() As DataColumn
            Get
                Return Me.dcX802_C_Cos5_20
            End Get
        End Property

        Public ReadOnly Property X802_C_Cos5_21Column() As DataColumn
            Get
                Return Me.dcX802_C_Cos5_21
            End Get
        End Property

        Public ReadOnly Property X802_C_Cos5_22Column() As DataColumn
            Get
                Return Me.dcX802_C_Cos5_22
            End Get
        End Property

        Public ReadOnly Property X802_C_Spe5_17Column() As DataColumn
            Get
                Return Me.dcX802_C_Spe5_17
            End Get
        End Property

        Public ReadOnly Property X802_C_Spe5_18Column() As DataColumn
            Get
                Return Me.dcX802_C_Spe5_18
            End Get
        End Property

        Public ReadOnly Property X802_C_Spe5_19Column() As DataColumn
            Get
                Return Me.dcX802_C_Spe5_19
            End Get
        End Property

        Public ReadOnly Property X802_C_Spe5_20Column() As DataColumn
            Get
                Return Me.dcX802_C_Spe5_20
            End Get
        End Property

        Public ReadOnly Property X802_C_Spe5_21Column() As DataColumn
            Get
                Return Me.dcX802_C_Spe5_21
            End Get
        End Property

        Public ReadOnly Property X802_C_Spe5_22Column() As DataColumn
            Get
                Return Me.dcX802_C_Spe5_22
            End Get
        End Property

        ''' <summary>
        ''' The S25 and S26 groups each have four columns that alternate Num and Imp (c1Num, c2Imp,
        ''' c3Num, c4Imp). Keep that order if further groups are added alongside them.
        ''' </summary>
        Public ReadOnly Property X802_S25_c1NumColumn() As DataColumn
            Get
                Return Me.dcX802_S25_c1Num
            End Get
        End Property

        Public ReadOnly Property X802_S25_c2ImpColumn() As DataColumn
            Get
                Return Me.dcX802_S25_c2Imp
            End Get
        End Property

        Public ReadOnly Property X802_S25_c3NumColumn() As DataColumn
            Get
                Return Me.dcX802_S25_c3Num
            End Get
        End Property

        Public ReadOnly Property X802_S25_c4ImpColumn() As DataColumn
            Get
                Return Me.dcX802_S25_c4Imp
            End Get
        End Property

        Public ReadOnly Property X802_S26_c1NumColumn() As DataColumn
            Get
                Return Me.dcX802_S26_c1Num
            End Get
        End Property

        Public ReadOnly Property X802_S26_c2ImpColumn() As DataColumn
            Get
                Return Me.dcX802_S26_c2Imp
            End Get
        End Property

        Public ReadOnly Property X802_S26_c3NumColumn() As DataColumn
            Get
                Return Me.dcX802_S26_c3Num
            End Get
        End Property

        Public ReadOnly Property X802_S26_c4ImpColumn() As DataColumn
            Get
                Return Me.dcX802_S26_c4Imp
            End Get
        End Property

        Public ReadOnly Property X802_Filler04Column() As DataColumn
            Get
                Return Me.dcX802_Filler04
            End Get
        End Property

        Public ReadOnly Property X802_Filler05Column() As DataColumn
            Get
                Return Me.dcX802_Filler05
            End Get
        End Property

        Public ReadOnly Property X802_EsenteIvaColumn() As DataColumn
            Get
                Return Me.dcX802_EsenteIva
            End Get
        End Property

        Public ReadOnly Property X802_VolAffColumn() As DataColumn
            Get
                Return Me.dcX802_VolAff
            End Get
        End Property

        Public ReadOnly Property X802_AltreOpColumn() As DataColumn
            Get
                Return Me.dcX802_AltreOp
            End Get
        End Property

        Public ReadOnly Property X802_G17_StudiBColumn() As DataColumn
            Get
                Return Me.dcX802_G17_StudiB
            End Get
        End Property

        Public ReadOnly Property X802_IvaColumn() As DataColumn
            Get
                Return Me.dcX802_Iva
            End Get
        End Property

        Public ReadOnly Property X802_SplitPaymentColumn() As DataColumn
            Get
                Return Me.dcX802_SplitPayment
            End Get
        End Property

        Public ReadOnly Property X802_IvaDiCuiAnniPrecColumn() As DataColumn
            Get
                Return Me.dcX802_IvaDiCuiAnniPrec
            End Get
        End Property

        Public ReadOnly Property X802_IvaDiCuiAnnoCorrColumn() As DataColumn
            Get
                Return Me.dcX802_IvaDiCuiAnnoCorr
            End Get
        End Property

        Public ReadOnly Property X802_G19_StudiCColumn() As DataColumn
            Get
                Return Me.dcX802_G19_StudiC
            End Get
        End Property

        Public ReadOnly Property X802_AltraIvaColumn() As DataColumn
            Get
                Return Me.dcX802_AltraIva
            End Get
        End Property

        Public ReadOnly Property X802_Filler06Column() As DataColumn
            Get
                Return Me.dcX802_Filler06
            End Get
        End Property

        Public ReadOnly Property X802_H_ValBeniStrColumn() As DataColumn
            Get
                Return Me.dcX802_H_ValBeniStr
            End Get
        End Property

        Public ReadOnly Property X802_Filler07Column() As DataColumn
            Get
                Return Me.dcX802_Filler07
            End Get
        End Property

        ''' <summary>
        ''' Count is taken straight from Rows.Count. It therefore includes rows marked Deleted that
        ''' have not yet been removed by AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws, as DataRowCollection
        ''' does. The cast always succeeds because NewRowFromBuilder creates only X802RERow
        ''' instances. A row returned here may still be Deleted, and reading its properties would
        ''' then throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As X802RERow
            Get
                Return CType(Me.Rows(index), X802RERow)
            End Get
        End Property

        ''' <summary>
        ''' Clone copies the schema but no rows. The copy is returned only after InitVars has run on
        ''' it. The column properties read fields rather than looking columns up, so typed access on
        ''' the copy relies on that call.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' MyBase.Clone produces an instance of this same derived type, which is what makes
            ' this CType valid.
            Dim cln As X802REDataTable = CType(MyBase.Clone, X802REDataTable)
            ' Runs on the new instance, not on Me, so the copy's state is set up from the copy
            ' itself.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row that already carries this table's schema. It is not part of Rows
        ''' until it is passed to AddX802RERow, so Count does not change here.
        ''' </summary>
        Public Function NewX802RERow() As X802RERow
            Return CType(Me.NewRow, X802RERow)
        End Function

        ''' <summary>
        ''' Removes the row from Rows outright, without marking it Deleted. A removed row no longer
        ''' belongs to this table's collection.
        ''' </summary>
        Public Sub RemoveX802RERow(ByVal row As X802RERow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Appends the row to Rows. As with DataRowCollection.Add, a row that already belongs to a
        ''' table is rejected with an exception rather than moved.
        ''' </summary>
        Public Sub AddX802RERow(ByVal row As X802RERow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table itself. Each item comes back typed as Object, but each
        ''' is an X802RERow and can be cast to one.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The DataTable calls this for each new row, so every row of this table, whether from
        ''' NewRow, a load or a merge, is an X802RERow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X802RERow(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable infrastructure which row class this table uses. It must stay in step
        ''' with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X802RERow)
        End Function

        ''' <summary>
        ''' Reads the ExtTipoCampoOrg entry from the column's ExtendedProperties. If the key is
        ''' absent, CInt of Nothing gives 0. A value that cannot be converted to an Integer throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property
        ''' <summary>
        ''' Same lookup pattern, for the ExtLenCampoOrg key. A missing key yields 0, not an error.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property
        ''' <summary>
        ''' Same lookup pattern, for the ExtLenDec key, with 0 when the key is absent.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property
        ''' <summary>
        ''' Same lookup pattern, for the ExtTipoValidita key. Callers cannot tell a stored 0 from a
        ''' missing entry.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property
        ''' <summary>
        ''' Returns a fixed constant. It is not computed from the columns or rows, so adding or
        ''' changing columns does not change this value.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 937
            End Get
        End Property
        ''' <summary>
        ''' Reads ExtDescrizioneOrg from the column's ExtendedProperties. CStr of a missing entry
        ''' gives Nothing rather than an empty string, so callers should allow for Nothing.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X802RERow
        Inherits DataRow

        ''' <summary>
        ''' Only the owning table's NewRowFromBuilder creates rows, through the Friend constructor.
        ''' The table reference is cached once here, and every typed property below depends on it.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available as soon as the base constructor has run. The cast holds
            ' because this row class is created only by X802REDataTable.
            Me.dtX802RE = CType(Me.Table, X802REDataTable)
        End Sub

        ''' <summary>
        ''' Each string property reads the cell and converts it with CType. A DBNull cell fails that
        ''' conversion with InvalidCastException, so the catch turns a null cell into "". Other
        ''' exceptions, such as reading a deleted row, are not caught and pass to the caller.
        ''' </summary>
        Public Property X802_DB7402023TCO() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_DB7402023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In VB, a Nothing string compares equal to "", so both Nothing and "" store
                ' DBNull. Together with the getter, this makes empty and null one and the same
                ' state.
                If Value = "" Then
                    Me(Me.dtX802RE.X802_DB7402023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_DB7402023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This follows the same pattern as the other string properties. The setter keeps at most
        ''' the first character: "SN" is stored as "S", and "" stores DBNull.
        ''' </summary>
        Public Property X802_FLAG() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RE.X802_FLAGColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X802_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RE.X802_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most two characters and leaves shorter values whole: "ABC" is
                    ' stored as "AB", while "A" is stored as "A".
                    Me(Me.dtX802RE.X802_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X802_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RE.X802_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Values longer than 16 characters are cut silently, with no error. For
                    ' example, a 20-character input keeps only its first 16 characters.
                    Me(Me.dtX802RE.X802_CodFisColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X802_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RE.X802_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Date properties use New Date, the default value, as their empty marker. A DBNull cell
        ''' reads back as that default, because CType to Date throws InvalidCastException on DBNull.
        ''' </summary>
        Public Property X802_ImpDal() As Date
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_ImpDalColumn), Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Assigning the default Date stores DBNull, so that exact value can never be kept
                ' as a real date in this column.
                If Value = New Date Then
                    Me(Me.dtX802RE.X802_ImpDalColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_ImpDalColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as X802_ImpDal. Nothing here checks how this date relates to X802_ImpDal,
        ''' so order must be enforced elsewhere if it matters.
        ''' </summary>
        Public Property X802_ImpAl() As Date
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_ImpAlColumn), Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                If Value = New Date Then
                    Me(Me.dtX802RE.X802_ImpAlColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_ImpAlColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Boolean properties store only True. Setting False writes DBNull, and reading DBNull
        ''' throws InvalidCastException inside the getter, which the catch turns back into False.
        ''' The column therefore holds either True or DBNull when written through this property.
        ''' </summary>
        Public Property X802_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Because False maps to DBNull, a filter on this column for False will not match
                ' rows written here; test for null instead.
                If Value = False Then
                    Me(Me.dtX802RE.X802_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_SimulazioneColumn) = Value
                End If
            End Set
        End Property

        Public Property X802_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RE.X802_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same True-or-DBNull storage rule as X802_Simulazione.
        ''' </summary>
        Public Property X802_RipCodif() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_RipCodifColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(Me.dtX802RE.X802_RipCodifColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_RipCodifColumn) = Value
                End If
            End Set
        End Property

        Public Property X802_E1DesAt() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_E1DesAtColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RE.X802_E1DesAtColumn) = System.Convert.DBNull
                Else
                    ' Descriptions are cut to 46 characters. Any longer text loses its tail
                    ' without notice.
                    Me(Me.dtX802RE.X802_E1DesAtColumn) = Left(Value, 46)
                End If
            End Set
        End Property

        Public Property X802_E1Codif() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_E1CodifColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RE.X802_E1CodifColumn) = System.Convert.DBNull
                Else
                    ' Keeps at most six characters. A shorter value is stored unchanged, with no
                    ' padding.
                    Me(Me.dtX802RE.X802_E1CodifColumn) = Left(Value, 6)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean rule as above: False reads back both from DBNull and from a cell that was
        ''' never set.
        ''' </summary>
        Public Property X802_TraStudi() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_TraStudiColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(Me.dtX802RE.X802_TraStudiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_TraStudiColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Decimal properties treat zero as empty. A null cell reads back as 0, and 0 written here
        ''' becomes DBNull.
        ''' </summary>
        Public Property X802_E1CauseStu() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_E1CauseStuColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Decimal comparison ignores scale, so 0.00 also equals New Decimal and is stored
                ' as DBNull. A zero value can therefore never be kept in this column through this
                ' setter.
                If Value = New Decimal Then
                    Me(Me.dtX802RE.X802_E1CauseStuColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_E1CauseStuColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean rule: only True is ever stored, and False clears the cell to DBNull.
        ''' </summary>
        Public Property X802_VarAttE() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_VarAttEColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(Me.dtX802RE.X802_VarAttEColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802RE.X802_VarAttEColumn) = Value
                End If
            End Set
        End Property

        Public Property X802_CodComAt() As String
            Get
                Try
                    Return CType(Me(Me.dtX802RE.X802_CodComAtColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX802RE.X802_CodComAtColumn) = System.Convert.DBNull
                Else
                    ' Keeps at most four characters. For example, "A1234" is stored as "A123".
                    Me(Me.dtX802RE.X802_CodComAtColumn) = Left(Value, 4)
                End If
            End Set
        End Property

    End Class

End Class

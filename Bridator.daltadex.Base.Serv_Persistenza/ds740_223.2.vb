Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_223
    Inherits DataSetBase

    Partial Public Class _740_223DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each Column property returns its cached dc field directly, with no lookup by name. If
        ''' that field is Nothing, the row accessors that read its ColumnName fail with a
        ''' NullReferenceException rather than a clearer column error.
        ''' </summary>
        Public ReadOnly Property N6_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Massimo
            End Get
        End Property

        ''' <summary>
        ''' Callers can pass the returned DataColumn straight to the row indexer, as in
        ''' row(table.N6_PercColumn). This skips the name lookup that indexing by a string would
        ''' need.
        ''' </summary>
        Public ReadOnly Property N6_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Perc
            End Get
        End Property

        ''' <summary>
        ''' Mov_Fam starts the Mov_ block. Each Mov_, Fra_ and Comp_ property returns its own field,
        ''' so two members that share a suffix, such as Mov_RA and Fra_RA, hand back different
        ''' columns.
        ''' </summary>
        Public ReadOnly Property Mov_FamColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_Fam
            End Get
        End Property

        Public ReadOnly Property Mov_RAColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RA
            End Get
        End Property

        Public ReadOnly Property Mov_RBColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RB
            End Get
        End Property

        Public ReadOnly Property Mov_RCColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RC
            End Get
        End Property

        ''' <summary>
        ''' The CR suffix occurs in all three blocks, as Mov_CR, Fra_CR and Comp_CR, and each of the
        ''' three returns a field of its own.
        ''' </summary>
        Public ReadOnly Property Mov_CRColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_CR
            End Get
        End Property

        Public ReadOnly Property Mov_RHColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RH
            End Get
        End Property

        Public ReadOnly Property Mov_RLColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RL
            End Get
        End Property

        Public ReadOnly Property Mov_RMColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RM
            End Get
        End Property

        Public ReadOnly Property Mov_RPColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RP
            End Get
        End Property

        ''' <summary>
        ''' Mov_RR_Art and Mov_RR_Prof are two separate columns with two separate fields. Neither is
        ''' derived from the other.
        ''' </summary>
        Public ReadOnly Property Mov_RR_ArtColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RR_Art
            End Get
        End Property

        Public ReadOnly Property Mov_RR_ProfColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RR_Prof
            End Get
        End Property

        Public ReadOnly Property Mov_RWColumn() As System.Data.DataColumn
            Get
                Return Me.dcMov_RW
            End Get
        End Property

        ''' <summary>
        ''' The Fra_ block has the same twelve suffixes as the Mov_ block, from Fam to RW. A caller
        ''' that pairs the two blocks by suffix finds a match for every member.
        ''' </summary>
        Public ReadOnly Property Fra_FamColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_Fam
            End Get
        End Property

        Public ReadOnly Property Fra_RAColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RA
            End Get
        End Property

        Public ReadOnly Property Fra_RBColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RB
            End Get
        End Property

        Public ReadOnly Property Fra_RCColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RC
            End Get
        End Property

        Public ReadOnly Property Fra_CRColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_CR
            End Get
        End Property

        Public ReadOnly Property Fra_RHColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RH
            End Get
        End Property

        ''' <summary>
        ''' Fra_RM is declared before Fra_RL, the reverse of Mov_RL and Mov_RM above. Code that
        ''' walks both blocks by declaration order, rather than by name, would pair RM with RL.
        ''' </summary>
        Public ReadOnly Property Fra_RMColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RM
            End Get
        End Property

        Public ReadOnly Property Fra_RLColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RL
            End Get
        End Property

        Public ReadOnly Property Fra_RPColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RP
            End Get
        End Property

        Public ReadOnly Property Fra_RR_ArtColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RR_Art
            End Get
        End Property

        Public ReadOnly Property Fra_RR_ProfColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RR_Prof
            End Get
        End Property

        Public ReadOnly Property Fra_RWColumn() As System.Data.DataColumn
            Get
                Return Me.dcFra_RW
            End Get
        End Property

        ''' <summary>
        ''' The Comp_ block shares Fam, RA, RB, RC, CR, RH, RL, RM, RP and RW with the other two
        ''' blocks. It adds suffixes they lack, such as RV, RX and RD, and has no RR_Art or RR_Prof,
        ''' so a loop over suffixes cannot treat the three blocks as parallel.
        ''' </summary>
        Public ReadOnly Property Comp_FamColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_Fam
            End Get
        End Property

        Public ReadOnly Property Comp_RAColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RA
            End Get
        End Property

        Public ReadOnly Property Comp_RBColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RB
            End Get
        End Property

        Public ReadOnly Property Comp_RCColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RC
            End Get
        End Property

        Public ReadOnly Property Comp_RPColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RP
            End Get
        End Property

        Public ReadOnly Property Comp_RVColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RV
            End Get
        End Property

        Public ReadOnly Property Comp_CRColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_CR
            End Get
        End Property

        Public ReadOnly Property Comp_RXColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RX
            End Get
        End Property

        Public ReadOnly Property Comp_RDColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RD
            End Get
        End Property

        Public ReadOnly Property Comp_REColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RE
            End Get
        End Property

        Public ReadOnly Property Comp_RFColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RF
            End Get
        End Property

        Public ReadOnly Property Comp_RGColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RG
            End Get
        End Property

        Public ReadOnly Property Comp_RHColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RH
            End Get
        End Property

        Public ReadOnly Property Comp_CEColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_CE
            End Get
        End Property

        Public ReadOnly Property Comp_TRColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_TR
            End Get
        End Property

        Public ReadOnly Property Comp_RLColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RL
            End Get
        End Property

        Public ReadOnly Property Comp_RMColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RM
            End Get
        End Property

        Public ReadOnly Property Comp_RQColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RQ
            End Get
        End Property

        ''' <summary>
        ''' Comp_RR is a single column, whereas the Mov_ and Fra_ blocks split RR into RR_Art and
        ''' RR_Prof.
        ''' </summary>
        Public ReadOnly Property Comp_RRColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RR
            End Get
        End Property

        Public ReadOnly Property Comp_RSColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RS
            End Get
        End Property

        Public ReadOnly Property Comp_RTColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RT
            End Get
        End Property

        Public ReadOnly Property Comp_RUColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RU
            End Get
        End Property

        Public ReadOnly Property Comp_RWColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RW
            End Get
        End Property

        ''' <summary>
        ''' Comp_FC through Comp_NR use suffixes that do not appear in the Mov_ or Fra_ blocks. They
        ''' are still plain accessors that return one cached field each.
        ''' </summary>
        Public ReadOnly Property Comp_FCColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_FC
            End Get
        End Property

        Public ReadOnly Property Comp_ACColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_AC
            End Get
        End Property

        Public ReadOnly Property Comp_LMColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_LM
            End Get
        End Property

        Public ReadOnly Property Comp_LCColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_LC
            End Get
        End Property

        Public ReadOnly Property Comp_DIColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_DI
            End Get
        End Property

        Public ReadOnly Property Comp_VOColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_VO
            End Get
        End Property

        ''' <summary>
        ''' Comp_NR and Comp_RN are different columns with different fields, so the order of the
        ''' letters matters when choosing one.
        ''' </summary>
        Public ReadOnly Property Comp_NRColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_NR
            End Get
        End Property

        Public ReadOnly Property Comp_RNColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_RN
            End Get
        End Property

        ''' <summary>
        ''' Comp_IVSCollab and Comp_Studi break the two-letter suffix pattern of the rest of the
        ''' block and must be used exactly as named.
        ''' </summary>
        Public ReadOnly Property Comp_IVSCollabColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_IVSCollab
            End Get
        End Property

        Public ReadOnly Property Comp_StudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_Studi
            End Get
        End Property

        ''' <summary>
        ''' Descr1, Descr2 and Descr3 are three independent columns. Nothing in this table joins
        ''' them into a single text value.
        ''' </summary>
        Public ReadOnly Property Descr1Column() As System.Data.DataColumn
            Get
                Return Me.dcDescr1
            End Get
        End Property

        Public ReadOnly Property Descr2Column() As System.Data.DataColumn
            Get
                Return Me.dcDescr2
            End Get
        End Property

        Public ReadOnly Property Descr3Column() As System.Data.DataColumn
            Get
                Return Me.dcDescr3
            End Get
        End Property

        ''' <summary>
        ''' The four Imp...Acc columns form two I/II pairs, and each column has its own field.
        ''' Writing one of them leaves the other three unchanged.
        ''' </summary>
        Public ReadOnly Property ImpRMXVII_IAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpRMXVII_IAcc
            End Get
        End Property

        Public ReadOnly Property ImpRMXVII_IIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpRMXVII_IIAcc
            End Get
        End Property

        Public ReadOnly Property ImpICIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpICIAcc
            End Get
        End Property

        Public ReadOnly Property ImpICIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpICIIAcc
            End Get
        End Property

        ''' <summary>
        ''' Comp_CP is declared after the Imp columns, apart from the rest of the Comp_ block, yet
        ''' it returns its own field exactly as the others do.
        ''' </summary>
        Public ReadOnly Property Comp_CPColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp_CP
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is returned the same way as the data columns. Any AutoIncrement or ReadOnly
        ''' setting belongs to the DataColumn object itself, so check it there before writing the
        ''' value.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count. Rows marked Deleted stay in Rows until AcceptChanges, so they are
        ''' counted too; this is not a count of live rows only.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' With three rows, table(0) to table(2) succeed and table(3) throws. Because Item is the
        ''' Default property, table(i) and table.Item(i) make the same call.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_223Row
            Get
                ' Rows(index) throws IndexOutOfRangeException for an index below zero or at or
                ' past Count. The cast holds because NewRowFromBuilder only ever builds
                ' _740_223Row objects.
                Return CType(Me.Rows(index), _740_223Row)
            End Get
        End Property

        ''' <summary>
        ''' Overriding Clone keeps the copy typed. Code that clones this table can still use the
        ''' Column properties, Item and FindByKey on the result instead of casting by hand.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema without any rows and creates the copy through this
            ' table's own type, so the cast to _740_223DataTable holds.
            Dim tb As _740_223DataTable = CType(MyBase.Clone, _740_223DataTable)

            ' InitVars is called on the copy, not on Me, so whatever it sets up belongs to the new
            ' table rather than to this one.
            tb.InitVars()

            Return tb
        End Function

        ''' <summary>
        ''' The usual order is New_740_223Row, then set the fields, then Add_740_223Row. Constraints
        ''' are checked when the row is added, so fields set beforehand on the detached row are not
        ''' checked one by one.
        ''' </summary>
        Public Function New_740_223Row() As _740_223Row
            ' NewRow returns a detached row filled with column defaults. It is not in Rows until
            ' Add_740_223Row is called, so Count, Item and FindByKey do not see it.
            Return CType(Me.NewRow, _740_223Row)
        End Function

        ''' <summary>
        ''' After Remove the row is Detached and can be added again with Add_740_223Row. To have an
        ''' adapter send a delete instead, call Delete on the row rather than this method.
        ''' </summary>
        Public Sub Remove_740_223Row(ByVal row As _740_223Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted. The row
            ' therefore leaves the change set, and a later adapter update sends no delete for it.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Once added, the row has RowState Added. From then on it is counted by Count and can be
        ''' reached through Item and FindByKey.
        ''' </summary>
        Public Sub Add_740_223Row(ByVal row As _740_223Row)
            ' Rows.Add throws if the row already belongs to this or another table. It also throws
            ' if the row breaks a constraint, such as a duplicate primary key value.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' For Each goes through the non-generic IEnumerable, so each item arrives as Object and is
        ''' cast to the loop variable's type one item at a time.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' This walks the same Rows collection as Count, so rows marked Deleted are also
            ' yielded, and reading their fields throws DeletedRowInaccessibleException. Adding or
            ' removing rows during the loop invalidates the enumerator.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The DataTable calls this every time it materialises a row, NewRow included.
            ' Returning _740_223Row here is what lets every CType to _740_223Row in this class
            ' succeed.
            Return New _740_223Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' This must name the same type that NewRowFromBuilder builds, because the DataTable
            ' uses it when it creates arrays of its rows.
            Return GetType(_740_223Row)
        End Function

        ''' <summary>
        ''' FindByKey looks a row up by its primary key value and returns the typed row, or Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal Codice As String) As _740_223Row
            ' Rows.Find throws MissingPrimaryKeyException if the table has no primary key. The
            ' one-element array must match a single-column key, otherwise it throws
            ' ArgumentException. When no row matches it returns Nothing, and the cast passes that
            ' through, so callers must check for Nothing.
            Return CType(Rows.Find(New Object() {Codice}), _740_223Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_223Row
        Inherits DataRowBase

        ''' <summary>
        ''' The constructor is Friend, so rows are built only by the DataTable through
        ''' NewRowFromBuilder; outside code gets new rows from New_740_223Row.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' Visual Basic requires the base constructor call to be the first statement. Me.Table
            ' is only available after MyBase.New has run, so the cast below must follow it.
            MyBase.New(rb)

            ' The cast needs the builder to come from a _740_223DataTable. A row built for any
            ' other table fails here with InvalidCastException.
            Me.dt740_223 = CType(Me.Table, _740_223DataTable)
        End Sub

        ''' <summary>
        ''' GetFieldString receives the cell's raw value, which may be DBNull, and does the
        ''' conversion to String. This property makes no null check of its own.
        ''' </summary>
        Public Property [FLAG]() As String
            Get
                ' Each accessor passes the column object to the row indexer and its ColumnName
                ' separately to the helper. Both come from the same cached column, so they always
                ' refer to the same field.
                Return Me.GetFieldString(Me(Me.dt740_223.FLAGColumn), Me.dt740_223.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) passes the cell's current value, not the cell itself. If the first
                ' parameter of SetField is ByRef, Visual Basic copies the updated value back into
                ' the cell through the row indexer when the call returns.
                Me.SetField(Me(Me.dt740_223.FLAGColumn), Value, Me.dt740_223.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar is typed String, so whatever it holds is stored and returned as text. No parsing
        ''' or formatting happens in these accessors.
        ''' </summary>
        Public Property [DatVar]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_223.DatVarColumn), Me.dt740_223.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_223.DatVarColumn), Value, Me.dt740_223.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVar follows the same String pattern as DatVar. The two are separate cells, and
        ''' setting one does not update the other.
        ''' </summary>
        Public Property [OraVar]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_223.OraVarColumn), Me.dt740_223.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_223.OraVarColumn), Value, Me.dt740_223.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagEdit and FLAG are different columns. Each accessor reads and writes only the column
        ''' it names.
        ''' </summary>
        Public Property [FlagEdit]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_223.FlagEditColumn), Me.dt740_223.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_223.FlagEditColumn), Value, Me.dt740_223.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FindByKey takes a parameter with the same name, but Rows.Find matches against the
        ''' table's primary key columns, not against this property.
        ''' </summary>
        Public Property [Codice]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_223.CodiceColumn), Me.dt740_223.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_223.CodiceColumn), Value, Me.dt740_223.CodiceColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Descrizione is a column of its own, separate from Descr1, Descr2 and Descr3. Nothing
        ''' here keeps them in step.
        ''' </summary>
        Public Property [Descrizione]() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_223.DescrizioneColumn), Me.dt740_223.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_223.DescrizioneColumn), Value, Me.dt740_223.DescrizioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here on the row exposes Decimal columns. Each has a read/write property and a
        ''' read-only overload that takes the flag, and both read the same cell through GetFieldDec.
        ''' </summary>
        Public Property [MaxComp]() As Decimal
            Get
                ' The parameterless Decimal getters pass False as the last GetFieldDec argument.
                Return Me.GetFieldDec(Me(Me.dt740_223.MaxCompColumn), Me.dt740_223.MaxCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal setter takes no flag. After row.MaxComp = 5, both getters read the
                ' same stored cell, and any effect of the flag comes only from GetFieldDec at read
                ' time.
                Me.SetField(Me(Me.dt740_223.MaxCompColumn), Value, Me.dt740_223.MaxCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This indexed overload reads the same stored column as the parameterless form but lets
        ''' the caller supply the flag. It is read-only because the flag only applies to reading,
        ''' and the single setter stores one value per column.
        ''' </summary>
        Public ReadOnly Property [MaxComp](ByVal bolNegative As Boolean) As Decimal
            Get
                ' row.MaxComp(False) makes exactly the same call as the plain getter, so the two
                ' results match. Only row.MaxComp(True) can return something different.
                Return Me.GetFieldDec(Me(Me.dt740_223.MaxCompColumn), Me.dt740_223.MaxCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Visual Basic chooses between the overloads by argument count. row.Base with no argument
        ''' binds to the read/write property, and row.Base(True) binds to the read-only one, so
        ''' assignments must use the form with no argument.
        ''' </summary>
        Public Property [Base]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.BaseColumn), Me.dt740_223.BaseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.BaseColumn), Value, Me.dt740_223.BaseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, row.Base(True) = x does not compile, and every write
        ''' goes through the plain property.
        ''' </summary>
        Public ReadOnly Property [Base](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.BaseColumn), Me.dt740_223.BaseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BaseNoPIva is a separate column from Base. Writing either one leaves the other as it
        ''' was.
        ''' </summary>
        Public Property [BaseNoPIva]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.BaseNoPIvaColumn), Me.dt740_223.BaseNoPIvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.BaseNoPIvaColumn), Value, Me.dt740_223.BaseNoPIvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [BaseNoPIva](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.BaseNoPIvaColumn), Me.dt740_223.BaseNoPIvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpQuadroCompilato is stored and read on its own. No member of this row computes it from
        ''' ImpQuadroLM, ImpQuadroRF or any other column.
        ''' </summary>
        Public Property [ImpQuadroCompilato]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpQuadroCompilatoColumn), Me.dt740_223.ImpQuadroCompilatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.ImpQuadroCompilatoColumn), Value, Me.dt740_223.ImpQuadroCompilatoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [ImpQuadroCompilato](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpQuadroCompilatoColumn), Me.dt740_223.ImpQuadroCompilatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each getter and setter must name the same Column property, because both the value and
        ''' the name given to the helper come from it. A copied block with only one side changed
        ''' would read one column and write another.
        ''' </summary>
        Public Property [ImpImmCedSecca]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpImmCedSeccaColumn), Me.dt740_223.ImpImmCedSeccaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.ImpImmCedSeccaColumn), Value, Me.dt740_223.ImpImmCedSeccaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is passed to GetFieldDec unchanged. This overload adds no logic of its own
        ''' beyond choosing the column.
        ''' </summary>
        Public ReadOnly Property [ImpImmCedSecca](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpImmCedSeccaColumn), Me.dt740_223.ImpImmCedSeccaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [ImpStudi]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpStudiColumn), Me.dt740_223.ImpStudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.ImpStudiColumn), Value, Me.dt740_223.ImpStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other flagged overloads, ImpStudi(False) makes the same call as the plain
        ''' ImpStudi getter.
        ''' </summary>
        Public ReadOnly Property [ImpStudi](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpStudiColumn), Me.dt740_223.ImpStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [ImpScelta258]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpScelta258Column), Me.dt740_223.ImpScelta258Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.ImpScelta258Column), Value, Me.dt740_223.ImpScelta258Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged overload of ImpScelta258 reads the same cell that the setter above writes.
        ''' </summary>
        Public ReadOnly Property [ImpScelta258](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpScelta258Column), Me.dt740_223.ImpScelta258Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpInvioDichNoParIva and ImpInvioDichSiParIva are two independent cells. Neither is
        ''' derived from or checked against the other here.
        ''' </summary>
        Public Property [ImpInvioDichNoParIva]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpInvioDichNoParIvaColumn), Me.dt740_223.ImpInvioDichNoParIvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.ImpInvioDichNoParIvaColumn), Value, Me.dt740_223.ImpInvioDichNoParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that need the flagged read must use this overload, because the plain property
        ''' always passes False.
        ''' </summary>
        Public ReadOnly Property [ImpInvioDichNoParIva](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpInvioDichNoParIvaColumn), Me.dt740_223.ImpInvioDichNoParIvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [ImpInvioDichSiParIva]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpInvioDichSiParIvaColumn), Me.dt740_223.ImpInvioDichSiParIvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.ImpInvioDichSiParIvaColumn), Value, Me.dt740_223.ImpInvioDichSiParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the plain ImpInvioDichSiParIva property, using
        ''' the flag the caller passes.
        ''' </summary>
        Public ReadOnly Property [ImpInvioDichSiParIva](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpInvioDichSiParIvaColumn), Me.dt740_223.ImpInvioDichSiParIvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpQuadroLM and ImpQuadroRF are separate cells. Nothing in this class adds them together
        ''' or compares them with ImpQuadroCompilato.
        ''' </summary>
        Public Property [ImpQuadroLM]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpQuadroLMColumn), Me.dt740_223.ImpQuadroLMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.ImpQuadroLMColumn), Value, Me.dt740_223.ImpQuadroLMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [ImpQuadroLM](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpQuadroLMColumn), Me.dt740_223.ImpQuadroLMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [ImpQuadroRF]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpQuadroRFColumn), Me.dt740_223.ImpQuadroRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.ImpQuadroRFColumn), Value, Me.dt740_223.ImpQuadroRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [ImpQuadroRF](ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpQuadroRFColumn), Me.dt740_223.ImpQuadroRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every access reads the Column property from dt740_223 again. The row therefore keeps
        ''' using the columns of the table it was built for, which the constructor cast fixed.
        ''' </summary>
        Public Property [ImpIrpefIAcc]() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIrpefIAccColumn), Me.dt740_223.ImpIrpefIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_223.ImpIrpefIAccColumn), Value, Me.dt740_223.ImpIrpefIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [ImpIrpefIAcc](ByVal bolNegative As Boolean) As Decimal
            Get
                ' The last flagged overload follows the same pattern as the others: the same
                ' column as the plain property, with the caller's flag passed through to
                ' GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpIrpefIAccColumn), Me.dt740_223.ImpIrpefIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

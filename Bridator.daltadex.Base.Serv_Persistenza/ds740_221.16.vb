Partial Public Class ds740_221
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_221Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each decimal field comes as a pair: this read/write form and a read-only overload taking
        ''' bolNegative. The plain getter always passes False, so it returns the same as the
        ''' overload called with False.
        ''' </summary>
        Public Property TA53_Imponibile() As Decimal
            Get
                ' Me(column) reads the row's current value before GetFieldDec runs, so on a
                ' deleted row this throws DeletedRowInaccessibleException instead of returning a
                ' value.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA53_ImponibileColumn), Me.dt740_221.TA53_ImponibileColumn.ColumnName, False)
            End Get
            Set
                ' The current value is read as the first argument before the new one is stored, so
                ' a setter on a deleted row fails the same way a getter does. In every accessor
                ' the column object and its ColumnName must come from the same column; keep them
                ' paired when adding a field.
                Me.SetField(Me(Me.dt740_221.TA53_ImponibileColumn), Value, Me.dt740_221.TA53_ImponibileColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, so writes must go through the parameterless form. Call it as
        ''' TA53_Imponibile(True); the flag is passed unchanged to GetFieldDec, which decides how
        ''' the value comes back.
        ''' </summary>
        Public ReadOnly Property TA53_Imponibile(bolNegative As Boolean) As Decimal
            Get
                ' When the column is null the indexer yields DBNull.Value, so how an empty field
                ' reads with either flag is decided inside GetFieldDec, not here.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA53_ImponibileColumn), Me.dt740_221.TA53_ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as TA53_Imponibile, with only the column changed. This holds for every
        ''' decimal pair down to TB20_RitOper, so a change to the pattern has to be repeated in each
        ''' one.
        ''' </summary>
        Public Property TA54_RitTitAcc() As Decimal
            Get
                ' Each accessor looks up the column through dt740_221 twice, and both lookups must
                ' name the same column. Pairing TA54's column object with TA55's name still
                ' compiles and hands GetFieldDec a mismatched pair.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA54_RitTitAccColumn), Me.dt740_221.TA54_RitTitAccColumn.ColumnName, False)
            End Get
            Set
                ' Any conversion to Decimal happens in the caller's assignment, so SetField always
                ' receives a Decimal in Value. The setter itself neither rounds nor checks the
                ' amount.
                Me.SetField(Me(Me.dt740_221.TA54_RitTitAccColumn), Value, Me.dt740_221.TA54_RitTitAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between the two TA54 forms by argument list alone. row.TA54_RitTitAcc reads
        ''' with False, row.TA54_RitTitAcc(True) reads with True, and only the first may be assigned
        ''' to.
        ''' </summary>
        Public ReadOnly Property TA54_RitTitAcc(bolNegative As Boolean) As Decimal
            Get
                ' This body matches the plain getter apart from the flag, so a change to how TA54
                ' is read has to be made in both getters.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA54_RitTitAccColumn), Me.dt740_221.TA54_RitTitAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA55_RitTitImp() As Decimal
            Get
                ' Nothing is cached: every read goes back to the row, so a value written to TA55
                ' through the row's indexer or another accessor is seen on the next read.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA55_RitTitImpColumn), Me.dt740_221.TA55_RitTitImpColumn.ColumnName, False)
            End Get
            Set
                ' Writing row(column) directly instead of using this setter skips SetField
                ' entirely, so whatever SetField does with the old value and the column name does
                ' not happen for that write.
                Me.SetField(Me(Me.dt740_221.TA55_RitTitImpColumn), Value, Me.dt740_221.TA55_RitTitImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA55_RitTitImp(bolNegative As Boolean) As Decimal
            Get
                ' The DataRow indexer throws ArgumentException when the column object belongs to
                ' another table, so dt740_221 must expose columns of the same table this row lives
                ' in.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA55_RitTitImpColumn), Me.dt740_221.TA55_RitTitImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA56_RitSosp() As Decimal
            Get
                ' Between BeginEdit and EndEdit the indexer returns the proposed value rather than
                ' the committed one, so TA56 reads show edits that have not been ended yet.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA56_RitSospColumn), Me.dt740_221.TA56_RitSospColumn.ColumnName, False)
            End Get
            Set
                ' For the same reason, inside an open edit the old value handed to SetField is the
                ' proposed one from that edit, not the last committed value.
                Me.SetField(Me(Me.dt740_221.TA56_RitSospColumn), Value, Me.dt740_221.TA56_RitSospColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA56_RitSosp(bolNegative As Boolean) As Decimal
            Get
                ' Even with the flag True, row.TA56_RitSosp(True) reads the same TA56 column. Only
                ' GetFieldDec's treatment of the raw value can change, never which field is read.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA56_RitSospColumn), Me.dt740_221.TA56_RitSospColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA57_AddRegAcc() As Decimal
            Get
                ' Because each getter goes through GetFieldDec on its own, a sum such as
                ' row.TA57_AddRegAcc + row.TA58_AddRegImp makes two separate reads, each with the
                ' flag False.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA57_AddRegAccColumn), Me.dt740_221.TA57_AddRegAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA57_AddRegAccColumn), Value, Me.dt740_221.TA57_AddRegAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA57_AddRegAcc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA57_AddRegAccColumn), Me.dt740_221.TA57_AddRegAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA58_AddRegImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA58_AddRegImpColumn), Me.dt740_221.TA58_AddRegImpColumn.ColumnName, False)
            End Get
            Set
                ' A Set block without a parameter list gets an implicit Value of the property's
                ' type, here Decimal.
                Me.SetField(Me(Me.dt740_221.TA58_AddRegImpColumn), Value, Me.dt740_221.TA58_AddRegImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA58_AddRegImp(bolNegative As Boolean) As Decimal
            Get
                ' If dt740_221 were Nothing, the first column lookup here would throw
                ' NullReferenceException before either the indexer or GetFieldDec runs.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA58_AddRegImpColumn), Me.dt740_221.TA58_AddRegImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA59_AddRegSos() As Decimal
            Get
                ' The column object is fetched through Me.dt740_221 on every call rather than kept
                ' in the row, so each access repeats that lookup.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA59_AddRegSosColumn), Me.dt740_221.TA59_AddRegSosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA59_AddRegSosColumn), Value, Me.dt740_221.TA59_AddRegSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA59_AddRegSos(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA59_AddRegSosColumn), Me.dt740_221.TA59_AddRegSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA60_AddComAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA60_AddComAccColumn), Me.dt740_221.TA60_AddComAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA60_AddComAccColumn), Value, Me.dt740_221.TA60_AddComAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA60_AddComAcc(bolNegative As Boolean) As Decimal
            Get
                ' The Boolean may be any expression, such as row.TA60_AddComAcc(isDebit). The
                ' overload passes it on without testing it.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA60_AddComAccColumn), Me.dt740_221.TA60_AddComAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA61_AddComImp() As Decimal
            Get
                ' TA61 follows the decimal pattern exactly. Renaming it means changing the
                ' property name in both forms and the column member in all three accessor bodies.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA61_AddComImpColumn), Me.dt740_221.TA61_AddComImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA61_AddComImpColumn), Value, Me.dt740_221.TA61_AddComImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA61_AddComImp(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA61_AddComImpColumn), Me.dt740_221.TA61_AddComImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA62_AddComSos() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA62_AddComSosColumn), Me.dt740_221.TA62_AddComSosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA62_AddComSosColumn), Value, Me.dt740_221.TA62_AddComSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA62_AddComSos(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA62_AddComSosColumn), Me.dt740_221.TA62_AddComSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA102_SomErog() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA102_SomErogColumn), Me.dt740_221.TA102_SomErogColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA102_SomErogColumn), Value, Me.dt740_221.TA102_SomErogColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA102_SomErog(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA102_SomErogColumn), Me.dt740_221.TA102_SomErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA103_RitOper() As Decimal
            Get
                ' TA103, TA132, TA134 and TB20 share the RitOper suffix, but each points at its
                ' own column. Copying one pair to make another requires changing every column
                ' reference, not only the property name.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA103_RitOperColumn), Me.dt740_221.TA103_RitOperColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA103_RitOperColumn), Value, Me.dt740_221.TA103_RitOperColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA103_RitOper(bolNegative As Boolean) As Decimal
            Get
                ' Neither form of TA103 converts anything itself. The raw object goes to
                ' GetFieldDec, and the Decimal it returns is passed straight back to the caller.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA103_RitOperColumn), Me.dt740_221.TA103_RitOperColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA131_SomCorr() As Decimal
            Get
                ' TA131 and TA133 likewise share the SomCorr suffix with distinct columns, while
                ' TB19 is the only ImpCorr field.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA131_SomCorrColumn), Me.dt740_221.TA131_SomCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA131_SomCorrColumn), Value, Me.dt740_221.TA131_SomCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA131_SomCorr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA131_SomCorrColumn), Me.dt740_221.TA131_SomCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA132_RitOper() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA132_RitOperColumn), Me.dt740_221.TA132_RitOperColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA132_RitOperColumn), Value, Me.dt740_221.TA132_RitOperColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA132_RitOper(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA132_RitOperColumn), Me.dt740_221.TA132_RitOperColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA133_SomCorr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA133_SomCorrColumn), Me.dt740_221.TA133_SomCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA133_SomCorrColumn), Value, Me.dt740_221.TA133_SomCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA133_SomCorr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA133_SomCorrColumn), Me.dt740_221.TA133_SomCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TA134_RitOper() As Decimal
            Get
                ' The getters return a Decimal by value, so changing the returned number does not
                ' alter the row. Only the setter writes TA134 back.
                Return Me.GetFieldDec(Me(Me.dt740_221.TA134_RitOperColumn), Me.dt740_221.TA134_RitOperColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TA134_RitOperColumn), Value, Me.dt740_221.TA134_RitOperColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TA134_RitOper(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TA134_RitOperColumn), Me.dt740_221.TA134_RitOperColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TB19_ImpCorr() As Decimal
            Get
                ' Like every decimal getter, this evaluates Me(column) before calling GetFieldDec,
                ' so an exception from the indexer surfaces from this property rather than from
                ' GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt740_221.TB19_ImpCorrColumn), Me.dt740_221.TB19_ImpCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.TB19_ImpCorrColumn), Value, Me.dt740_221.TB19_ImpCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TB19_ImpCorr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TB19_ImpCorrColumn), Me.dt740_221.TB19_ImpCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TB20_RitOper() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TB20_RitOperColumn), Me.dt740_221.TB20_RitOperColumn.ColumnName, False)
            End Get
            Set
                ' The write path has no sign flag or sign check, so a negative amount reaches
                ' SetField as given, whatever bolNegative does on reads.
                Me.SetField(Me(Me.dt740_221.TB20_RitOperColumn), Value, Me.dt740_221.TB20_RitOperColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TB20_RitOper(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.TB20_RitOperColumn), Me.dt740_221.TB20_RitOperColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String fields have no bolNegative overload and read through GetFieldString instead of
        ''' GetFieldDec.
        ''' </summary>
        Public Property CodFisAna() As String
            Get
                ' GetFieldString receives the raw object, which is DBNull.Value for a null column.
                ' What string comes back in that case is up to GetFieldString.
                Return Me.GetFieldString(Me(Me.dt740_221.CodFisAnaColumn), Me.dt740_221.CodFisAnaColumn.ColumnName)
            End Get
            Set
                ' Value is passed on as given, so Nothing, an empty string or text of any length
                ' reaches SetField. This property checks neither length nor content.
                Me.SetField(Me(Me.dt740_221.CodFisAnaColumn), Value, Me.dt740_221.CodFisAnaColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeAna() As String
            Get
                ' CognomeAna and NomeAna follow CodFisAna exactly, differing only in the column
                ' they name.
                Return Me.GetFieldString(Me(Me.dt740_221.CognomeAnaColumn), Me.dt740_221.CognomeAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.CognomeAnaColumn), Value, Me.dt740_221.CognomeAnaColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAna() As String
            Get
                ' Each read returns the String as it stands at that moment. Changing the variable
                ' that received it leaves the row unchanged until the setter is used.
                Return Me.GetFieldString(Me(Me.dt740_221.NomeAnaColumn), Me.dt740_221.NomeAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.NomeAnaColumn), Value, Me.dt740_221.NomeAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Counters are Short, so only values from -32768 to 32767 can be assigned. Wider values
        ''' must be converted by the caller, and an out-of-range conversion throws OverflowException
        ''' there, before this setter runs.
        ''' </summary>
        Public Property NumIns263() As Short
            Get
                ' GetFieldShort turns the raw column object, DBNull.Value included, into the Short
                ' returned here.
                Return Me.GetFieldShort(Me(Me.dt740_221.NumIns263Column), Me.dt740_221.NumIns263Column.ColumnName)
            End Get
            Set
                ' No range or sign check runs here, so any Short, including -1, is written as
                ' given.
                Me.SetField(Me(Me.dt740_221.NumIns263Column), Value, Me.dt740_221.NumIns263Column.ColumnName)
            End Set
        End Property

        Public Property NumIns264() As Short
            Get
                ' Counters read through GetFieldShort rather than GetFieldDec, so they have no
                ' bolNegative overload.
                Return Me.GetFieldShort(Me(Me.dt740_221.NumIns264Column), Me.dt740_221.NumIns264Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.NumIns264Column), Value, Me.dt740_221.NumIns264Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumIns262 is declared after 263 and 264. The order of the properties does not matter,
        ''' since each one finds its value through its column object, not through its position.
        ''' </summary>
        Public Property NumIns262() As Short
            Get
                ' NumIns262 reads and writes like 263 and 264. Nothing ties the three counters
                ' together, so changing one never updates another.
                Return Me.GetFieldShort(Me(Me.dt740_221.NumIns262Column), Me.dt740_221.NumIns262Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.NumIns262Column), Value, Me.dt740_221.NumIns262Column.ColumnName)
            End Set
        End Property

    End Class

End Class

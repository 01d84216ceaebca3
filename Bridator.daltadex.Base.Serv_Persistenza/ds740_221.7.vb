Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_221Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each Decimal amount is exposed twice under one name: this read/write form, and a
        ''' ReadOnly overload that takes bolNegative. VB picks between them by argument count. So
        ''' row.LD327_IIAccCedSec can be read or assigned, while row.LD327_IIAccCedSec(True) can
        ''' only be read.
        ''' </summary>
        Public Property LD327_IIAccCedSec() As Decimal
            Get
                ' The plain getter always passes False as the last argument. It therefore returns
                ' the same value as the overload called with bolNegative = False.
                Return GetFieldDec(Me(Me.dt740_221.LD327_IIAccCedSecColumn), dt740_221.LD327_IIAccCedSecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' There is no write-side counterpart to bolNegative, so Value reaches SetField
                ' exactly as the caller supplied it. A caller holding a negated figure has to flip
                ' it back before assigning. The current cell and the column name go along with it.
                SetField(Me(Me.dt740_221.LD327_IIAccCedSecColumn), Value, dt740_221.LD327_IIAccCedSecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the plain getter only in passing bolNegative through to
        ''' GetFieldDec unchanged. The same pair is repeated for every Decimal amount below, so a
        ''' change to how one amount is read belongs in both members of its pair.
        ''' </summary>
        Public ReadOnly Property LD327_IIAccCedSec(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Because bolNegative has no default value, a call written with empty parentheses,
                ' such as row.LD327_IIAccCedSec(), still binds to the read/write form. Only a call
                ' that passes a Boolean reaches this overload.
                Return GetFieldDec(Me(Me.dt740_221.LD327_IIAccCedSecColumn), dt740_221.LD327_IIAccCedSecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a text field read through GetFieldString. Unlike the amounts, it has no
        ''' bolNegative overload. Any numeric meaning is left to callers, because nothing here
        ''' converts it.
        ''' </summary>
        Public Property LD328_RichMinAcc() As String
            Get
                ' Me(column) uses the DataRow indexer, which yields the current cell as an Object,
                ' possibly DBNull. Turning that into a String is left entirely to GetFieldString,
                ' which also receives the column name.
                Return GetFieldString(Me(Me.dt740_221.LD328_RichMinAccColumn), dt740_221.LD328_RichMinAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField is called here with a String and elsewhere with a Decimal or a Short.
                ' Every call passes the current cell first and the column name last, so a change
                ' to its signature touches every setter in this class.
                SetField(Me(Me.dt740_221.LD328_RichMinAccColumn), Value, dt740_221.LD328_RichMinAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' LD331_AccSosp follows the same two-member pattern as LD327_IIAccCedSec, and only the
        ''' column differs. Copying a pair to add a field means renaming the column in all three
        ''' accessor bodies.
        ''' </summary>
        Public Property LD331_AccSosp() As Decimal
            Get
                ' Arguments are evaluated left to right, so the cell is read through the DataRow
                ' indexer before the column name is fetched. The indexer throws on a row marked
                ' Deleted, so this getter fails there before GetFieldDec runs.
                Return GetFieldDec(Me(Me.dt740_221.LD331_AccSospColumn), dt740_221.LD331_AccSospColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter also reads the current cell to pass it as SetField's first argument.
                ' On a Deleted row the assignment therefore throws during that read, and no value
                ' is written.
                SetField(Me(Me.dt740_221.LD331_AccSospColumn), Value, dt740_221.LD331_AccSospColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both overloads read the same cell. For example, after row.LD331_AccSosp = 12.5D, the
        ''' results of row.LD331_AccSosp and row.LD331_AccSosp(False) are identical. Only
        ''' row.LD331_AccSosp(True) can differ, by whatever GetFieldDec does with the flag.
        ''' </summary>
        Public ReadOnly Property LD331_AccSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is forwarded untouched, with no check or substitution applied in this
                ' accessor.
                Return GetFieldDec(Me(Me.dt740_221.LD331_AccSospColumn), dt740_221.LD331_AccSospColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two members of a pair must keep matching names. Renaming only one splits the
        ''' overload set, leaving a plain property with no flag form or a flag form with no setter.
        ''' </summary>
        Public Property LD332_AccAddComSosp() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD332_AccAddComSospColumn), dt740_221.LD332_AccAddComSospColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Me.dt740_221 and the unqualified dt740_221 in the same call resolve to the same
                ' member of the row. The column used for indexing and the one supplying ColumnName
                ' are therefore one instance.
                SetField(Me(Me.dt740_221.LD332_AccAddComSospColumn), Value, dt740_221.LD332_AccAddComSospColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD332_AccAddComSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD332_AccAddComSospColumn), dt740_221.LD332_AccAddComSospColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LD333_AccCedSecSospColumn must belong to the table this row was created from. The
        ''' DataRow indexer throws an ArgumentException for a column from any other table.
        ''' </summary>
        Public Property LD333_AccCedSecSosp() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD333_AccCedSecSospColumn), dt740_221.LD333_AccCedSecSospColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD333_AccCedSecSospColumn), Value, dt740_221.LD333_AccCedSecSospColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD333_AccCedSecSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD333_AccCedSecSospColumn), dt740_221.LD333_AccCedSecSospColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Assigning this amount affects no other column, because the setter hands only this
        ''' column's cell and name to SetField.
        ''' </summary>
        Public Property LD361_ImpLorda() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD361_ImpLordaColumn), dt740_221.LD361_ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD361_ImpLordaColumn), Value, dt740_221.LD361_ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD361_ImpLorda(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD361_ImpLordaColumn), dt740_221.LD361_ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every plain Decimal getter in this class passes False as its last argument. A field
        ''' whose plain getter passed True would read differently from all the others.
        ''' </summary>
        Public Property LD362_DetrCarFam() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD362_DetrCarFamColumn), dt740_221.LD362_DetrCarFamColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD362_DetrCarFamColumn), Value, dt740_221.LD362_DetrCarFamColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD362_DetrCarFam(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD362_DetrCarFamColumn), dt740_221.LD362_DetrCarFamColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The value is stored as a Decimal like the other amounts. These accessors apply no
        ''' rounding or range check, so any scale or bounds come from GetFieldDec, SetField or the
        ''' column definition.
        ''' </summary>
        Public Property LD363_DetrFamNum() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD363_DetrFamNumColumn), dt740_221.LD363_DetrFamNumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD363_DetrFamNumColumn), Value, dt740_221.LD363_DetrFamNumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD363_DetrFamNum(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD363_DetrFamNumColumn), dt740_221.LD363_DetrFamNumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes go only through the base-class helpers. These accessors call no
        ''' BeginEdit, EndEdit or AcceptChanges of their own, so any change to RowState comes from
        ''' SetField or the caller.
        ''' </summary>
        Public Property LD365_CredNoFamNum() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD365_CredNoFamNumColumn), dt740_221.LD365_CredNoFamNumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD365_CredNoFamNumColumn), Value, dt740_221.LD365_CredNoFamNumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD365_CredNoFamNum(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD365_CredNoFamNumColumn), dt740_221.LD365_CredNoFamNumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No accessor relates this field to LD365_CredNoFamNum or LD362_DetrCarFam. Each is an
        ''' independent cell, and writing one leaves the others as they were.
        ''' </summary>
        Public Property LD366_CredFamNumRec() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD366_CredFamNumRecColumn), dt740_221.LD366_CredFamNumRecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD366_CredFamNumRecColumn), Value, dt740_221.LD366_CredFamNumRecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD366_CredFamNumRec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD366_CredFamNumRecColumn), dt740_221.LD366_CredFamNumRecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each column member is named after its field with Column appended. The accessor and its
        ''' column are tied only by that spelling, so a rename has to change both.
        ''' </summary>
        Public Property LD367_DetrLavDip() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD367_DetrLavDipColumn), dt740_221.LD367_DetrLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD367_DetrLavDipColumn), Value, dt740_221.LD367_DetrLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD367_DetrLavDip(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD367_DetrLavDipColumn), dt740_221.LD367_DetrLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD369_DetrOneri() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD369_DetrOneriColumn), dt740_221.LD369_DetrOneriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD369_DetrOneriColumn), Value, dt740_221.LD369_DetrOneriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD369_DetrOneri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD369_DetrOneriColumn), dt740_221.LD369_DetrOneriColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LD370_DetrCanLoc through LD373_CredCanLocRec are four separate cells with identical
        ''' accessor code. Nothing here makes one depend on another.
        ''' </summary>
        Public Property LD370_DetrCanLoc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD370_DetrCanLocColumn), dt740_221.LD370_DetrCanLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD370_DetrCanLocColumn), Value, dt740_221.LD370_DetrCanLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD370_DetrCanLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD370_DetrCanLocColumn), dt740_221.LD370_DetrCanLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD371_CredCanLoc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD371_CredCanLocColumn), dt740_221.LD371_CredCanLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD371_CredCanLocColumn), Value, dt740_221.LD371_CredCanLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD371_CredCanLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD371_CredCanLocColumn), dt740_221.LD371_CredCanLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD372_CredNoCanLoc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD372_CredNoCanLocColumn), dt740_221.LD372_CredNoCanLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD372_CredNoCanLocColumn), Value, dt740_221.LD372_CredNoCanLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD372_CredNoCanLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD372_CredNoCanLocColumn), dt740_221.LD372_CredNoCanLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD373_CredCanLocRec() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD373_CredCanLocRecColumn), dt740_221.LD373_CredCanLocRecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD373_CredCanLocRecColumn), Value, dt740_221.LD373_CredCanLocRecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD373_CredCanLocRec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD373_CredCanLocRecColumn), dt740_221.LD373_CredCanLocRecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a Short read through GetFieldShort. Like LD328_RichMinAcc, it has no bolNegative
        ''' overload. It lives in its own column, apart from LD374_TotDetr, and these accessors
        ''' never write one when the other is set.
        ''' </summary>
        Public Property CalcTotDetr() As Short
            Get
                ' Unlike the Decimal helper, GetFieldShort takes no third argument, so this value
                ' has no flagged variant.
                Return GetFieldShort(Me(Me.dt740_221.CalcTotDetrColumn), dt740_221.CalcTotDetrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is already a Short when it reaches SetField, so only -32768 to 32767 can
                ' be stored. Narrowing happens in the caller: with VB's default overflow checking,
                ' CShort(40000) throws before this setter runs.
                SetField(Me(Me.dt740_221.CalcTotDetrColumn), Value, dt740_221.CalcTotDetrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The total is read from its own column, not summed from the deduction and credit fields
        ''' above. Nothing in this class keeps it in step with them, so whoever sets those fields
        ''' has to update this one too.
        ''' </summary>
        Public Property LD374_TotDetr() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD374_TotDetrColumn), dt740_221.LD374_TotDetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD374_TotDetrColumn), Value, dt740_221.LD374_TotDetrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The total has the same flag overload as the individual amounts, and both of its forms
        ''' read only LD374_TotDetrColumn.
        ''' </summary>
        Public ReadOnly Property LD374_TotDetr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD374_TotDetrColumn), dt740_221.LD374_TotDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The value is read from its own column like every other amount. No accessor here derives
        ''' it from LD361_ImpLorda or LD374_TotDetr, so changing those leaves this value as it was.
        ''' </summary>
        Public Property LD375_ImpNetta() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD375_ImpNettaColumn), dt740_221.LD375_ImpNettaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD375_ImpNettaColumn), Value, dt740_221.LD375_ImpNettaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' row.LD375_ImpNetta(True) also reads only its own cell. The flag changes how that cell is
        ''' read, not which inputs are used.
        ''' </summary>
        Public ReadOnly Property LD375_ImpNetta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD375_ImpNettaColumn), dt740_221.LD375_ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LD376_CreImpEst and the two pairs after it repeat the same pattern. None of them is tied
        ''' to the net figure or to one another.
        ''' </summary>
        Public Property LD376_CreImpEst() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD376_CreImpEstColumn), dt740_221.LD376_CreImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD376_CreImpEstColumn), Value, dt740_221.LD376_CreImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD376_CreImpEst(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD376_CreImpEstColumn), dt740_221.LD376_CreImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The field numbers in the names skip values, such as LD376 to LD381. The accessors depend
        ''' on no numbering, only on the column members they name.
        ''' </summary>
        Public Property LD381_Util() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD381_UtilColumn), dt740_221.LD381_UtilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD381_UtilColumn), Value, dt740_221.LD381_UtilColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD381_Util(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD381_UtilColumn), dt740_221.LD381_UtilColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last pair. Another Decimal field after it needs a read/write property, a
        ''' matching ReadOnly overload and a Column member on the table for both to index.
        ''' </summary>
        Public Property LD382_Rimb() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD382_RimbColumn), dt740_221.LD382_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt740_221.LD382_RimbColumn), Value, dt740_221.LD382_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD382_Rimb(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Like every flagged getter here, this one returns the result of GetFieldDec with
                ' no further change.
                Return GetFieldDec(Me(Me.dt740_221.LD382_RimbColumn), dt740_221.LD382_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

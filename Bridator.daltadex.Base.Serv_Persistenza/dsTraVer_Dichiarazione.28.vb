Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_014Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each accessor passes both the column cell and that column's ColumnName, both taken from
        ''' the same column object. When copying a block for another field, change every column
        ''' reference on the line. Otherwise one column's value is handled under another column's
        ''' name.
        ''' </summary>
        Public Property CodCab() As String
            Get
                ' The row indexer takes the DataColumn object and returns the cell's default
                ' version as an Object. That is the proposed value while the row is being edited,
                ' the current value otherwise, and DBNull.Value when the cell is empty. Converting
                ' that Object to the returned String is done by GetFieldString, not here. On a row
                ' already deleted from its table, the indexer throws before GetFieldString is
                ' reached.
                Return GetFieldString(Me(dtF24_014.CodCabColumn), dtF24_014.CodCabColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A setter writes one column only. Keeping fields of the same line consistent is
                ' left to the caller.
                SetField(Me(dtF24_014.CodCabColumn), value, dtF24_014.CodCabColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' AnnImpNoSol follows the same pattern as CodCab. Because value is a String, assigning
        ''' Nothing hands Nothing to SetField unchanged; no setter in this class replaces it with an
        ''' empty string or a default.
        ''' </summary>
        Public Property AnnImpNoSol() As String
            Get
                Return GetFieldString(Me(dtF24_014.AnnImpNoSolColumn), dtF24_014.AnnImpNoSolColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me(column) is evaluated as an argument before SetField runs, so every setter
                ' reads the cell before writing it. The read uses the same column as the write,
                ' which keeps the old value and the target column paired. On a deleted row that
                ' read throws and nothing is written.
                SetField(Me(dtF24_014.AnnImpNoSolColumn), value, dtF24_014.AnnImpNoSolColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TribERA1, RatERA1, PerERA1, DebERA1 and CreERA1 form numbered group 1. Groups 2 to 5
        ''' below repeat the same members with the digit changed, each with a plain read-write
        ''' decimal and a flagged read-only decimal for both debit and credit.
        ''' </summary>
        Public Property TribERA1() As String
            Get
                Return GetFieldString(Me(dtF24_014.TribERA1Column), dtF24_014.TribERA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.TribERA1Column), value, dtF24_014.TribERA1Column.ColumnName)
            End Set
        End Property
        Public Property RatERA1() As String
            Get
                Return GetFieldString(Me(dtF24_014.RatERA1Column), dtF24_014.RatERA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.RatERA1Column), value, dtF24_014.RatERA1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PerERA1 is a String column. GetFieldString gets no format argument, so any parsing or
        ''' checking of the stored text is up to the caller.
        ''' </summary>
        Public Property PerERA1() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerERA1Column), dtF24_014.PerERA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.PerERA1Column), value, dtF24_014.PerERA1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter fixes the flag to False, and the setter hands the value to SetField as given.
        ''' If a value read through the flagged overload with True is written back here, it is
        ''' stored with whatever sign it carried then.
        ''' </summary>
        Public Property DebERA1() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebERA1Column), dtF24_014.DebERA1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Because value is a Decimal, a caller cannot pass a null through this setter.
                ' Assigning Nothing to DebERA1 converts to 0D, so DebERA1 = Nothing reaches
                ' SetField exactly like DebERA1 = 0D. The same holds for every Decimal setter in
                ' this class.
                SetField(Me(dtF24_014.DebERA1Column), value, dtF24_014.DebERA1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic overloads the property by its parameter list. DebERA1 with no argument is
        ''' the read-write value, while DebERA1(flag) is a read-only view of the same column. The
        ''' plain getter is this call with False. Both reads go through GetFieldDec with the same
        ''' column, so the sign handling lives in one place. Changing the column here but not in the
        ''' plain form would make the two reads disagree.
        ''' </summary>
        Public ReadOnly Property DebERA1(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Only the third argument differs from the plain getter. The property is ReadOnly,
                ' so an assignment such as DebERA1(True) = 5D does not compile; writes must use
                ' DebERA1 without an argument.
                Return GetFieldDec(Me(dtF24_014.DebERA1Column), dtF24_014.DebERA1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' CreERA1 and DebERA1 are separate columns of group 1. Setting one never changes the
        ''' other, so a group can hold a nonzero debit and a nonzero credit at the same time.
        ''' </summary>
        Public Property CreERA1() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA1Column), dtF24_014.CreERA1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtF24_014.CreERA1Column), value, dtF24_014.CreERA1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload resolution picks this form whenever an argument is given. So CreERA1(flag) with
        ''' a Boolean variable reads with that flag, and CreERA1 alone reads with False.
        ''' </summary>
        Public ReadOnly Property CreERA1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA1Column), dtF24_014.CreERA1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every Column member used here has the same type, so the compiler cannot catch a digit
        ''' left over from another group. When editing group 2, check that all four references in
        ''' getter and setter end in 2.
        ''' </summary>
        Public Property TribERA2() As String
            Get
                Return GetFieldString(Me(dtF24_014.TribERA2Column), dtF24_014.TribERA2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.TribERA2Column), value, dtF24_014.TribERA2Column.ColumnName)
            End Set
        End Property
        Public Property RatERA2() As String
            Get
                Return GetFieldString(Me(dtF24_014.RatERA2Column), dtF24_014.RatERA2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.RatERA2Column), value, dtF24_014.RatERA2Column.ColumnName)
            End Set
        End Property
        Public Property PerERA2() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerERA2Column), dtF24_014.PerERA2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.PerERA2Column), value, dtF24_014.PerERA2Column.ColumnName)
            End Set
        End Property
        Public Property DebERA2() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebERA2Column), dtF24_014.DebERA2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtF24_014.DebERA2Column), value, dtF24_014.DebERA2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed on unchanged, and this property adds no sign handling of its own.
        ''' DebERA2(True) and DebERA2(False) differ only in what GetFieldDec does with the third
        ''' argument.
        ''' </summary>
        Public ReadOnly Property DebERA2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebERA2Column), dtF24_014.DebERA2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreERA2() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA2Column), dtF24_014.CreERA2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtF24_014.CreERA2Column), value, dtF24_014.CreERA2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreERA2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA2Column), dtF24_014.CreERA2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' No setter in a group depends on another, so group 3 can be filled in any order or only
        ''' in part. Columns not assigned keep whatever value the row already held.
        ''' </summary>
        Public Property TribERA3() As String
            Get
                Return GetFieldString(Me(dtF24_014.TribERA3Column), dtF24_014.TribERA3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.TribERA3Column), value, dtF24_014.TribERA3Column.ColumnName)
            End Set
        End Property
        Public Property RatERA3() As String
            Get
                Return GetFieldString(Me(dtF24_014.RatERA3Column), dtF24_014.RatERA3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.RatERA3Column), value, dtF24_014.RatERA3Column.ColumnName)
            End Set
        End Property
        Public Property PerERA3() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerERA3Column), dtF24_014.PerERA3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.PerERA3Column), value, dtF24_014.PerERA3Column.ColumnName)
            End Set
        End Property
        Public Property DebERA3() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebERA3Column), dtF24_014.DebERA3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtF24_014.DebERA3Column), value, dtF24_014.DebERA3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DebERA3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebERA3Column), dtF24_014.DebERA3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreERA3() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA3Column), dtF24_014.CreERA3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter passes CreERA3Column.ColumnName, the same name the two getters pass
                ' to GetFieldDec, so reads and writes of CreERA3 are keyed to one column name.
                SetField(Me(dtF24_014.CreERA3Column), value, dtF24_014.CreERA3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreERA3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA3Column), dtF24_014.CreERA3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Group 4 mirrors group 3 member for member. A change to the accessor pattern, such as
        ''' using a different helper, has to be repeated in every group for them to stay consistent.
        ''' </summary>
        Public Property TribERA4() As String
            Get
                Return GetFieldString(Me(dtF24_014.TribERA4Column), dtF24_014.TribERA4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.TribERA4Column), value, dtF24_014.TribERA4Column.ColumnName)
            End Set
        End Property
        Public Property RatERA4() As String
            Get
                Return GetFieldString(Me(dtF24_014.RatERA4Column), dtF24_014.RatERA4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.RatERA4Column), value, dtF24_014.RatERA4Column.ColumnName)
            End Set
        End Property
        Public Property PerERA4() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerERA4Column), dtF24_014.PerERA4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.PerERA4Column), value, dtF24_014.PerERA4Column.ColumnName)
            End Set
        End Property
        Public Property DebERA4() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebERA4Column), dtF24_014.DebERA4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtF24_014.DebERA4Column), value, dtF24_014.DebERA4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Called as DebERA4(True), this reads the same cell that the plain DebERA4 setter writes,
        ''' passing True where the plain getter passes False.
        ''' </summary>
        Public ReadOnly Property DebERA4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebERA4Column), dtF24_014.DebERA4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreERA4() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA4Column), dtF24_014.CreERA4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtF24_014.CreERA4Column), value, dtF24_014.CreERA4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreERA4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA4Column), dtF24_014.CreERA4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Group 5 is the last group whose members are all declared in this part of the class, with
        ''' both plain and flagged decimal forms.
        ''' </summary>
        Public Property TribERA5() As String
            Get
                Return GetFieldString(Me(dtF24_014.TribERA5Column), dtF24_014.TribERA5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.TribERA5Column), value, dtF24_014.TribERA5Column.ColumnName)
            End Set
        End Property
        Public Property RatERA5() As String
            Get
                Return GetFieldString(Me(dtF24_014.RatERA5Column), dtF24_014.RatERA5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.RatERA5Column), value, dtF24_014.RatERA5Column.ColumnName)
            End Set
        End Property
        Public Property PerERA5() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerERA5Column), dtF24_014.PerERA5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.PerERA5Column), value, dtF24_014.PerERA5Column.ColumnName)
            End Set
        End Property
        Public Property DebERA5() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebERA5Column), dtF24_014.DebERA5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtF24_014.DebERA5Column), value, dtF24_014.DebERA5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, after DebERA5 = 12.5D, DebERA5 reads back whatever GetFieldDec returns for
        ''' that cell with False, and DebERA5(True) whatever it returns with True. This class
        ''' applies no sign change itself.
        ''' </summary>
        Public ReadOnly Property DebERA5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebERA5Column), dtF24_014.DebERA5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CreERA5() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA5Column), dtF24_014.CreERA5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtF24_014.CreERA5Column), value, dtF24_014.CreERA5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreERA5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreERA5Column), dtF24_014.CreERA5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Group 6 is split. TribERA6, RatERA6, PerERA6 and the plain DebERA6 are declared here,
        ''' while the flagged DebERA6 and both forms of CreERA6 are declared further on in this
        ''' partial class.
        ''' </summary>
        Public Property TribERA6() As String
            Get
                Return GetFieldString(Me(dtF24_014.TribERA6Column), dtF24_014.TribERA6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.TribERA6Column), value, dtF24_014.TribERA6Column.ColumnName)
            End Set
        End Property
        Public Property RatERA6() As String
            Get
                Return GetFieldString(Me(dtF24_014.RatERA6Column), dtF24_014.RatERA6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.RatERA6Column), value, dtF24_014.RatERA6Column.ColumnName)
            End Set
        End Property
        Public Property PerERA6() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerERA6Column), dtF24_014.PerERA6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtF24_014.PerERA6Column), value, dtF24_014.PerERA6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter passes False like the other plain debit getters. Callers that want the
        ''' flagged form for this line go through GetFieldDec with this column.
        ''' </summary>
        Public Property DebERA6() As Decimal
            Get
                ' Partial class parts are merged into one type. This plain DebERA6 and the flagged
                ' DebERA6 declared further on therefore form a single overload set, called as
                ' DebERA6 and DebERA6(flag).
                Return GetFieldDec(Me(dtF24_014.DebERA6Column), dtF24_014.DebERA6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' This is the only setter for the group 6 debit, since the flagged DebERA6 is
                ' read-only. As with the other Decimal setters, Nothing assigned here arrives at
                ' SetField as 0D.
                SetField(Me(dtF24_014.DebERA6Column), value, dtF24_014.DebERA6Column.ColumnName)
            End Set
        End Property
    End Class

End Class

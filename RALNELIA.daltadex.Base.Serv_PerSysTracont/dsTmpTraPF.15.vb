Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits DataSetBase

    Partial Public Class X804RFRow
        Inherits DataRow

        ''' <summary>
        ''' Sets the pattern that every other property here repeats: a read gives 0D for an empty
        ''' column, and a write of zero empties the column.
        ''' </summary>
        Public Property X804_AltriAccSval As Decimal
            Get
                ' CDec on DBNull.Value throws InvalidCastException, so this Catch is how an empty
                ' column turns into 0D. No IsNull check is made first, so every read of an empty
                ' column raises and catches an exception.
                Try
                    ' The indexer returns Object, and with Option Strict Off the CDec conversion
                    ' is done at run time from whatever type the column holds.
                    Return CDec(Me(Me.dtX804RF.X804_AltriAccSvalColumn))
                Catch e As InvalidCastException
                    ' This is also reached when the column holds a value CDec cannot convert, such
                    ' as non-numeric text, so that value reads as 0D as well. Only
                    ' InvalidCastException is caught. Any other exception from the indexer or the
                    ' conversion reaches the caller.
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores scale and sign, so 0D, 0.00D and -0D all take this
                ' branch and empty the column. For example, setting 12.50D stores 12.50 and reads
                ' back 12.50, while setting 0.00D stores DBNull and reads back 0D.
                If (value = 0D) Then
                    ' Emptying the column instead of writing 0 means that code reading the raw
                    ' column, calling IsNull or filtering on it sees DBNull here, not 0. Such code
                    ' has to treat the two as equal itself to agree with these properties.
                    Me(Me.dtX804RF.X804_AltriAccSvalColumn) = Convert.DBNull
                Else
                    ' Nonzero values, negatives such as -3.75D included, are stored as given.
                    Me(Me.dtX804RF.X804_AltriAccSvalColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each decimal property from here on repeats the pattern above. A change to the null or
        ''' zero handling has to be made in all of them, or reads of different columns in the same
        ''' row will disagree.
        ''' </summary>
        Public Property X804_SpEccQuotaDed As Decimal
            Get
                ' As in the property above, only the read and its conversion sit inside the Try.
                ' The column is found by the column object taken from dtX804RF, not by a name
                ' string, so the property's own name plays no part in which column is read.
                Try
                    ' When the stored value is a Double, CDec converts it. A NaN or an infinity
                    ' raises OverflowException, which this Catch does not handle, so that read
                    ' fails instead of returning 0D.
                    Return CDec(Me(Me.dtX804RF.X804_SpEccQuotaDedColumn))
                Catch e As InvalidCastException
                    ' A stored Date, or any other type with no conversion to Decimal, also lands
                    ' here as InvalidCastException. It therefore reads as 0D, exactly like an
                    ' empty column.
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Only values that compare equal to zero clear the column. 0.0000000001D is
                ' nonzero, so it is stored as given and reads back unchanged.
                If (value = 0D) Then
                    ' Once the row belongs to a table, a column marked ReadOnly makes this
                    ' assignment raise ReadOnlyException. The nonzero branch below behaves the
                    ' same way.
                    Me(Me.dtX804RF.X804_SpEccQuotaDedColumn) = Convert.DBNull
                Else
                    ' The row converts the boxed Decimal to the column's DataType. If that
                    ' conversion fails, the indexer raises ArgumentException and the column keeps
                    ' its previous value.
                    Me(Me.dtX804RF.X804_SpEccQuotaDedColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter touch only X804_DiffCambiAumColumn, so a change made through any
        ''' other property of the row leaves this value as it was.
        ''' </summary>
        Public Property X804_DiffCambiAum As Decimal
            Get
                ' Between BeginEdit and EndEdit the indexer returns the proposed value. An amount
                ' written by the setter during an edit is therefore read back here before the edit
                ' ends.
                Try
                    ' When the column holds text, CDec parses it with the current culture. The
                    ' same stored string can then read as different amounts, or as 0D, under
                    ' different number formats.
                    Return CDec(Me(Me.dtX804RF.X804_DiffCambiAumColumn))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Either branch changes only the current version of the column. If the row held 7
                ' when changes were last accepted, a zero written here and then RejectChanges puts
                ' 7 back, and the getter returns 7D again.
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_DiffCambiAumColumn) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_DiffCambiAumColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Take rows holding 12.5, an empty value and -2.5. Summing this property over them gives
        ''' 10, the same as a Sum in DataTable.Compute, which skips DBNull. An Avg in Compute gives
        ''' 5 because it leaves out the empty row, while averaging the property over all three rows
        ''' gives 10/3.
        ''' </summary>
        Public Property X804_CompPosDivAltri As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_CompPosDivAltriColumn))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A ColumnChanging handler on the table sees DBNull, not 0D, as the proposed value
                ' when this property is set to zero. A handler that changes ProposedValue decides
                ' what is actually stored.
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_CompPosDivAltriColumn) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CompPosDivAltriColumn) = value
                End If
            End Set
        End Property

        Public Property X804_VarDivAum As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarDivAumColumn))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A row filter or Select expression that compares this column with 0 matches no
                ' row whose zero came through this setter, because the column holds DBNull. An
                ' expression such as IsNull(column, 0) = 0 matches both the empty rows and the
                ' rows set to zero.
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarDivAumColumn) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDivAumColumn) = value
                End If
            End Set
        End Property

        Public Property X804_QuoLeaseBk_03 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_QuoLeaseBk_03Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' In a DataColumn expression that adds this column to another, an empty value
                ' makes the whole result DBNull. Expression columns therefore do not treat a zero
                ' write as 0 the way the getter does.
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_QuoLeaseBk_03Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_QuoLeaseBk_03Column) = value
                End If
            End Set
        End Property

        Public Property X804_QuoPlusvCess As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_QuoPlusvCessColumn))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' DataSet.WriteXml leaves out columns that hold DBNull, so a zero written here
                ' does not appear in the XML. Reading that XML back leaves the column empty, and
                ' the getter again returns 0D.
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_QuoPlusvCessColumn) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_QuoPlusvCessColumn) = value
                End If
            End Set
        End Property

        Public Property X804_AltriEsPrec As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_AltriEsPrecColumn))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing 0D over a stored amount still marks an Unchanged row as Modified.
                ' HasChanges and GetChanges then include the row, even though the column now holds
                ' only DBNull.
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_AltriEsPrecColumn) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltriEsPrecColumn) = value
                End If
            End Set
        End Property

        Public Property X804_SpeTrasfContab As Decimal
            Get
                ' On a row from NewRow that has not yet been added, the column starts at its
                ' DefaultValue. When that default is DBNull, the getter returns 0D before any set.
                Try
                    Return CDec(Me(Me.dtX804RF.X804_SpeTrasfContabColumn))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_SpeTrasfContabColumn) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_SpeTrasfContabColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The VarAumVal properties from here to X804_VarAumVal57 follow the same rule. Their
        ''' numeric suffixes are not consecutive, and each one maps only to its own column on
        ''' X804RFDataTable, so adding a property also needs a matching column there.
        ''' </summary>
        Public Property X804_VarAumVal01 As Decimal
            Get
                ' There are no properties for suffixes such as 02, 08 and 09, so these amounts can
                ' only be reached one by one through the properties that exist.
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal01Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal01Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal01Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal03 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal03Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal03Column) = Convert.DBNull
                Else
                    ' DataSet.Merge copies a DBNull left by a zero write as DBNull, so merged rows
                    ' keep the empty state rather than a stored 0.
                    Me(Me.dtX804RF.X804_VarAumVal03Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal04 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal04Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal04Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal04Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal05 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal05Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    ' Setting 1.50D stores 1.50, and the getter returns 1.50D, whose ToString
                    ' gives "1.50". Setting 0.00D gives back 0D, whose ToString gives "0", so the
                    ' scale of a zero is not kept.
                    Me(Me.dtX804RF.X804_VarAumVal05Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal05Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal06 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal06Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal06Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal06Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal07 As Decimal
            Get
                Try
                    ' When the column's DataType is Double, a Decimal is converted to Double on
                    ' write. An amount with more significant digits than a Double can hold then
                    ' reads back rounded.
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal07Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal07Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal07Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal10 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal10Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal10Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal10Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal13 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal13Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal13Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal13Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal15 As Decimal
            Get
                Try
                    ' If the column holds a Boolean, CDec follows Visual Basic conversion rules
                    ' and gives -1D for True and 0D for False.
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal15Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal15Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal15Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal17 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal17Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal17Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal17Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal18 As Decimal
            Get
                Try
                    ' If the column holds an Integer or a Long, CDec converts it exactly, so a
                    ' stored 42 reads back as 42D.
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal18Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal18Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal18Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal29 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal29Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal29Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal29Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal30 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal30Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal30Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal30Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal33 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal33Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal33Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal33Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal34 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal34Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal34Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal34Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal35 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal35Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal35Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal35Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the only Boolean column. False is stored as DBNull, so the column only ever
        ''' holds True or nothing, and it cannot carry a separate "unknown" state.
        ''' </summary>
        Public Property X804_TraVal39 As Boolean
            Get
                ' If the column holds a number, CBool gives True for any nonzero value, so a
                ' stored 2 reads as True and a stored 0 reads as False.
                Try
                    ' CBool on DBNull.Value throws InvalidCastException, which the Catch turns
                    ' into False. Any other exception reaches the caller.
                    Return CBool(Me(Me.dtX804RF.X804_TraVal39Column))
                Catch e As InvalidCastException
                    ' Text that is neither a recognised Boolean nor a number, such as "yes", also
                    ' ends up here and reads as False.
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Writing False empties the column. A True that was set earlier is removed rather
                ' than overwritten with False, so readers of the raw column see DBNull, never
                ' False.
                If (value = False) Then
                    ' Rows cleared through this setter hold DBNull, so a filter that tests this
                    ' column for False finds none of them, while a test for True finds every row
                    ' set to True here.
                    Me(Me.dtX804RF.X804_TraVal39Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_TraVal39Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is a separate column from X804_TraVal39. Clearing the flag leaves this amount as it
        ''' is, and setting this amount to zero leaves the flag as it is.
        ''' </summary>
        Public Property X804_VarAumVal39 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal39Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Clearing this amount and clearing X804_TraVal39 are two separate writes, each
                ' with its own column change, so code that needs both cleared must set both
                ' properties.
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal39Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal39Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal43 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal43Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal43Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal43Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal44 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal44Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal44Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal44Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal47 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal47Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    ' A DataView sorted ascending on this column puts DBNull first. Rows set to 0D
                    ' therefore sort before negative amounts such as -5D, not between -5D and 5D.
                    Me(Me.dtX804RF.X804_VarAumVal47Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal47Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal53 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal53Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    Me(Me.dtX804RF.X804_VarAumVal53Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal53Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal54 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal54Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    ' The setter makes no range check, so a value as large as Decimal.MaxValue
                    ' reaches the column unchanged and only the column's conversion to its
                    ' DataType can reject it.
                    Me(Me.dtX804RF.X804_VarAumVal54Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal54Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal56 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal56Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    ' The setter does not compare the new value with the current one, so setting
                    ' the same nonzero amount twice writes it twice through the indexer.
                    Me(Me.dtX804RF.X804_VarAumVal56Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal56Column) = value
                End If
            End Set
        End Property

        Public Property X804_VarAumVal57 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX804RF.X804_VarAumVal57Column))
                Catch e As InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0D) Then
                    ' This setter is the only place in this class where zero becomes DBNull for
                    ' this column. Code that writes the column through the indexer directly, or
                    ' loads it from a data source, can still leave a stored 0, which the getter
                    ' also returns as 0D.
                    Me(Me.dtX804RF.X804_VarAumVal57Column) = Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal57Column) = value
                End If
            End Set
        End Property

    End Class

End Class

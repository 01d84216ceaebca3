Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X815LMRow
        Inherits DataRow

        ''' <summary>
        ''' Typed accessor for one text column of the table reached through dtX815LM. Reads and
        ''' writes both go through the DataRow indexer. A write therefore raises the table's
        ''' ColumnChanging and ColumnChanged events, and it moves a row whose RowState is Unchanged
        ''' to Modified, even when the new value equals the old one.
        ''' </summary>
        Public Property X815_LM24c1_2() As String
            Get
                Try
                    ' A null column holds DBNull, and CType from DBNull to String throws
                    ' InvalidCastException, so an unset code reads back as "". Only that cast
                    ' failure is caught; any other exception, such as one from reading a deleted
                    ' row, still reaches the caller.
                    Return CType(Me(Me.dtX815LM.X815_LM24c1_2Column), String)
                Catch e As System.InvalidCastException
                    ' The fallback "" is the same value the setter treats as a clear. Reading a
                    ' cleared field and writing the result straight back leaves the column DBNull
                    ' instead of filling it with an empty string.
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In Visual Basic, Nothing compares equal to "", so both a null and an empty
                ' string clear the column to DBNull rather than storing an empty string. The
                ' getter turns that back into "", so either input reads back as "".
                If (value = "") Then
                    ' The clear depends on the column accepting nulls. If the column has
                    ' AllowDBNull set to False, this assignment throws NoNullAllowedException
                    ' instead of clearing the field, and the setter does not catch it.
                    Me(Me.dtX815LM.X815_LM24c1_2Column) = System.Convert.DBNull
                Else
                    ' Codes longer than six characters are cut without warning, for example
                    ' "ABCDEFGH" is stored as "ABCDEF". Shorter codes are kept whole, with no
                    ' padding.
                    Me(Me.dtX815LM.X815_LM24c1_2Column) = Left(value, 6)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amount column that sits next to the LM24 code. The code and the amount are read and
        ''' written independently, so clearing the code with "" leaves this amount where it was, and
        ''' clearing the amount leaves the code.
        ''' </summary>
        Public Property X815_LM24c3_2() As Decimal
            Get
                Try
                    ' DBNull fails the cast and reads as 0D, the same rule as the text getters.
                    ' Code that adds these figures together therefore gets zero for unset fields
                    ' instead of an exception.
                    Return CType(Me(Me.dtX815LM.X815_LM24c3_2Column), Decimal)
                Catch e As System.InvalidCastException
                    ' The 0D fallback equals the value the setter turns into DBNull. Copying an
                    ' empty amount back onto the row keeps it empty, and copying a real zero back
                    ' also leaves the column DBNull.
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Nothing for a Decimal is 0D, so this tests for zero: 0 and 0.00 both store
                ' DBNull. A zero amount and a missing one cannot be told apart afterwards, even
                ' with DataRow.IsNull, which is true for both. Negative amounts are not zero and
                ' are stored as given.
                If (value = Nothing) Then
                    ' A column that rejects nulls throws NoNullAllowedException here when the
                    ' caller passes 0. Assigning 0D and then reading gives 0D, the same result as
                    ' never setting the field at all.
                    Me(Me.dtX815LM.X815_LM24c3_2Column) = System.Convert.DBNull
                Else
                    ' The amount is stored with no rounding or range check here. Any limit on
                    ' scale or size is left to the column itself.
                    Me(Me.dtX815LM.X815_LM24c3_2Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second code column, with the same six-character cut as LM24. For example, "AB12" is
        ''' stored whole as "AB12", and "AB12345" is stored as "AB1234".
        ''' </summary>
        Public Property X815_LM25c1_2() As String
            Get
                Try
                    ' The stored text is returned exactly as held in the column. Nothing here
                    ' trims spaces or changes letter case on the way out.
                    Return CType(Me(Me.dtX815LM.X815_LM25c1_2Column), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' Only an exact empty string or Nothing clears the column. A value made only of
                ' spaces, such as "   ", fails this test and is stored as spaces, so it reads back
                ' as "   " and not as "".
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM25c1_2Column) = System.Convert.DBNull
                Else
                    ' Left counts characters, so a value of exactly six characters passes
                    ' unchanged and only the seventh character onward is dropped.
                    Me(Me.dtX815LM.X815_LM25c1_2Column) = Left(value, 6)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amount for the LM25 pair. Because a zero is stored as DBNull and read as 0D, a sum over
        ''' these fields gives the same total whether the field was set to zero or never set.
        ''' </summary>
        Public Property X815_LM25c3_2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM25c3_2Column), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' For example, setting -15.50D stores -15.50, while setting 0.000D compares equal
                ' to Nothing and stores DBNull.
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM25c3_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM25c3_2Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Third code and amount pair, built the same way as LM24 and LM25. Each setter passes its
        ''' own literal length to Left, so a change to the cut length has to be made in every setter
        ''' separately.
        ''' </summary>
        Public Property X815_LM26c1_2() As String
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM26c1_2Column), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM26c1_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM26c1_2Column) = Left(value, 6)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amount for the LM26 pair. It follows the same zero-to-DBNull rule as every other decimal
        ''' accessor in this class.
        ''' </summary>
        Public Property X815_LM26c3_2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM26c3_2Column), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM26c3_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM26c3_2Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last code column of the LM24 to LM27 run. It keeps six characters and clears on "" or
        ''' Nothing, like the other three.
        ''' </summary>
        Public Property X815_LM27c1_2() As String
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM27c1_2Column), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX815LM.X815_LM27c1_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM27c1_2Column) = Left(value, 6)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amount for the LM27 pair. Reading it never throws for a missing value, so callers may
        ''' read it before it has ever been set.
        ''' </summary>
        Public Property X815_LM27c3_2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM27c3_2Column), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM27c3_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM27c3_2Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stand-alone amount with no matching code column in this class. It keeps the same rules:
        ''' zero clears the column, and a null column reads back as 0D.
        ''' </summary>
        Public Property X815_LM35_AltContr_2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM35_AltContr_2Column), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM35_AltContr_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM35_AltContr_2Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' First of a run of independent decimal columns, c2 through c11 and then c40. The row
        ''' computes no total and no link between them, so any figure derived from these columns has
        ''' to be worked out by the caller and written in through the matching setter.
        ''' </summary>
        Public Property X815_LM40c2_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c2_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c2_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c2_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the only member of the LM40 run whose name has no _Man suffix. Its getter and
        ''' setter behave exactly like those of its neighbours.
        ''' </summary>
        Public Property X815_LM40c3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c3Column), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c3Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Writing 12.5D here stores 12.5. Writing 0D afterwards clears the column back to DBNull,
        ''' and the next read returns 0D.
        ''' </summary>
        Public Property X815_LM40c4_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c4_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c4_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c4_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same amount rules as c4. No value is rounded, so 1.005D is stored with all three decimal
        ''' places unless the column itself limits scale.
        ''' </summary>
        Public Property X815_LM40c5_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c5_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c5_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c5_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Setting this column has no effect on c5 or c7. Each LM40 accessor touches only its own
        ''' column.
        ''' </summary>
        Public Property X815_LM40c6_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c6_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c6_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c6_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Negative values such as -3D are not equal to Nothing and are stored as given. Only an
        ''' exact zero is turned into DBNull.
        ''' </summary>
        Public Property X815_LM40c7_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c7_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c7_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c7_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same read fallback as the rest of the run: a column holding DBNull reads as 0D instead
        ''' of raising InvalidCastException to the caller.
        ''' </summary>
        Public Property X815_LM40c8_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c8_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c8_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c8_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same write rule as the rest of the run. For example, 100D is stored as 100D, and 0.00D
        ''' is stored as DBNull.
        ''' </summary>
        Public Property X815_LM40c9_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c9_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c9_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c9_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' First two-digit member of the run. Its behaviour is identical to c2 through c9.
        ''' </summary>
        Public Property X815_LM40c10_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c10_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c10_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c10_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last of the consecutive LM40 columns before the jump to c40.
        ''' </summary>
        Public Property X815_LM40c11_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c11_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c11_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c11_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The numbering jumps from c11 to c40 here, but the accessor follows exactly the same
        ''' zero-to-DBNull and DBNull-to-zero rules.
        ''' </summary>
        Public Property X815_LM40c40_Man() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_LM40c40_ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_LM40c40_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c40_ManColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Text column of the S25 group, cut to three characters rather than six. In the group, the
        ''' text columns c1Num and c3Num each sit just before an amount column, c2Imp and c4Imp.
        ''' </summary>
        Public Property X815_S25_c1Num() As String
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S25_c1NumColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX815LM.X815_S25_c1NumColumn) = System.Convert.DBNull
                Else
                    ' These number fields keep three characters, not six, so "12345" is stored as
                    ' "123". Empty text or Nothing still stores DBNull.
                    Me(Me.dtX815LM.X815_S25_c1NumColumn) = Left(value, 3)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amount column of the S25 group. Clearing c1Num with "" does not clear this amount, and
        ''' clearing this amount leaves c1Num unchanged.
        ''' </summary>
        Public Property X815_S25_c2Imp() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S25_c2ImpColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_S25_c2ImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S25_c2ImpColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second S25 text column. "7" is stored as "7" with no zero padding, and "0042" is stored
        ''' as "004".
        ''' </summary>
        Public Property X815_S25_c3Num() As String
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S25_c3NumColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX815LM.X815_S25_c3NumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S25_c3NumColumn) = Left(value, 3)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second S25 amount column, under the usual rules: 0D is stored as DBNull and read back as
        ''' 0D.
        ''' </summary>
        Public Property X815_S25_c4Imp() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S25_c4ImpColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_S25_c4ImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S25_c4ImpColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The S26 group mirrors S25 column for column, with the same three-character cut on its
        ''' text columns.
        ''' </summary>
        Public Property X815_S26_c1Num() As String
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S26_c1NumColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX815LM.X815_S26_c1NumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S26_c1NumColumn) = Left(value, 3)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amount column of the S26 group. It is written and read independently of S26_c1Num.
        ''' </summary>
        Public Property X815_S26_c2Imp() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S26_c2ImpColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_S26_c2ImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S26_c2ImpColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second S26 text column. A value of exactly three characters, such as "123", is kept
        ''' whole.
        ''' </summary>
        Public Property X815_S26_c3Num() As String
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S26_c3NumColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX815LM.X815_S26_c3NumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S26_c3NumColumn) = Left(value, 3)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Second S26 amount column. Only exact zero clears it, so 0.01D is stored as 0.01D.
        ''' </summary>
        Public Property X815_S26_c4Imp() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S26_c4ImpColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_S26_c4ImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S26_c4ImpColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Flag column handled as True or not set. DataRow.IsNull returns True both for a row where
        ''' the flag was never written and for one where it was set to False, so the two cases
        ''' cannot be told apart.
        ''' </summary>
        Public Property X815_S32PossessoDoc() As Boolean
            Get
                Try
                    ' DBNull fails the cast to Boolean and reads as False, which matches what the
                    ' setter stores when given False.
                    Return CType(Me(Me.dtX815LM.X815_S32PossessoDocColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' False is never stored as a value; it clears the column to DBNull. Through this
                ' property the column only holds True or null, and the getter reads null back as
                ' False.
                If (value = False) Then
                    Me(Me.dtX815LM.X815_S32PossessoDocColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S32PossessoDocColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Amount column with no sign check. Despite its name, a negative value such as -20D is
        ''' stored as given.
        ''' </summary>
        Public Property X815_S32CompPositivi() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S32CompPositiviColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_S32CompPositiviColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S32CompPositiviColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Companion amount to CompPositivi, also with no sign check. The two columns are not
        ''' compared or netted against each other anywhere in this class.
        ''' </summary>
        Public Property X815_S32CompNegativi() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S32CompNegativiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_S32CompNegativiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S32CompNegativiColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored value only: nothing here computes it from the LM40 or S32 amounts. A caller that
        ''' changes those amounts must set this column itself if it has to match them.
        ''' </summary>
        Public Property X815_S40TotRit() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S40TotRitColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_S40TotRitColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S40TotRitColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain decimal column with the same rules as the others: zero writes DBNull, and DBNull
        ''' reads back as 0D.
        ''' </summary>
        Public Property X815_S376() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S376Column), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_S376Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S376Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last accessor of the row class. It behaves exactly like S376 and touches only its own
        ''' column.
        ''' </summary>
        Public Property X815_S377() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX815LM.X815_S377Column), Decimal)
                Catch e As System.InvalidCastException
                    Return 0D
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX815LM.X815_S377Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S377Column) = value
                End If
            End Set
        End Property

    End Class

End Class

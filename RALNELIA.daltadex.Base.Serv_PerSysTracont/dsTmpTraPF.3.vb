' Exposes each column of one table row as a typed property that converts between database nulls
' and plain default values. Every getter reads its cell through the row indexer, keyed by a column
' object from dtX801Anagra, and casts it with CType. When the cell holds DBNull the cast throws
' InvalidCastException, which is caught to return String.Empty, False or New Date(0). Every setter
' reverses this: it stores DBNull for String.Empty, False or New Date(0), and otherwise stores the
' value, with each string cut by Left to a fixed length per column. As a result, a default value
' and a null cannot be told apart through these properties, in either direction.
Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class X801AnagraRow
        Inherits DataRow

        '''''' ''' <inheritdoc cref="sysX801.X801_CodComRes"></inheritdoc>
        Public Property X801_CodComRes As String
            Get
                ' Only InvalidCastException is handled here, so any other exception raised by the
                ' row indexer reaches the caller unchanged.
                Try
                    ' CType cannot convert DBNull to String, so a null cell is what sends control
                    ' into the Catch branch below.
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResColumn), String)
                Catch e As System.InvalidCastException
                    ' A null cell reads as String.Empty, which is the same value the setter turns
                    ' back into DBNull. Reading an untouched null and writing it back therefore
                    ' stores DBNull again.
                    Return String.Empty
                End Try
            End Get
            Set
                ' In Visual Basic, = treats a Nothing string as equal to String.Empty. Both
                ' Nothing and an empty string therefore take this branch.
                If value = String.Empty Then
                    ' The cell receives a database null rather than an empty string, and the
                    ' getter maps that null back to String.Empty.
                    Me(Me.dtX801Anagra.X801_CodComResColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most the first 4 characters and returns shorter input
                    ' unchanged. For example, "ABCDEF" is stored as "ABCD" and "AB" as "AB", with
                    ' no error for the dropped tail.
                    Me(Me.dtX801Anagra.X801_CodComResColumn) = Left(value, 4)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_ComRes"></inheritdoc>
        Public Property X801_ComRes As String
            Get
                Try
                    ' Same read pattern as above: a null cell throws inside CType and is returned
                    ' as String.Empty by the Catch.
                    Return CType(Me(Me.dtX801Anagra.X801_ComResColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_ComResColumn) = System.Convert.DBNull
                Else
                    ' Cut to 28 characters. A 35-character value keeps its first 28 and silently
                    ' loses the last 7, so a caller that needs the full text must check the length
                    ' before assigning.
                    Me(Me.dtX801Anagra.X801_ComResColumn) = Left(value, 28)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_ProRes"></inheritdoc>
        Public Property X801_ProRes As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProResColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_ProResColumn) = System.Convert.DBNull
                Else
                    ' Limited to 2 characters, so "ABC" is stored as "AB" and a single character
                    ' passes through as it is.
                    Me(Me.dtX801Anagra.X801_ProResColumn) = Left(value, 2)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_CapRes"></inheritdoc>
        Public Property X801_CapRes As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapResColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_CapResColumn) = System.Convert.DBNull
                Else
                    ' Five-character limit: "123456" is stored as "12345", while "123" is stored
                    ' whole.
                    Me(Me.dtX801Anagra.X801_CapResColumn) = Left(value, 5)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_IndRes"></inheritdoc>
        Public Property X801_IndRes As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndResColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_IndResColumn) = System.Convert.DBNull
                Else
                    ' At most 30 characters are kept. A 42-character value loses its last 12.
                    Me(Me.dtX801Anagra.X801_IndResColumn) = Left(value, 30)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_FrazRes"></inheritdoc>
        Public Property X801_FrazRes As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_FrazResColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_FrazResColumn) = System.Convert.DBNull
                Else
                    ' The same 30-character cut as the previous property applies, so values longer
                    ' than 30 lose their tail.
                    Me(Me.dtX801Anagra.X801_FrazResColumn) = Left(value, 30)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_DomicilioNoRes"></inheritdoc>
        Public Property X801_DomicilioNoRes As Boolean
            Get
                Try
                    ' CType also throws InvalidCastException when converting DBNull to Boolean, so
                    ' an unset flag reads as False.
                    Return CType(Me(Me.dtX801Anagra.X801_DomicilioNoResColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' False is never written as a value. It becomes DBNull, and the getter maps that
                ' null back to False, so through this setter the cell holds only True or null.
                If value = False Then
                    Me(Me.dtX801Anagra.X801_DomicilioNoResColumn) = System.Convert.DBNull
                Else
                    ' Only True reaches this branch.
                    Me(Me.dtX801Anagra.X801_DomicilioNoResColumn) = value
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_VediIstruz"></inheritdoc>
        Public Property X801_VediIstruz As Boolean
            Get
                Try
                    ' A null cell reads as False through the Catch below, the same as a stored
                    ' False.
                    Return CType(Me(Me.dtX801Anagra.X801_VediIstruzColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' A False loaded from the database still reads as False, but writing False back
                ' through this setter replaces it with null.
                If value = False Then
                    Me(Me.dtX801Anagra.X801_VediIstruzColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VediIstruzColumn) = value
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_VarCiv"></inheritdoc>
        Public Property X801_VarCiv As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarCivColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' Same False-to-DBNull rule as the other flags, so assigning False clears the
                ' cell.
                If value = False Then
                    Me(Me.dtX801Anagra.X801_VarCivColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarCivColumn) = value
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_StaCiv"></inheritdoc>
        Public Property X801_StaCiv As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_StaCivColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_StaCivColumn) = System.Convert.DBNull
                Else
                    ' Left with length 1 keeps only the first character, so "AB" is stored as "A".
                    Me(Me.dtX801Anagra.X801_StaCivColumn) = Left(value, 1)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_DatVarCiv"></inheritdoc>
        Public Property X801_DatVarCiv As Date
            Get
                Try
                    ' Converting DBNull to Date throws InvalidCastException, which the Catch turns
                    ' into the empty-date value.
                    Return CType(Me(Me.dtX801Anagra.X801_DatVarCivColumn), Date)
                Catch e As System.InvalidCastException
                    ' New Date(0) is zero ticks, midnight on 1 January of year 1, equal to
                    ' Date.MinValue. Here it stands for "no date".
                    Return New Date(0)
                End Try
            End Get
            Set
                ' Only an exact match with zero ticks counts as empty. Midnight on 1 January of
                ' year 1 becomes DBNull, but one second later on the same day is stored as a real
                ' date.
                If value = New Date(0) Then
                    Me(Me.dtX801Anagra.X801_DatVarCivColumn) = System.Convert.DBNull
                Else
                    ' Any other Date is stored whole, including its time of day, with no rounding.
                    Me(Me.dtX801Anagra.X801_DatVarCivColumn) = value
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_AccEred"></inheritdoc>
        Public Property X801_AccEred As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_AccEredColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_AccEredColumn) = System.Convert.DBNull
                Else
                    ' One-character limit, as in the earlier single-character property: only the
                    ' first character is kept.
                    Me(Me.dtX801Anagra.X801_AccEredColumn) = Left(value, 1)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_LiqVol"></inheritdoc>
        Public Property X801_LiqVol As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_LiqVolColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' Assigning False stores a null, so later reads cannot tell "set to False" from
                ' "never set".
                If value = False Then
                    Me(Me.dtX801Anagra.X801_LiqVolColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_LiqVolColumn) = value
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_SatoLiq"></inheritdoc>
        Public Property X801_SatoLiq As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SatoLiqColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_SatoLiqColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, so a longer code is silently shortened.
                    Me(Me.dtX801Anagra.X801_SatoLiqColumn) = Left(value, 1)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler01"></inheritdoc>
        Public Property X801_Filler01 As Date
            Get
                Try
                    ' Same Date read pattern: a null cell yields New Date(0) through the Catch.
                    Return CType(Me(Me.dtX801Anagra.X801_Filler01Column), Date)
                Catch e As System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                ' As with the other Date property, only the zero-tick date is mapped to DBNull.
                ' Every other date, including early ones, is stored.
                If value = New Date(0) Then
                    Me(Me.dtX801Anagra.X801_Filler01Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler01Column) = value
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler02"></inheritdoc>
        Public Property X801_Filler02 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler02Column), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_Filler02Column) = System.Convert.DBNull
                Else
                    ' The following string properties, with limits of 4, 28, 2, 5, 30, 30 and 2
                    ' characters, repeat in order the limits of the first six string properties
                    ' and then 2 again. The code itself ties them together in no other way.
                    Me(Me.dtX801Anagra.X801_Filler02Column) = Left(value, 4)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler03"></inheritdoc>
        Public Property X801_Filler03 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler03Column), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_Filler03Column) = System.Convert.DBNull
                Else
                    ' A value longer than 28 characters is cut to its first 28.
                    Me(Me.dtX801Anagra.X801_Filler03Column) = Left(value, 28)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler04"></inheritdoc>
        Public Property X801_Filler04 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler04Column), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_Filler04Column) = System.Convert.DBNull
                Else
                    ' Two-character limit: "XYZ" is stored as "XY".
                    Me(Me.dtX801Anagra.X801_Filler04Column) = Left(value, 2)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler05"></inheritdoc>
        Public Property X801_Filler05 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler05Column), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_Filler05Column) = System.Convert.DBNull
                Else
                    ' Five-character limit: "ABCDEFG" is stored as "ABCDE".
                    Me(Me.dtX801Anagra.X801_Filler05Column) = Left(value, 5)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler06"></inheritdoc>
        Public Property X801_Filler06 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler06Column), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_Filler06Column) = System.Convert.DBNull
                Else
                    ' At most 30 characters are kept.
                    Me(Me.dtX801Anagra.X801_Filler06Column) = Left(value, 30)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler07"></inheritdoc>
        Public Property X801_Filler07 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler07Column), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_Filler07Column) = System.Convert.DBNull
                Else
                    ' Also cut to 30 characters, so a 31-character value loses only its last
                    ' character.
                    Me(Me.dtX801Anagra.X801_Filler07Column) = Left(value, 30)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler08"></inheritdoc>
        Public Property X801_Filler08 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler08Column), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_Filler08Column) = System.Convert.DBNull
                Else
                    ' Two-character limit, as in the earlier two-character properties.
                    Me(Me.dtX801Anagra.X801_Filler08Column) = Left(value, 2)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_VarTel"></inheritdoc>
        Public Property X801_VarTel As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarTelColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' Assigning False clears the cell to null, and True is stored as is.
                If value = False Then
                    Me(Me.dtX801Anagra.X801_VarTelColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarTelColumn) = value
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler09"></inheritdoc>
        Public Property X801_Filler09 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler09Column), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_Filler09Column) = System.Convert.DBNull
                Else
                    ' Four-character limit: "ABCDE" is stored as "ABCD".
                    Me(Me.dtX801Anagra.X801_Filler09Column) = Left(value, 4)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_Filler10"></inheritdoc>
        Public Property X801_Filler10 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler10Column), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_Filler10Column) = System.Convert.DBNull
                Else
                    ' Ten-character limit: a 14-character value keeps its first 10 characters.
                    Me(Me.dtX801Anagra.X801_Filler10Column) = Left(value, 10)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_NumTelCel"></inheritdoc>
        Public Property X801_NumTelCel As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NumTelCelColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_NumTelCelColumn) = System.Convert.DBNull
                Else
                    ' At most 12 characters are kept. A 15-character value keeps its first 12 and
                    ' drops 3, and nothing here checks that the characters are digits.
                    Me(Me.dtX801Anagra.X801_NumTelCelColumn) = Left(value, 12)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_EMail"></inheritdoc>
        Public Property X801_EMail As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_EMailColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_EMailColumn) = System.Convert.DBNull
                Else
                    ' Cut to the first 50 characters. A 60-character value loses its last 10, and
                    ' no format check is made before storing.
                    Me(Me.dtX801Anagra.X801_EMailColumn) = Left(value, 50)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_BarVarFisc"></inheritdoc>
        Public Property X801_BarVarFisc As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_BarVarFiscColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' Assigning False clears the cell to null, and the getter reads that null back as
                ' False.
                If value = False Then
                    Me(Me.dtX801Anagra.X801_BarVarFiscColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_BarVarFiscColumn) = value
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_CodComFis"></inheritdoc>
        Public Property X801_CodComFis As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComFisColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_CodComFisColumn) = System.Convert.DBNull
                Else
                    ' Four-character limit: "ABCDE" is stored as "ABCD", and shorter values are
                    ' stored unchanged.
                    Me(Me.dtX801Anagra.X801_CodComFisColumn) = Left(value, 4)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_ComFis"></inheritdoc>
        Public Property X801_ComFis As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComFisColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_ComFisColumn) = System.Convert.DBNull
                Else
                    ' Cut to 28 characters, the same limit as the other 28-character properties.
                    Me(Me.dtX801Anagra.X801_ComFisColumn) = Left(value, 28)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_ProFis"></inheritdoc>
        Public Property X801_ProFis As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProFisColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_ProFisColumn) = System.Convert.DBNull
                Else
                    ' Two-character limit: a longer value keeps its first two characters.
                    Me(Me.dtX801Anagra.X801_ProFisColumn) = Left(value, 2)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_CodReg"></inheritdoc>
        Public Property X801_CodReg As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodRegColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_CodRegColumn) = System.Convert.DBNull
                Else
                    ' Two-character limit, so "123" is stored as "12".
                    Me(Me.dtX801Anagra.X801_CodRegColumn) = Left(value, 2)
                End If
            End Set
        End Property
        '''''' ''' <inheritdoc cref="sysX801.X801_FusioneComuniOld"></inheritdoc>
        Public Property X801_FusioneComuniOld As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_FusioneComuniOldColumn), String)
                Catch e As System.InvalidCastException
                    Return String.Empty
                End Try
            End Get
            Set
                If value = String.Empty Then
                    Me(Me.dtX801Anagra.X801_FusioneComuniOldColumn) = System.Convert.DBNull
                Else
                    ' Four-character limit, as in the other four-character code properties. An
                    ' empty value or Nothing stores DBNull instead, which reads back as
                    ' String.Empty.
                    Me(Me.dtX801Anagra.X801_FusioneComuniOldColumn) = Left(value, 4)
                End If
            End Set
        End Property

    End Class

End Class

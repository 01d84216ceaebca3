' Typed accessors for one row type of the dsTmpTraPF dataset, each reading or writing a single
' column taken from dtX802RE. Decimal properties treat a database null as zero: the getter returns
' Decimal.Zero when the cell cannot be cast, and the setter stores DBNull whenever zero is
' assigned. String properties do the same with the empty string, and their setters also cut the
' value to its first three characters. Reading a property therefore never shows whether a cell
' held an explicit zero or empty string or was never set, because both are stored as null.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
  Inherits DataSetBase

  Partial Public Class X802RERow
    Inherits DataRow

    ''' <summary>
    ''' Assigning 7.5 stores 7.5 and reads back 7.5; assigning 0 clears the cell, and a later read
    ''' returns 0 through the catch below.
    ''' </summary>
    Public Property X802_E17Altre As Decimal
      Get
        ' CDec raises InvalidCastException on a DBNull cell, so the catch turns a null cell into
        ' zero; any other exception from the indexer or the conversion is not caught and reaches
        ' the caller.
        Try
          Return CDec(Me(dtX802RE.X802_E17AltreColumn))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        ' Decimal equality ignores scale, so 0.00 also matches here and is stored as DBNull rather
        ' than as a zero value.
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_E17AltreColumn) = Convert.DBNull
        Else
          ' Only non-zero values reach the cell; negative amounts such as -12.40 are stored
          ' unchanged.
          Me(dtX802RE.X802_E17AltreColumn) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same null-as-zero mapping: setting 3 then 0 leaves the cell null, and the getter reports 0
    ''' both times a zero was involved.
    ''' </summary>
    Public Property X802_E18 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_E18Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_E18Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_E18Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Setting -1 stores -1, because only exact zero is turned into DBNull.
    ''' </summary>
    Public Property X802_E19Div As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_E19DivColumn))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_E19DivColumn) = Convert.DBNull
        Else
          Me(dtX802RE.X802_E19DivColumn) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same mapping as the properties above; a cell that was never filled reads as 0.
    ''' </summary>
    Public Property X802_Filler03 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_Filler03Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_Filler03Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_Filler03Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Reading an unset cell returns 0, not an exception, because the InvalidCastException from the
    ''' null is caught.
    ''' </summary>
    Public Property X802_E19Costi As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_E19CostiColumn))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_E19CostiColumn) = Convert.DBNull
        Else
          Me(dtX802RE.X802_E19CostiColumn) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Zero in and zero out, with DBNull in the cell between the two.
    ''' </summary>
    Public Property X802_E19Altri As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_E19AltriColumn))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_E19AltriColumn) = Convert.DBNull
        Else
          Me(dtX802RE.X802_E19AltriColumn) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same zero-to-DBNull rule; 0.0001 is not zero and is stored as given.
    ''' </summary>
    Public Property X802_E19c3 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_E19c3Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_E19c3Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_E19c3Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' A null cell and a stored zero cannot be told apart through this property, since the setter
    ''' never writes a real zero.
    ''' </summary>
    Public Property X802_E26 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_E26Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_E26Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_E26Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Although this holds a decimal, an assigned zero is still cleared to DBNull like every amount
    ''' in this row.
    ''' </summary>
    Public Property X802_C_TipoTras As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_TipoTrasColumn))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_TipoTrasColumn) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_TipoTrasColumn) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Paired with X802_C_GGPeriodo_17 below, which holds a string of at most three characters for
    ''' the same suffix.
    ''' </summary>
    Public Property X802_C_GGCalc_17 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_GGCalc_17Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_GGCalc_17Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_GGCalc_17Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' String counterpart of the decimal pattern: the empty string is stored as DBNull, and a
    ''' non-empty value is cut to three characters.
    ''' </summary>
    Public Property X802_C_GGPeriodo_17 As String
      Get
        Try
          ' CStr on a DBNull cell throws InvalidCastException, which the catch turns into the
          ' empty string.
          Return CStr(Me(dtX802RE.X802_C_GGPeriodo_17Column))
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(value As String)
        ' In Visual Basic a Nothing string compares equal to "", so assigning Nothing also clears
        ' the cell to DBNull.
        If value = "" Then
          Me(dtX802RE.X802_C_GGPeriodo_17Column) = Convert.DBNull
        Else
          ' Left keeps at most three characters: "12345" is stored as "123" and "ab" as "ab";
          ' spaces are not trimmed, so " " is stored as a single space.
          Me(dtX802RE.X802_C_GGPeriodo_17Column) = Left(value, 3)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same decimal rule; setting 30 stores 30, setting 0 stores DBNull.
    ''' </summary>
    Public Property X802_C_GGCalc_18 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_GGCalc_18Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_GGCalc_18Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_GGCalc_18Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Truncates like the _17 period: "ABCD" becomes "ABC" in the cell and reads back as "ABC".
    ''' </summary>
    Public Property X802_C_GGPeriodo_18 As String
      Get
        Try
          Return CStr(Me(dtX802RE.X802_C_GGPeriodo_18Column))
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(value As String)
        If value = "" Then
          Me(dtX802RE.X802_C_GGPeriodo_18Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_GGPeriodo_18Column) = Left(value, 3)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Zero maps to DBNull on write and DBNull maps back to zero on read.
    ''' </summary>
    Public Property X802_C_GGCalc_19 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_GGCalc_19Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_GGCalc_19Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_GGCalc_19Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' An empty assignment clears the cell; a later read returns "".
    ''' </summary>
    Public Property X802_C_GGPeriodo_19 As String
      Get
        Try
          Return CStr(Me(dtX802RE.X802_C_GGPeriodo_19Column))
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(value As String)
        If value = "" Then
          Me(dtX802RE.X802_C_GGPeriodo_19Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_GGPeriodo_19Column) = Left(value, 3)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Decimal accessor following the same rule as the other _20 columns.
    ''' </summary>
    Public Property X802_C_GGCalc_20 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_GGCalc_20Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_GGCalc_20Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_GGCalc_20Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Three-character cut as in the other period strings; "2024" would be stored as "202".
    ''' </summary>
    Public Property X802_C_GGPeriodo_20 As String
      Get
        Try
          Return CStr(Me(dtX802RE.X802_C_GGPeriodo_20Column))
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(value As String)
        If value = "" Then
          Me(dtX802RE.X802_C_GGPeriodo_20Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_GGPeriodo_20Column) = Left(value, 3)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same decimal rule for the _21 suffix.
    ''' </summary>
    Public Property X802_C_GGCalc_21 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_GGCalc_21Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_GGCalc_21Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_GGCalc_21Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same string rule for the _21 suffix; Nothing and "" both clear the cell.
    ''' </summary>
    Public Property X802_C_GGPeriodo_21 As String
      Get
        Try
          Return CStr(Me(dtX802RE.X802_C_GGPeriodo_21Column))
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(value As String)
        If value = "" Then
          Me(dtX802RE.X802_C_GGPeriodo_21Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_GGPeriodo_21Column) = Left(value, 3)
        End If
      End Set
    End Property

    ''' <summary>
    ''' First of six Cos5 amounts with suffixes 17 to 22; each one stores zero as DBNull on its own.
    ''' </summary>
    Public Property X802_C_Cos5_17 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Cos5_17Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Cos5_17Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Cos5_17Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Reading after assigning 0 gives 0 from the catch, not from a stored value.
    ''' </summary>
    Public Property X802_C_Cos5_18 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Cos5_18Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Cos5_18Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Cos5_18Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Non-zero values, including fractional ones such as 0.5, are stored as given.
    ''' </summary>
    Public Property X802_C_Cos5_19 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Cos5_19Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Cos5_19Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Cos5_19Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same null-as-zero mapping as the other Cos5 columns.
    ''' </summary>
    Public Property X802_C_Cos5_20 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Cos5_20Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Cos5_20Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Cos5_20Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same rule; a row created without this value reads 0.
    ''' </summary>
    Public Property X802_C_Cos5_21 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Cos5_21Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Cos5_21Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Cos5_21Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Last of the Cos5 amounts; the Spe5 group that follows uses the same suffixes 17 to 22.
    ''' </summary>
    Public Property X802_C_Cos5_22 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Cos5_22Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Cos5_22Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Cos5_22Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' First of six Spe5 amounts; each one keeps the zero-to-DBNull rule independently.
    ''' </summary>
    Public Property X802_C_Spe5_17 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Spe5_17Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Spe5_17Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Spe5_17Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Setting 0 clears only this cell and leaves the other Spe5 columns as they are.
    ''' </summary>
    Public Property X802_C_Spe5_18 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Spe5_18Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Spe5_18Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Spe5_18Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same decimal rule for suffix 19.
    ''' </summary>
    Public Property X802_C_Spe5_19 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Spe5_19Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Spe5_19Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Spe5_19Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same decimal rule for suffix 20.
    ''' </summary>
    Public Property X802_C_Spe5_20 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Spe5_20Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Spe5_20Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Spe5_20Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same decimal rule for suffix 21.
    ''' </summary>
    Public Property X802_C_Spe5_21 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Spe5_21Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Spe5_21Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Spe5_21Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Last Spe5 amount; like the others, an explicit zero is never kept as a stored zero.
    ''' </summary>
    Public Property X802_C_Spe5_22 As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_C_Spe5_22Column))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_C_Spe5_22Column) = Convert.DBNull
        Else
          Me(dtX802RE.X802_C_Spe5_22Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Although the name ends in Num, this is a string property: it is cut to three characters with
    ''' no numeric check, so "1234" is stored as "123" and "x" is stored as is.
    ''' </summary>
    Public Property X802_S25_c1Num As String
      Get
        Try
          Return CStr(Me(dtX802RE.X802_S25_c1NumColumn))
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(value As String)
        If value = "" Then
          Me(dtX802RE.X802_S25_c1NumColumn) = Convert.DBNull
        Else
          ' Truncation happens here, in the setter, so a value longer than three characters
          ' written straight into the column would not be shortened.
          Me(dtX802RE.X802_S25_c1NumColumn) = Left(value, 3)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Decimal amount next to the two three-character strings; zero is cleared to DBNull as
    ''' elsewhere.
    ''' </summary>
    Public Property X802_S25_c2Imp As Decimal
      Get
        Try
          Return CDec(Me(dtX802RE.X802_S25_c2ImpColumn))
        Catch e As InvalidCastException
          Return Decimal.Zero
        End Try
      End Get
      Set(value As Decimal)
        If value = Decimal.Zero Then
          Me(dtX802RE.X802_S25_c2ImpColumn) = Convert.DBNull
        Else
          Me(dtX802RE.X802_S25_c2ImpColumn) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same string rule as X802_S25_c1Num: an empty string clears the cell, and anything longer
    ''' than three characters keeps only its first three.
    ''' </summary>
    Public Property X802_S25_c3Num As String
      Get
        Try
          Return CStr(Me(dtX802RE.X802_S25_c3NumColumn))
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(value As String)
        If value = "" Then
          Me(dtX802RE.X802_S25_c3NumColumn) = Convert.DBNull
        Else
          Me(dtX802RE.X802_S25_c3NumColumn) = Left(value, 3)
        End If
      End Set
    End Property

  End Class

End Class

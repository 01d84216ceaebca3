' Exposes the numeric and flag fields of one row of the dataset's X804RF table as typed
' properties, each reading and writing a single column through the row's indexer. Every getter
' casts the stored object and turns a failed cast, as happens with DBNull, into the type's default
' value, so an empty cell reads as 0 or False. Every setter works the other way, storing DBNull
' whenever it receives that default value, so zero and False are never kept as real cell contents.
' The column objects all come from the row's dtX804RF member, and no property reads another or
' depends on call order.
Imports Bridator.Framework.Base.Serv_DefBase.Utils
Partial Public Class dsTmpTraPF
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class X804RFRow
      Inherits DataRow

      ''' <summary>
      ''' Reads and writes one decimal column, treating zero and empty as the same thing: setting 0D
      ''' stores DBNull, and reading DBNull back yields 0D, so a round trip of 0D returns 0D while
      ''' the cell itself stays empty.
      ''' </summary>
      Public Property X804_AssSoloLavoro As Decimal
          Get
              ' Only InvalidCastException is caught here. Anything else raised by the indexer or
              ' the column lookup reaches the caller unchanged, for example an ArgumentException
              ' when the column belongs to another table.
              Try
                  ' The indexer returns Object. CType unboxes a stored Decimal directly, while a
                  ' DBNull cell cannot be converted and raises InvalidCastException, which the
                  ' Catch below absorbs.
                  Return CType(Me(Me.dtX804RF.X804_AssSoloLavoroColumn), Decimal)
              Catch e As InvalidCastException
                  ' In a property typed Decimal, Nothing means 0D, not a null reference. An empty
                  ' cell therefore reads exactly like a stored zero.
                  Return Nothing
              End Try
          End Get
          Set
              ' Comparing a Decimal with Nothing compares it with 0D rather than testing for null.
              ' So 0D, 0.00D and -0D all take this branch, while 0.01D does not.
              If (value = Nothing) Then
                  ' DBNull marks the cell empty. If the column's AllowDBNull is False, this
                  ' assignment throws NoNullAllowedException, so assigning zero fails on such a
                  ' column.
                  Me(Me.dtX804RF.X804_AssSoloLavoroColumn) = System.Convert.DBNull
              Else
                  ' Any non-zero value, negative ones included, is stored as given. For example,
                  ' -125.40D keeps its sign and scale.
                  Me(Me.dtX804RF.X804_AssSoloLavoroColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Reading and writing are symmetric except at zero. Setting 1500D stores and returns 1500D,
      ''' but setting 0D leaves the cell empty, so DataRow.IsNull reports True for this column
      ''' afterwards.
      ''' </summary>
      Public Property X804_Trasferimenti As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_TrasferimentiColumn), Decimal)
              Catch e As InvalidCastException
                  ' A DBNull cell ends up here and the property returns 0D. Callers summing
                  ' several of these properties therefore add zero for empty cells instead of
                  ' failing.
                  Return Nothing
              End Try
          End Get
          Set
              ' Writing zero to a cell that already holds a value clears it to DBNull rather than
              ' overwriting it with 0D.
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_TrasferimentiColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_TrasferimentiColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Follows the same zero-means-empty rule as the properties above. A cell that was never
      ''' assigned also starts empty unless the column has a DefaultValue, and then reads as 0D.
      ''' </summary>
      Public Property X804_MinusvalenzeF23 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_MinusvalenzeF23Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_MinusvalenzeF23Column) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_MinusvalenzeF23Column) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' The getter never throws for an empty cell. Code that must tell "not entered" from "entered
      ''' as zero" has to test the column with IsNull, because this property gives 0D for both.
      ''' </summary>
      Public Property X804_AccTFRFondi As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_AccTFRFondiColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              ' A zero argument, however it was computed (for example 10.5D - 10.5D), is stored as
              ' DBNull.
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_AccTFRFondiColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_AccTFRFondiColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Assigning through the indexer on a row that is already in a table raises the table's
      ''' column-changing events. A write of zero therefore shows up in those events as DBNull, not
      ''' as 0D.
      ''' </summary>
      Public Property X804_ImpIndirEsCorr As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_ImpIndirEsCorrColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_ImpIndirEsCorrColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_ImpIndirEsCorrColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Same conversion rules apply. A stored Decimal of 2500.75D reads back unchanged, and an
      ''' empty cell reads as 0D.
      ''' </summary>
      Public Property X804_ErogLibDaContab As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_ErogLibDaContabColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_ErogLibDaContabColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_ErogLibDaContabColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' If this row was never added to a table but was created from it, the column lookup still
      ''' comes from dtX804RF. Reads and writes work the same before and after the row is added.
      ''' </summary>
      Public Property X804_CostiEsCorr As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_CostiEsCorrColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              ' This branch is the only place the property writes DBNull. Any value other than
              ' zero goes through the Else branch and is stored as a Decimal.
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_CostiEsCorrColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_CostiEsCorrColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Returning 0D on an empty cell means a caller cannot use the result to detect missing data.
      ''' Only the column's null state can do that.
      ''' </summary>
      Public Property X804_AltriCompNeg As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_AltriCompNegColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_AltriCompNegColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_AltriCompNegColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Mirrors the surrounding properties. The getter casts and falls back to 0D, and the setter
      ''' maps 0D to DBNull.
      ''' </summary>
      Public Property X804_AltroGestFin As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_AltroGestFinColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_AltroGestFinColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_AltroGestFinColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' A cast that fails for a reason other than DBNull, for instance a stored value that cannot
      ''' become a Decimal, is also reported as 0D here, because the same InvalidCastException is
      ''' caught.
      ''' </summary>
      Public Property X804_AltriIntOneriFin As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_AltriIntOneriFinColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_AltriIntOneriFinColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_AltriIntOneriFinColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Behaves like every other decimal property in this row. An empty cell gives 0D, and
      ''' assigning 0D empties the cell.
      ''' </summary>
      Public Property X804_Filler09 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_Filler09Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_Filler09Column) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_Filler09Column) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Negative amounts are legitimate inputs here. Setting -40D stores -40D, and only an exact
      ''' zero is turned into DBNull.
      ''' </summary>
      Public Property X804_BeniLocFin As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_BeniLocFinColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_BeniLocFinColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_BeniLocFinColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Reading from a row that has been deleted throws DeletedRowInaccessibleException from the
      ''' indexer, and that exception is not caught by this getter.
      ''' </summary>
      Public Property X804_AltriBeniStrum As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_AltriBeniStrumColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_AltriBeniStrumColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_AltriBeniStrumColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' The only Boolean property in the row, and the zero-means-empty rule applies to it as
      ''' False-means-empty. A cell can hold True or DBNull through this setter, never a stored
      ''' False.
      ''' </summary>
      Public Property X804_EsenteIva As Boolean
          Get
              Try
                  ' A stored True or False casts directly. DBNull fails the cast and falls to the
                  ' Catch.
                  Return CType(Me(Me.dtX804RF.X804_EsenteIvaColumn), Boolean)
              Catch e As InvalidCastException
                  ' Nothing as a Boolean is False, so an empty cell reads as False and the
                  ' property cannot expose a third, unknown state.
                  Return Nothing
              End Try
          End Get
          Set
              ' Comparing a Boolean with Nothing is the same as comparing it with False. Assigning
              ' False therefore takes this branch, for example False stored as DBNull and read
              ' back as False.
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_EsenteIvaColumn) = System.Convert.DBNull
              Else
                  ' Only True reaches this line, so after any assignment the cell contains either
                  ' True or DBNull.
                  Me(Me.dtX804RF.X804_EsenteIvaColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Same decimal pattern resumes here. Setting 0.00D empties the cell, and the scale of a zero
      ''' is never preserved.
      ''' </summary>
      Public Property X804_VolAff As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_VolAffColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_VolAffColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_VolAffColumn) = value
              End If
          End Set
      End Property

      Public Property X804_F32_StudiB As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_F32_StudiBColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_F32_StudiBColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_F32_StudiBColumn) = value
              End If
          End Set
      End Property

      Public Property X804_AltreOp As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_AltreOpColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_AltreOpColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_AltreOpColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' A stored value of 22D reads back as 22D. After assigning 0D, the getter still returns 0D,
      ''' but the row now holds DBNull for this column.
      ''' </summary>
      Public Property X804_Iva As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_IvaColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_IvaColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_IvaColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Each assignment goes straight to the row, so with change tracking the row becomes Modified
      ''' even when zero replaces an already empty cell.
      ''' </summary>
      Public Property X804_SplitPayment As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_SplitPaymentColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_SplitPaymentColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_SplitPaymentColumn) = value
              End If
          End Set
      End Property

      Public Property X804_IvaDiCuiAnniPrec As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_IvaDiCuiAnniPrecColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_IvaDiCuiAnniPrecColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_IvaDiCuiAnniPrecColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Independent of every other property. Writing this column never touches the neighbouring
      ''' decimal columns.
      ''' </summary>
      Public Property X804_IvaDiCuiAnnoCorr As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_IvaDiCuiAnnoCorrColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_IvaDiCuiAnnoCorrColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_IvaDiCuiAnnoCorrColumn) = value
              End If
          End Set
      End Property

      Public Property X804_IvaIntrattenimento As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_IvaIntrattenimentoColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_IvaIntrattenimentoColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_IvaIntrattenimentoColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Zero handling matches the rest. The getter substitutes 0D for an empty or unconvertible
      ''' cell, and the setter clears the cell for 0D.
      ''' </summary>
      Public Property X804_F35_StudiC As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_F35_StudiCColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_F35_StudiCColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_F35_StudiCColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' The Try covers only the cast, so a failure in evaluating dtX804RF or its column reference
      ''' still surfaces as its own exception.
      ''' </summary>
      Public Property X804_AltraIva As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_AltraIvaColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_AltraIvaColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_AltraIvaColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Values with many decimal places are stored as the Decimal given. For example, 0.0001D is
      ''' not zero and is therefore kept.
      ''' </summary>
      Public Property X804_VarAumVal41 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_VarAumVal41Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_VarAumVal41Column) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_VarAumVal41Column) = value
              End If
          End Set
      End Property

      Public Property X804_VarAumVal62 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_VarAumVal62Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_VarAumVal62Column) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_VarAumVal62Column) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Follows the shared rule. Writing zero after a non-zero value leaves DBNull in the cell,
      ''' not 0D.
      ''' </summary>
      Public Property X804_VarAumVal63 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_VarAumVal63Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_VarAumVal63Column) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_VarAumVal63Column) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' A row freshly created and never assigned reads 0D here if the column has no DefaultValue,
      ''' because the cell starts as DBNull.
      ''' </summary>
      Public Property X804_VarAumVal66 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_VarAumVal66Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_VarAumVal66Column) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_VarAumVal66Column) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Same getter and setter pair as the other decimal columns, so empty and zero are
      ''' indistinguishable through this property.
      ''' </summary>
      Public Property X804_Documentazione As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_DocumentazioneColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_DocumentazioneColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_DocumentazioneColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Setting 1D stores 1D. Setting 0D calls the DBNull branch, which throws if the column does
      ''' not allow nulls.
      ''' </summary>
      Public Property X804_NaviRegistroInt As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_NaviRegistroIntColumn), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_NaviRegistroIntColumn) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_NaviRegistroIntColumn) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Reads of this column follow the same 0D fallback as the rest of the row.
      ''' </summary>
      Public Property X804_VarDimVal21 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_VarDimVal21Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_VarDimVal21Column) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_VarDimVal21Column) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Uses the same rule. Only exact zero becomes DBNull, while -0.5D and 0.5D are stored as
      ''' given.
      ''' </summary>
      Public Property X804_VarDimVal71 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_VarDimVal71Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_VarDimVal71Column) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_VarDimVal71Column) = value
              End If
          End Set
      End Property

      Public Property X804_VarDimVal75 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_VarDimVal75Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_VarDimVal75Column) = System.Convert.DBNull
              Else
                  Me(Me.dtX804RF.X804_VarDimVal75Column) = value
              End If
          End Set
      End Property

      ''' <summary>
      ''' Last column accessor in the row. Like the others, it returns 0D for an empty cell and
      ''' stores DBNull for zero.
      ''' </summary>
      Public Property X804_VarDimVal76 As Decimal
          Get
              Try
                  Return CType(Me(Me.dtX804RF.X804_VarDimVal76Column), Decimal)
              Catch e As InvalidCastException
                  Return Nothing
              End Try
          End Get
          Set
              If (value = Nothing) Then
                  Me(Me.dtX804RF.X804_VarDimVal76Column) = System.Convert.DBNull
              Else
                  ' Reached for every non-zero argument, which is written to the cell unchanged.
                  Me(Me.dtX804RF.X804_VarDimVal76Column) = value
              End If
          End Set
      End Property

  End Class

End Class

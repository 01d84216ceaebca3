Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
Inherits DataSetBase

	Partial Public Class _740_620Row
		Inherits DataRowBase

		''' <summary>
		''' For C8C_Riten this class declares only the flagged read; there is no parameterless read
		''' or setter for that column here.
		''' </summary>
		Public ReadOnly Property C8C_Riten(ByVal bolNegative As Boolean) As Long
			Get
				' Me.Item(column) is the DataRow indexer keyed by a DataColumn. It returns the
				' cell's current content as Object, which matches the Of Object type argument, and
				' the column name is passed beside it as a separate string.
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C8C_RitenColumn), Me.dt740_620.C8C_RitenColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Each amount column follows this pair. The read-write property always reads with the flag
		''' set to False, and the read-only overload just below forwards the caller's flag for the
		''' same column. The setter writes through SetField as Int64 and takes no flag, so the flag
		''' choice exists on reads only.
		''' </summary>
		Public Property C8C_AddReg() As Long
			Get
				' Both arguments come from the same C8C_AddRegColumn object on dt740_620. The cell
				' that is read and the name handed to GetFieldlong therefore stay in step, as long
				' as one column reference is used in both places.
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C8C_AddRegColumn), Me.dt740_620.C8C_AddRegColumn.ColumnName, False)
			End Get
			Set
				' The arguments are, in order, the cell's present content, the new Long and the
				' column name. Value is already typed Long, so the Of System.Int64 type argument
				' matches it without any conversion at the call.
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C8C_AddRegColumn), Value, Me.dt740_620.C8C_AddRegColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Calling this with False passes exactly the same arguments as the parameterless read
		''' above, so both forms return the same value when no flag is wanted.
		''' </summary>
		Public ReadOnly Property C8C_AddReg(ByVal bolNegative As Boolean) As Long
			Get
				' VB tells this overload from the read-write property by its argument list.
				' C8C_AddReg with no arguments can be read or assigned, while C8C_AddReg(True) or
				' C8C_AddReg(False) can only be read.
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C8C_AddRegColumn), Me.dt740_620.C8C_AddRegColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C8C_Acconto repeats the pair layout. The read-write property and its flagged overload
		''' are each bound to C8C_AccontoColumn separately, so if one of them is pointed at another
		''' column, the other must change with it.
		''' </summary>
		Public Property C8C_Acconto() As Long
			Get
				' The plain getter passes the literal False, so no caller choice reaches
				' GetFieldlong through it; use C8C_Acconto(True) when the flag is needed.
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C8C_AccontoColumn), Me.dt740_620.C8C_AccontoColumn.ColumnName, False)
			End Get
			Set
				' Assigning C8C_Acconto changes this one column only; this setter recalculates no
				' other amount in the row.
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C8C_AccontoColumn), Value, Me.dt740_620.C8C_AccontoColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The flag is not stored in the row. Each call supplies its own bolNegative, so two reads
		''' of the same cell with different flags reach GetFieldlong with different third arguments.
		''' </summary>
		Public ReadOnly Property C8C_Acconto(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C8C_AccontoColumn), Me.dt740_620.C8C_AccontoColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' A value written through this setter is read back through GetFieldlong rather than
		''' returned directly, so what the getter yields for a written number depends on those base
		''' methods.
		''' </summary>
		Public Property C8C_SaldoAddCom() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C8C_SaldoAddComColumn), Me.dt740_620.C8C_SaldoAddComColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C8C_SaldoAddComColumn), Value, Me.dt740_620.C8C_SaldoAddComColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C8C_SaldoAddCom(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C8C_SaldoAddComColumn), Me.dt740_620.C8C_SaldoAddComColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C8C_AccontoCor and C9_TotAccontoCor further down are separate columns. No accessor here
		''' derives one from the other or updates one when the other is written.
		''' </summary>
		Public Property C8C_AccontoCor() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C8C_AccontoCorColumn), Me.dt740_620.C8C_AccontoCorColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C8C_AccontoCorColumn), Value, Me.dt740_620.C8C_AccontoCorColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C8C_AccontoCor(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C8C_AccontoCorColumn), Me.dt740_620.C8C_AccontoCorColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' The C9_Tot group keeps the same Long pair layout as the C8C group. None of these setters
		''' computes its value from other columns, so each total holds whatever was last assigned or
		''' loaded.
		''' </summary>
		Public Property C9_TotRedd() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotReddColumn), Me.dt740_620.C9_TotReddColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C9_TotReddColumn), Value, Me.dt740_620.C9_TotReddColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C9_TotRedd(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotReddColumn), Me.dt740_620.C9_TotReddColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C9_TotCItaAssCon and C9_TotCItaReddLav below share a prefix but are bound to different
		''' columns, C9_TotCItaAssConColumn and C9_TotCItaReddLavColumn.
		''' </summary>
		Public Property C9_TotCItaAssCon() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotCItaAssConColumn), Me.dt740_620.C9_TotCItaAssConColumn.ColumnName, False)
			End Get
			Set
				' The Long property type, the Of System.Int64 argument and the column in dt740_620
				' must agree. Changing the column's type means changing both declarations in each
				' such pair.
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C9_TotCItaAssConColumn), Value, Me.dt740_620.C9_TotCItaAssConColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C9_TotCItaAssCon(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotCItaAssConColumn), Me.dt740_620.C9_TotCItaAssConColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property C9_TotCItaReddLav() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotCItaReddLavColumn), Me.dt740_620.C9_TotCItaReddLavColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C9_TotCItaReddLavColumn), Value, Me.dt740_620.C9_TotCItaReddLavColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C9_TotCItaReddLav(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotCItaReddLavColumn), Me.dt740_620.C9_TotCItaReddLavColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C9_TotRiten reads and writes its own column; it is not computed from C8C_Riten above.
		''' </summary>
		Public Property C9_TotRiten() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotRitenColumn), Me.dt740_620.C9_TotRitenColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C9_TotRitenColumn), Value, Me.dt740_620.C9_TotRitenColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C9_TotRiten(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotRitenColumn), Me.dt740_620.C9_TotRitenColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C9_TotAddReg, like C8C_AddReg, offers both a plain read with False and a flagged
		''' read-only overload.
		''' </summary>
		Public Property C9_TotAddReg() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotAddRegColumn), Me.dt740_620.C9_TotAddRegColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C9_TotAddRegColumn), Value, Me.dt740_620.C9_TotAddRegColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C9_TotAddReg(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotAddRegColumn), Me.dt740_620.C9_TotAddRegColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C9_TotAcconto, C9_TotSaldoAddCom and C9_TotAccontoCor share name endings with C8C
		''' amounts, but each reads and writes only its own C9 column.
		''' </summary>
		Public Property C9_TotAcconto() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotAccontoColumn), Me.dt740_620.C9_TotAccontoColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C9_TotAccontoColumn), Value, Me.dt740_620.C9_TotAccontoColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C9_TotAcconto(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotAccontoColumn), Me.dt740_620.C9_TotAccontoColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property C9_TotSaldoAddCom() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotSaldoAddComColumn), Me.dt740_620.C9_TotSaldoAddComColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C9_TotSaldoAddComColumn), Value, Me.dt740_620.C9_TotSaldoAddComColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C9_TotSaldoAddCom(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotSaldoAddComColumn), Me.dt740_620.C9_TotSaldoAddComColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property C9_TotAccontoCor() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotAccontoCorColumn), Me.dt740_620.C9_TotAccontoCorColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C9_TotAccontoCorColumn), Value, Me.dt740_620.C9_TotAccontoCorColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C9_TotAccontoCor(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C9_TotAccontoCorColumn), Me.dt740_620.C9_TotAccontoCorColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C10_RITA and C10 are bound to two distinct columns, C10_RITAColumn and C10Column;
		''' neither property reads or writes the other.
		''' </summary>
		Public Property C10_RITA() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C10_RITAColumn), Me.dt740_620.C10_RITAColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C10_RITAColumn), Value, Me.dt740_620.C10_RITAColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C10_RITA(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C10_RITAColumn), Me.dt740_620.C10_RITAColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property C10() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C10Column), Me.dt740_620.C10Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C10Column), Value, Me.dt740_620.C10Column.ColumnName)
			End Set
		End Property
		''' <summary>
		''' C10(True) and C10(False) differ only in the third argument passed to GetFieldlong; the
		''' row and the column are the same.
		''' </summary>
		Public ReadOnly Property C10(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C10Column), Me.dt740_620.C10Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' RitIrpef, RitAccOld, RitSaldo and RitAcc drop the section prefix but keep the pattern: a
		''' Long property that reads with False and writes through SetField, plus a read-only
		''' overload that forwards the flag.
		''' </summary>
		Public Property RitIrpef() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.RitIrpefColumn), Me.dt740_620.RitIrpefColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.RitIrpefColumn), Value, Me.dt740_620.RitIrpefColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property RitIrpef(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.RitIrpefColumn), Me.dt740_620.RitIrpefColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' RitAccOld and RitAcc are separate columns; writing RitAcc leaves RitAccOld as it was.
		''' </summary>
		Public Property RitAccOld() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.RitAccOldColumn), Me.dt740_620.RitAccOldColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.RitAccOldColumn), Value, Me.dt740_620.RitAccOldColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property RitAccOld(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.RitAccOldColumn), Me.dt740_620.RitAccOldColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' As with each Rit amount here, RitSaldo(False) and the plain RitSaldo read pass identical
		''' arguments and so give the same result.
		''' </summary>
		Public Property RitSaldo() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.RitSaldoColumn), Me.dt740_620.RitSaldoColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.RitSaldoColumn), Value, Me.dt740_620.RitSaldoColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property RitSaldo(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.RitSaldoColumn), Me.dt740_620.RitSaldoColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property RitAcc() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.RitAccColumn), Me.dt740_620.RitAccColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.RitAccColumn), Value, Me.dt740_620.RitAccColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property RitAcc(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.RitAccColumn), Me.dt740_620.RitAccColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C11 and C12 follow the same layout with bare column names. Each setter accepts any Long,
		''' including zero and negative values, since nothing here checks the value before SetField.
		''' </summary>
		Public Property C11() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C11Column), Me.dt740_620.C11Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C11Column), Value, Me.dt740_620.C11Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C11(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C11Column), Me.dt740_620.C11Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C12 and C11 are independent, so their writes need no particular order, since neither
		''' setter reads another column.
		''' </summary>
		Public Property C12() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C12Column), Me.dt740_620.C12Column.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C12Column), Value, Me.dt740_620.C12Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C12(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C12Column), Me.dt740_620.C12Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' C14QuoReddEse is a Long amount with the usual flagged overload, while C14_CodTra390 next
		''' to it is an Int16 code with a list check and no overload.
		''' </summary>
		Public Property C14QuoReddEse() As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C14QuoReddEseColumn), Me.dt740_620.C14QuoReddEseColumn.ColumnName, False)
			End Get
			Set
				Me.SetField(Of System.Int64)(Me.Item(Me.dt740_620.C14QuoReddEseColumn), Value, Me.dt740_620.C14QuoReddEseColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property C14QuoReddEse(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Of Object)(Me.Item(Me.dt740_620.C14QuoReddEseColumn), Me.dt740_620.C14QuoReddEseColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' This code is read through GetFieldShort with no sign flag, and it has no flagged
		''' overload, unlike the amount columns above.
		''' </summary>
		Public Property C14_CodTra390() As Int16
			Get
				' The value GetFieldShort returns is not checked again against 0, 1 and 2, so a
				' number that reached the column other than through this setter is returned as it
				' stands.
				Return Me.GetFieldShort(Of Object)(Me.Item(Me.dt740_620.C14_CodTra390Column), Me.dt740_620.C14_CodTra390Column.ColumnName)
			End Get
			Set
				' The check is a substring test on the text of Value, not a list lookup. An Int16
				' prints only as digits with an optional minus sign, so the only texts found
				' inside "0|1|2" are "0", "1" and "2". For example, 3, 12 and -1 all fail, since
				' "3", "12" and "-1" do not appear in that string.
				If "0|1|2".Contains(Value.ToString) = False Then
					' A rejected value only shows a message box that blocks until the user
					' dismisses it. The column keeps its previous content and no exception reaches
					' the caller, so code that assigns this property cannot tell from the call
					' alone whether the write happened.
					MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna C14_CodTra390 della tabella 740_620", MsgBoxStyle.OkOnly, Nothing)
				Else
					' Only 0, 1 and 2 get this far, so these are the only values this setter ever
					' stores.
					Me.SetField(Of System.Int16)(Me.Item(Me.dt740_620.C14_CodTra390Column), Value, Me.dt740_620.C14_CodTra390Column.ColumnName)
				End If
			End Set
		End Property
	End Class

End Class

' Gives the row class of the ds740_151 data set typed accessors, so callers read and write each
' column of table 740_151 as Decimal, Short or Long instead of as untyped objects. Each accessor
' finds its column through the dt740_151 table object. Reads go through GetFieldDec, GetFieldShort
' or GetFieldlong, and writes go through SetField, all inherited from DataRowBase. Most Decimal
' and Long columns also get a read-only overload that takes bolNegative and forwards it unchanged
' to the same getter. A few Short setters accept only a fixed set of codes and refuse anything
' else before the row is touched.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_151
    Inherits DataSetBase
#Region "[Row]"
    Partial Public Class _740_151Row
        Inherits DataRowBase
#Region "[Property]"
		''' <summary>
		''' The Decimal column pattern is a read/write property over one column plus a read-only
		''' overload of the same name, which differs only by its parameter list.
		''' </summary>
		Public Property IRataColl() As Decimal
			Get
				' The raw cell Me(column) and the column's name are passed together. Nothing here
				' checks for an empty or DBNull cell, so whatever the caller gets for such a cell
				' is decided inside GetFieldDec.
				Return Me.GetFieldDec(Me(Me.dt740_151.IRataCollColumn), Me.dt740_151.IRataCollColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				' SetField receives the current cell content, the new value and the column name,
				' so any comparison or change tracking can happen in the base class. This property
				' only forwards them.
				Me.SetField(Me(Me.dt740_151.IRataCollColumn), Value, Me.dt740_151.IRataCollColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' This overload is read-only, so writes must go through the parameterless IRataColl. The
		''' flag is forwarded as-is, so the result for true or false depends entirely on
		''' GetFieldDec.
		''' </summary>
		Public ReadOnly Property IRataColl(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IRataCollColumn), Me.dt740_151.IRataCollColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The IIRataColl, IIIRataColl and IVRataColl pairs repeat the IRataColl pattern, each
		''' pointing at its own column object. To add a similar column, copy both the read/write
		''' property and its bolNegative overload and change every column reference in all three
		''' calls.
		''' </summary>
		Public Property IIRataColl() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IIRataCollColumn), Me.dt740_151.IIRataCollColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(Me.dt740_151.IIRataCollColumn), Value, Me.dt740_151.IIRataCollColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property IIRataColl(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IIRataCollColumn), Me.dt740_151.IIRataCollColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property IIIRataColl() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IIIRataCollColumn), Me.dt740_151.IIIRataCollColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(Me.dt740_151.IIIRataCollColumn), Value, Me.dt740_151.IIIRataCollColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property IIIRataColl(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IIIRataCollColumn), Me.dt740_151.IIIRataCollColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property IVRataColl() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IVRataCollColumn), Me.dt740_151.IVRataCollColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(Me.dt740_151.IVRataCollColumn), Value, Me.dt740_151.IVRataCollColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property IVRataColl(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IVRataCollColumn), Me.dt740_151.IVRataCollColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' TotContrTitDiCui and TotaleContrDiCui are independent columns. Nothing in these
		''' accessors derives one from the other or keeps them in step, so a caller that changes one
		''' must update the other itself.
		''' </summary>
		Public Property TotContrTitDiCui() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.TotContrTitDiCuiColumn), Me.dt740_151.TotContrTitDiCuiColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(Me.dt740_151.TotContrTitDiCuiColumn), Value, Me.dt740_151.TotContrTitDiCuiColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property TotContrTitDiCui(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.TotContrTitDiCuiColumn), Me.dt740_151.TotContrTitDiCuiColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property TotaleContrDiCui() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.TotaleContrDiCuiColumn), Me.dt740_151.TotaleContrDiCuiColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(Me.dt740_151.TotaleContrDiCuiColumn), Value, Me.dt740_151.TotaleContrDiCuiColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property TotaleContrDiCui(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.TotaleContrDiCuiColumn), Me.dt740_151.TotaleContrDiCuiColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Same Decimal pattern for IVRataTitReddMin and IVRataCollReddMin, each with its own
		''' bolNegative overload.
		''' </summary>
		Public Property IVRataTitReddMin() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IVRataTitReddMinColumn), Me.dt740_151.IVRataTitReddMinColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(Me.dt740_151.IVRataTitReddMinColumn), Value, Me.dt740_151.IVRataTitReddMinColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property IVRataTitReddMin(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IVRataTitReddMinColumn), Me.dt740_151.IVRataTitReddMinColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property IVRataCollReddMin() As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IVRataCollReddMinColumn), Me.dt740_151.IVRataCollReddMinColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(Me.dt740_151.IVRataCollReddMinColumn), Value, Me.dt740_151.IVRataCollReddMinColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property IVRataCollReddMin(ByVal bolNegative As Boolean) As Decimal
			Get
				Return Me.GetFieldDec(Me(Me.dt740_151.IVRataCollReddMinColumn), Me.dt740_151.IVRataCollReddMinColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' CalF24Min is a coded Short with a validating setter and no bolNegative overload, so it
		''' can only be read plainly.
		''' </summary>
		Public Property CalF24Min() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_151.CalF24MinColumn), Me.dt740_151.CalF24MinColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                ' Validation is a substring test of the value's text against the allowed codes.
                ' Value 1 gives "1", which occurs in "0|1", so it passes. Value 2 gives "2", which
                ' does not occur, so it is refused. Value -1 gives "-1", which is also absent, so
                ' it is refused too. The text of a Short never contains "|", so only the single
                ' codes listed can match.
                If Not "0|1".Contains(Value.ToString) Then
                    ' MsgBox is modal, so the setter blocks until the message naming the refused
                    ' value and the column is dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalF24Min della tabella 740_151", Value.ToString))
                    ' Leaving here skips SetField, so the column keeps its previous value. No
                    ' exception is raised, so a caller can only detect the refusal by reading the
                    ' property back.
                    Exit Property
                End If
                ' Only values that passed the code check reach this write.
                Me.SetField(Me(Me.dt740_151.CalF24MinColumn), Value, Me.dt740_151.CalF24MinColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' CreF24MinPre and CreF24MinCor are Long columns read through GetFieldlong. Each has the
		''' same bolNegative read-only overload as the Decimal columns.
		''' </summary>
		Public Property CreF24MinPre() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.CreF24MinPreColumn), Me.dt740_151.CreF24MinPreColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt740_151.CreF24MinPreColumn), Value, Me.dt740_151.CreF24MinPreColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property CreF24MinPre(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.CreF24MinPreColumn), Me.dt740_151.CreF24MinPreColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CreF24MinCor() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.CreF24MinCorColumn), Me.dt740_151.CreF24MinCorColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt740_151.CreF24MinCorColumn), Value, Me.dt740_151.CreF24MinCorColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property CreF24MinCor(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.CreF24MinCorColumn), Me.dt740_151.CreF24MinCorColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' CalF24Ecc uses the same two-code rule as CalF24Min: only 0 and 1 are stored, anything
		''' else shows the message and is dropped.
		''' </summary>
		Public Property CalF24Ecc() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_151.CalF24EccColumn), Me.dt740_151.CalF24EccColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalF24Ecc della tabella 740_151", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_151.CalF24EccColumn), Value, Me.dt740_151.CalF24EccColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' CreF24EccPre and CreF24EccCor follow the Long pattern of CreF24MinPre and CreF24MinCor.
		''' </summary>
		Public Property CreF24EccPre() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.CreF24EccPreColumn), Me.dt740_151.CreF24EccPreColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt740_151.CreF24EccPreColumn), Value, Me.dt740_151.CreF24EccPreColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property CreF24EccPre(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.CreF24EccPreColumn), Me.dt740_151.CreF24EccPreColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CreF24EccCor() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.CreF24EccCorColumn), Me.dt740_151.CreF24EccCorColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt740_151.CreF24EccCorColumn), Value, Me.dt740_151.CreF24EccCorColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property CreF24EccCor(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.CreF24EccCorColumn), Me.dt740_151.CreF24EccCorColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The R3 and R7 columns below are plain Long columns, each with a read/write property and
		''' a bolNegative read-only overload.
		''' </summary>
		Public Property R3c1DetPreC() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.R3c1DetPreCColumn), Me.dt740_151.R3c1DetPreCColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt740_151.R3c1DetPreCColumn), Value, Me.dt740_151.R3c1DetPreCColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property R3c1DetPreC(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.R3c1DetPreCColumn), Me.dt740_151.R3c1DetPreCColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property R3c2DetPreT() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.R3c2DetPreTColumn), Me.dt740_151.R3c2DetPreTColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt740_151.R3c2DetPreTColumn), Value, Me.dt740_151.R3c2DetPreTColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property R3c2DetPreT(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.R3c2DetPreTColumn), Me.dt740_151.R3c2DetPreTColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property R7c1DetPreC() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.R7c1DetPreCColumn), Me.dt740_151.R7c1DetPreCColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt740_151.R7c1DetPreCColumn), Value, Me.dt740_151.R7c1DetPreCColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property R7c1DetPreC(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.R7c1DetPreCColumn), Me.dt740_151.R7c1DetPreCColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property R7c2DetPreT() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.R7c2DetPreTColumn), Me.dt740_151.R7c2DetPreTColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt740_151.R7c2DetPreTColumn), Value, Me.dt740_151.R7c2DetPreTColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property R7c2DetPreT(ByVal bolNegative As Boolean) As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.R7c2DetPreTColumn), Me.dt740_151.R7c2DetPreTColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property SoggIscritto() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_151.SoggIscrittoColumn), Me.dt740_151.SoggIscrittoColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                ' SoggIscritto allows three codes, so 0, 1 and 2 are stored and 3 is refused.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggIscritto della tabella 740_151", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_151.SoggIscrittoColumn), Value, Me.dt740_151.SoggIscrittoColumn.ColumnName)
			End Set
		End Property

		Public Property UtiCredII() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_151.UtiCredIIColumn), Me.dt740_151.UtiCredIIColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
                ' UtiCredII allows four codes, so 0 through 3 are stored and 4 or any negative
                ' value is refused.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCredII della tabella 740_151", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt740_151.UtiCredIIColumn), Value, Me.dt740_151.UtiCredIIColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Unlike SoggIscritto, this setter has no code check: any Short, including negatives, goes
		''' straight to SetField.
		''' </summary>
		Public Property SoggIscrittoSezII() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_151.SoggIscrittoSezIIColumn), Me.dt740_151.SoggIscrittoSezIIColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me(Me.dt740_151.SoggIscrittoSezIIColumn), Value, Me.dt740_151.SoggIscrittoSezIIColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' CalcR2CredAnte and CalcR2CredCompF24 are also Short columns written without any code
		''' check.
		''' </summary>
		Public Property CalcR2CredAnte() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_151.CalcR2CredAnteColumn), Me.dt740_151.CalcR2CredAnteColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me(Me.dt740_151.CalcR2CredAnteColumn), Value, Me.dt740_151.CalcR2CredAnteColumn.ColumnName)
			End Set
		End Property

		Public Property CalcR2CredCompF24() As Short
			Get
				Return Me.GetFieldShort(Me(Me.dt740_151.CalcR2CredCompF24Column), Me.dt740_151.CalcR2CredCompF24Column.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me(Me.dt740_151.CalcR2CredCompF24Column), Value, Me.dt740_151.CalcR2CredCompF24Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' R3CredCompc1C is a Long column with only the read/write property and no bolNegative
		''' overload, so callers needing the flag must call GetFieldlong themselves.
		''' </summary>
		Public Property R3CredCompc1C() As Long
			Get
				Return Me.GetFieldlong(Me(Me.dt740_151.R3CredCompc1CColumn), Me.dt740_151.R3CredCompc1CColumn.ColumnName)
			End Get
			Set(ByVal Value As Long)
				Me.SetField(Me(Me.dt740_151.R3CredCompc1CColumn), Value, Me.dt740_151.R3CredCompc1CColumn.ColumnName)
			End Set
		End Property
#End Region

	End Class
#End Region

End Class

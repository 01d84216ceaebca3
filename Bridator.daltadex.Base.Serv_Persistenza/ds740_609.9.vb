Option Strict Off
Option Explicit On


Partial Public Class ds740_609
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	
    Partial Public Class _740_609Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		
		''' <summary>
		''' The parameterless getter always passes False as the negative flag, so this form gives
		''' the base class's no-negatives reading. Use the overload with bolNegative to read a
		''' signed value.
		''' </summary>
		Public Property P29c1() As Long
			Get
				' Passing the literal False here makes this getter behave exactly like
				' P29c1(False). A call written as P29c1(True) goes to the read-only overload below
				' instead, because Visual Basic picks the property by its argument list and not by
				' its name alone.
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P29c1Column), Me.dt740_609.P29c1Column.ColumnName, false)
			End Get
			Set
				' SetField gets the current cell content, the new value and the column name. The
				' setter itself checks no range, so any Long, including a negative one, goes to
				' the base class unchanged.
				MyBase.SetField(Me(Me.dt740_609.P29c1Column), Value, Me.dt740_609.P29c1Column.ColumnName)
			End Set
		End Property
		
        ''' <summary>
        ''' This overload differs from the property above only in its argument list. It is
        ''' read-only, so writes always go through the parameterless setter. bolNegative is passed
        ''' to GetFieldlong as given, and True asks for negative values to be allowed.
        ''' </summary>
        Public ReadOnly Property P29c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P29c1Column), Me.dt740_609.P29c1Column.ColumnName, bolNegative)
            End Get
        End Property
		
		''' <summary>
		''' P29c2, P29c3 and the three P30 columns repeat the P29c1 pair exactly. Only the column
		''' that is read and written changes, so a change to how one of them is read has to be
		''' copied to all of them by hand.
		''' </summary>
		Public Property P29c2() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P29c2Column), Me.dt740_609.P29c2Column.ColumnName, false)
			End Get
			Set
				' The Set block declares no parameter, so Value is implicitly a Long. With Option
				' Strict Off a Decimal can still be assigned, and it is converted to Long with
				' banker's rounding before SetField sees it. For example, 2.5 is stored as 2 and
				' 3.5 as 4.
				MyBase.SetField(Me(Me.dt740_609.P29c2Column), Value, Me.dt740_609.P29c2Column.ColumnName)
			End Set
		End Property
		
        ''' <summary>
        ''' Like the P29c1 overload, this form exists only for reading. It looks up the same column
        ''' as P29c2 and differs only in passing on the caller's flag.
        ''' </summary>
        Public ReadOnly Property P29c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P29c2Column), Me.dt740_609.P29c2Column.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P29c3() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P29c3Column), Me.dt740_609.P29c3Column.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P29c3Column), Value, Me.dt740_609.P29c3Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P29c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P29c3Column), Me.dt740_609.P29c3Column.ColumnName, bolNegative)
            End Get
        End Property
		
		''' <summary>
		''' P30c1 to P30c3 use the same Long accessor and flag scheme as the P29 columns. None of
		''' these setters links one column to another, so each one is written on its own.
		''' </summary>
		Public Property P30c1() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P30c1Column), Me.dt740_609.P30c1Column.ColumnName, false)
			End Get
			Set
				' The conversion to Long happens at the assignment, before this setter runs. A
				' string such as "12" arrives here as 12, while a string that is not numeric
				' raises InvalidCastException at the call site, so SetField is never reached.
				MyBase.SetField(Me(Me.dt740_609.P30c1Column), Value, Me.dt740_609.P30c1Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P30c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P30c1Column), Me.dt740_609.P30c1Column.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P30c2() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P30c2Column), Me.dt740_609.P30c2Column.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P30c2Column), Value, Me.dt740_609.P30c2Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P30c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P30c2Column), Me.dt740_609.P30c2Column.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P30c3() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P30c3Column), Me.dt740_609.P30c3Column.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P30c3Column), Value, Me.dt740_609.P30c3Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P30c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P30c3Column), Me.dt740_609.P30c3Column.ColumnName, bolNegative)
            End Get
        End Property
		
		''' <summary>
		''' The insertion count is read with the same Long accessor as the amounts, so it follows
		''' the same negative-flag rules.
		''' </summary>
		Public Property NumIns_P32() As Long
			Get
				' NumIns_P26 is a Short with no flag form, but this count is a Long. Its property
				' type therefore admits values above 32767, the Short limit, and it also has a
				' read-only overload that takes a flag.
				Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_P32Column), Me.dt740_609.NumIns_P32Column.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.NumIns_P32Column), Value, Me.dt740_609.NumIns_P32Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property NumIns_P32(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here reads the same NumIns_P32 column as the plain getter. The
                ' signed reading has no storage of its own.
                Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_P32Column), Me.dt740_609.NumIns_P32Column.ColumnName, bolNegative)
            End Get
        End Property
		
		''' <summary>
		''' Text fields are read through GetFieldString, which takes no negative flag, so there is
		''' no bolNegative form of this property.
		''' </summary>
		Public Property P32DatStipSon() As String
			Get
				' The result is whatever string GetFieldString returns. This property does no date
				' parsing or formatting, so callers receive the text as stored and must supply it
				' in that form.
				Return MyBase.GetFieldString(Me(Me.dt740_609.P32DatStipSonColumn), Me.dt740_609.P32DatStipSonColumn.ColumnName)
			End Get
			Set
				' The setter checks neither the length nor the format of the string, so the value
				' goes to SetField as given.
				MyBase.SetField(Me(Me.dt740_609.P32DatStipSonColumn), Value, Me.dt740_609.P32DatStipSonColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' From here on, each amount has a read/write form that reads with False and a read-only
		''' form that takes the caller's flag. A new amount column needs both, or callers that ask
		''' for signed values will not compile against it.
		''' </summary>
		Public Property P32SpesaManSon() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P32SpesaManSonColumn), Me.dt740_609.P32SpesaManSonColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P32SpesaManSonColumn), Value, Me.dt740_609.P32SpesaManSonColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P32SpesaManSon(ByVal bolNegative As Boolean) As Long
            Get
                ' Both forms of P32SpesaManSon read one column. A value written through the plain
                ' setter is what this form returns, subject only to how GetFieldlong treats the
                ' bolNegative flag.
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P32SpesaManSonColumn), Me.dt740_609.P32SpesaManSonColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P32SpesaSon() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P32SpesaSonColumn), Me.dt740_609.P32SpesaSonColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P32SpesaSonColumn), Value, Me.dt740_609.P32SpesaSonColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P32SpesaSon(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P32SpesaSonColumn), Me.dt740_609.P32SpesaSonColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P32IntSon() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P32IntSonColumn), Me.dt740_609.P32IntSonColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P32IntSonColumn), Value, Me.dt740_609.P32IntSonColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P32IntSon(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P32IntSonColumn), Me.dt740_609.P32IntSonColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		''' <summary>
		''' The P32 amounts come in pairs with and without the Son suffix: SpesaMan, Spesa and Int.
		''' Each member of a pair maps to its own column, and no setter here copies a value from one
		''' member to the other.
		''' </summary>
		Public Property P32SpesaMan() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P32SpesaManColumn), Me.dt740_609.P32SpesaManColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P32SpesaManColumn), Value, Me.dt740_609.P32SpesaManColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P32SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P32SpesaManColumn), Me.dt740_609.P32SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P32Spesa() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P32SpesaColumn), Me.dt740_609.P32SpesaColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P32SpesaColumn), Value, Me.dt740_609.P32SpesaColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P32Spesa(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P32SpesaColumn), Me.dt740_609.P32SpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P32Int() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P32IntColumn), Me.dt740_609.P32IntColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P32IntColumn), Value, Me.dt740_609.P32IntColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P32Int(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P32IntColumn), Me.dt740_609.P32IntColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P32Tot() As Long
			Get
				' This getter does not add up the P32 amounts above. It returns only what is
				' stored in its own column, so assigning P32Spesa or P32Int leaves P32Tot as it
				' was.
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P32TotColumn), Me.dt740_609.P32TotColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P32TotColumn), Value, Me.dt740_609.P32TotColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P32Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P32TotColumn), Me.dt740_609.P32TotColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P33Restituite() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P33RestituiteColumn), Me.dt740_609.P33RestituiteColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P33RestituiteColumn), Value, Me.dt740_609.P33RestituiteColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P33Restituite(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P33RestituiteColumn), Me.dt740_609.P33RestituiteColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P33Residuo() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P33ResiduoColumn), Me.dt740_609.P33ResiduoColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P33ResiduoColumn), Value, Me.dt740_609.P33ResiduoColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P33Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P33ResiduoColumn), Me.dt740_609.P33ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P33Totale() As Long
			Get
				' Like P32Tot, this total is read straight from its own column and is not derived
				' here from P33Restituite or P33Residuo.
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P33TotaleColumn), Me.dt740_609.P33TotaleColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P33TotaleColumn), Value, Me.dt740_609.P33TotaleColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P33Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P33TotaleColumn), Me.dt740_609.P33TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property NumIns_P34() As Long
			Get
				' Like NumIns_P32, this count is a Long with a flag overload, so callers can read
				' it either with False or with their own flag.
				Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_P34Column), Me.dt740_609.NumIns_P34Column.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.NumIns_P34Column), Value, Me.dt740_609.NumIns_P34Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property NumIns_P34(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_P34Column), Me.dt740_609.NumIns_P34Column.ColumnName, bolNegative)
            End Get
        End Property
		
		''' <summary>
		''' This is stored as text like P32DatStipSon, so it only has the read/write form.
		''' </summary>
		Public Property P34ParIva() As String
			Get
				' GetFieldString takes no flag, and this property checks neither the length nor
				' the characters of the text in either direction.
				Return MyBase.GetFieldString(Me(Me.dt740_609.P34ParIvaColumn), Me.dt740_609.P34ParIvaColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P34ParIvaColumn), Value, Me.dt740_609.P34ParIvaColumn.ColumnName)
			End Set
		End Property
		
		Public Property P34Imp() As Long
			Get
				' P34Imp, P34Deduzione and P34RL34 each have both forms. P34TotaleImporto below
				' lacks the flag overload, so code written as P34TotaleImporto(True) will not
				' compile.
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P34ImpColumn), Me.dt740_609.P34ImpColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P34ImpColumn), Value, Me.dt740_609.P34ImpColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P34Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34ImpColumn), Me.dt740_609.P34ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P34Deduzione() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P34DeduzioneColumn), Me.dt740_609.P34DeduzioneColumn.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P34DeduzioneColumn), Value, Me.dt740_609.P34DeduzioneColumn.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P34Deduzione(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34DeduzioneColumn), Me.dt740_609.P34DeduzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
		
		Public Property P34RL34() As Long
			Get
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P34RL34Column), Me.dt740_609.P34RL34Column.ColumnName, false)
			End Get
			Set
				MyBase.SetField(Me(Me.dt740_609.P34RL34Column), Value, Me.dt740_609.P34RL34Column.ColumnName)
			End Set
		End Property
		
        Public ReadOnly Property P34RL34(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34RL34Column), Me.dt740_609.P34RL34Column.ColumnName, bolNegative)
            End Get
        End Property
		
		''' <summary>
		''' This property has only the read/write form. Every read of it passes False for the
		''' negative flag, and a signed reading is not available here.
		''' </summary>
		Public Property P34TotaleImporto() As Long
			Get
				' Only its own column is read here. The value is not combined from P34Imp,
				' P34Deduzione or P34RL34.
				Return MyBase.GetFieldlong(Me(Me.dt740_609.P34TotaleImportoColumn), Me.dt740_609.P34TotaleImportoColumn.ColumnName, false)
			End Get
			Set
				' With Option Strict Off, assigning a Double that lies outside the Long range,
				' such as 1E20, raises OverflowException during the implicit conversion, before
				' this setter is entered.
				MyBase.SetField(Me(Me.dt740_609.P34TotaleImportoColumn), Value, Me.dt740_609.P34TotaleImportoColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class

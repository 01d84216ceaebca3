' Extends the typed dataset's row class for the 740_088 table with string properties, each bound
' one-to-one to a column of that table through the dt740_088 table reference. Every getter reads
' the row's raw stored value through the DataRow indexer and hands it, with the column's name, to
' the base class's GetFieldString, which alone decides the returned String. Every setter passes
' the value currently held, the new value and the same name to the base class's SetField. The
' properties keep no state of their own; the DataRow is the only place these values live.
Partial Public Class dsAnagrafica740
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _740_088Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' First of a Yes/No/UnNec group of three separate columns for the QuaVer item; each
		''' accessor here reads or writes only its own column, so any rule that only one of the
		''' three may be set has to be kept by the callers.
		''' </summary>
		Public Property ChkLst_QuaVerYes As String
			Get ' Gestione campo CHAR
				' The indexer Me(column) is evaluated before GetFieldString runs, so the call gets
				' the raw stored Object, which can be DBNull; turning that into a String is left
				' entirely to GetFieldString.
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_QuaVerYesColumn), Me.dt740_088.ChkLst_QuaVerYesColumn.ColumnName)
			End Get
			Set(Value As String)
				' SetField gets the column's current value, the new Value and the column name, but
				' not the DataColumn itself, so in this call the name string is the only thing
				' that identifies the target column.
				Me.SetField(Me(Me.dt740_088.ChkLst_QuaVerYesColumn), Value, Me.dt740_088.ChkLst_QuaVerYesColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Both arguments in each accessor must refer to the same column: pairing one column's
		''' value with another column's name would make GetFieldString or SetField act on a
		''' mismatched name.
		''' </summary>
		Public Property ChkLst_QuaVerNo As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_QuaVerNoColumn), Me.dt740_088.ChkLst_QuaVerNoColumn.ColumnName)
			End Get
			Set(Value As String)
				' As with every setter here, the old value is read first, so on a row already
				' marked Deleted the indexer throws before SetField is reached.
				Me.SetField(Me(Me.dt740_088.ChkLst_QuaVerNoColumn), Value, Me.dt740_088.ChkLst_QuaVerNoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Completes the QuaVer group; UnNec is a third, independent column, not a derived state of
		''' Yes and No.
		''' </summary>
		Public Property ChkLst_QuaVerUnNec As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_QuaVerUnNecColumn), Me.dt740_088.ChkLst_QuaVerUnNecColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_QuaVerUnNecColumn), Value, Me.dt740_088.ChkLst_QuaVerUnNecColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Second Yes/No/UnNec group, for the LettSal item, with the same layout as the QuaVer
		''' group above.
		''' </summary>
		Public Property ChkLst_LettSalYes As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_LettSalYesColumn), Me.dt740_088.ChkLst_LettSalYesColumn.ColumnName)
			End Get
			Set(Value As String)
				' Assigning Nothing is passed to SetField unchanged; whether it is stored as
				' DBNull or rejected is decided there, not in this property.
				Me.SetField(Me(Me.dt740_088.ChkLst_LettSalYesColumn), Value, Me.dt740_088.ChkLst_LettSalYesColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_LettSalNo As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_LettSalNoColumn), Me.dt740_088.ChkLst_LettSalNoColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_LettSalNoColumn), Value, Me.dt740_088.ChkLst_LettSalNoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Closes the LettSal group.
		''' </summary>
		Public Property ChkLst_LettSalUnNec As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_LettSalUnNecColumn), Me.dt740_088.ChkLst_LettSalUnNecColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_LettSalUnNecColumn), Value, Me.dt740_088.ChkLst_LettSalUnNecColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Third Yes/No/UnNec group, for the LettAcc item.
		''' </summary>
		Public Property ChkLst_LettAccYes As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_LettAccYesColumn), Me.dt740_088.ChkLst_LettAccYesColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_LettAccYesColumn), Value, Me.dt740_088.ChkLst_LettAccYesColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_LettAccNo As String
			Get ' Gestione campo CHAR
				' A row freshly added to the table but never assigned here still returns whatever
				' GetFieldString makes of the column's default or DBNull value.
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_LettAccNoColumn), Me.dt740_088.ChkLst_LettAccNoColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_LettAccNoColumn), Value, Me.dt740_088.ChkLst_LettAccNoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Closes the LettAcc group.
		''' </summary>
		Public Property ChkLst_LettAccUnNec As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_LettAccUnNecColumn), Me.dt740_088.ChkLst_LettAccUnNecColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_LettAccUnNecColumn), Value, Me.dt740_088.ChkLst_LettAccUnNecColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Fourth Yes/No/UnNec group, for the ImpTel item.
		''' </summary>
		Public Property ChkLst_ImpTelYes As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_ImpTelYesColumn), Me.dt740_088.ChkLst_ImpTelYesColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_ImpTelYesColumn), Value, Me.dt740_088.ChkLst_ImpTelYesColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_ImpTelNo As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_ImpTelNoColumn), Me.dt740_088.ChkLst_ImpTelNoColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_ImpTelNoColumn), Value, Me.dt740_088.ChkLst_ImpTelNoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Closes the ImpTel group.
		''' </summary>
		Public Property ChkLst_ImpTelUnNec As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_ImpTelUnNecColumn), Me.dt740_088.ChkLst_ImpTelUnNecColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_ImpTelUnNecColumn), Value, Me.dt740_088.ChkLst_ImpTelUnNecColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Fifth Yes/No/UnNec group, for the AbLas item.
		''' </summary>
		Public Property ChkLst_AbLasYes As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_AbLasYesColumn), Me.dt740_088.ChkLst_AbLasYesColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_AbLasYesColumn), Value, Me.dt740_088.ChkLst_AbLasYesColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_AbLasNo As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_AbLasNoColumn), Me.dt740_088.ChkLst_AbLasNoColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_AbLasNoColumn), Value, Me.dt740_088.ChkLst_AbLasNoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Closes the AbLas group.
		''' </summary>
		Public Property ChkLst_AbLasUnNec As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_AbLasUnNecColumn), Me.dt740_088.ChkLst_AbLasUnNecColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_AbLasUnNecColumn), Value, Me.dt740_088.ChkLst_AbLasUnNecColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Date and time for the FornTmp item are held as two separate String columns rather than a
		''' DateTime, so no parsing or format check takes place in this class.
		''' </summary>
		Public Property DatVarFornTmp As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.DatVarFornTmpColumn), Me.dt740_088.DatVarFornTmpColumn.ColumnName)
			End Get
			Set(Value As String)
				' Storing the date leaves OraVarFornTmp untouched; a caller updating both must set
				' each property.
				Me.SetField(Me(Me.dt740_088.DatVarFornTmpColumn), Value, Me.dt740_088.DatVarFornTmpColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Pairs with DatVarFornTmp; the two columns are read and written independently.
		''' </summary>
		Public Property OraVarFornTmp As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.OraVarFornTmpColumn), Me.dt740_088.OraVarFornTmpColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.OraVarFornTmpColumn), Value, Me.dt740_088.OraVarFornTmpColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Sixth Yes/No/UnNec group, for the FornTemp item, next to the date and time columns
		''' above.
		''' </summary>
		Public Property ChkLst_FornTempYes As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_FornTempYesColumn), Me.dt740_088.ChkLst_FornTempYesColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_FornTempYesColumn), Value, Me.dt740_088.ChkLst_FornTempYesColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_FornTempNo As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_FornTempNoColumn), Me.dt740_088.ChkLst_FornTempNoColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_FornTempNoColumn), Value, Me.dt740_088.ChkLst_FornTempNoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Closes the FornTemp group.
		''' </summary>
		Public Property ChkLst_FornTempUnNec As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_FornTempUnNecColumn), Me.dt740_088.ChkLst_FornTempUnNecColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_FornTempUnNecColumn), Value, Me.dt740_088.ChkLst_FornTempUnNecColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Seventh Yes/No/UnNec group, for the Forn item; it is a separate set of columns from
		''' FornTemp.
		''' </summary>
		Public Property ChkLst_FornYes As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_FornYesColumn), Me.dt740_088.ChkLst_FornYesColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_FornYesColumn), Value, Me.dt740_088.ChkLst_FornYesColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_FornNo As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_FornNoColumn), Me.dt740_088.ChkLst_FornNoColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_FornNoColumn), Value, Me.dt740_088.ChkLst_FornNoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Closes the Forn group.
		''' </summary>
		Public Property ChkLst_FornUnNec As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_FornUnNecColumn), Me.dt740_088.ChkLst_FornUnNecColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_FornUnNecColumn), Value, Me.dt740_088.ChkLst_FornUnNecColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Altro01 starts a different layout: a Cod and a Dex column followed by Yes and No
		''' columns, with no UnNec column.
		''' </summary>
		Public Property ChkLst_Altro01Cod As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro01CodColumn), Me.dt740_088.ChkLst_Altro01CodColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro01CodColumn), Value, Me.dt740_088.ChkLst_Altro01CodColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Dex is stored independently of Cod; nothing here looks up or checks one against the
		''' other.
		''' </summary>
		Public Property ChkLst_Altro01Dex As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro01DexColumn), Me.dt740_088.ChkLst_Altro01DexColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro01DexColumn), Value, Me.dt740_088.ChkLst_Altro01DexColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Yes and No for Altro01 are independent columns, like the other groups.
		''' </summary>
		Public Property ChkLst_Altro01Yes As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro01YesColumn), Me.dt740_088.ChkLst_Altro01YesColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro01YesColumn), Value, Me.dt740_088.ChkLst_Altro01YesColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_Altro01No As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro01NoColumn), Me.dt740_088.ChkLst_Altro01NoColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro01NoColumn), Value, Me.dt740_088.ChkLst_Altro01NoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Altro02 repeats the Cod, Dex, Yes, No layout of Altro01 on its own columns.
		''' </summary>
		Public Property ChkLst_Altro02Cod As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro02CodColumn), Me.dt740_088.ChkLst_Altro02CodColumn.ColumnName)
			End Get
			Set(Value As String)
				' Writing a code here changes only this column; Altro01 and Altro03 are
				' unaffected.
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro02CodColumn), Value, Me.dt740_088.ChkLst_Altro02CodColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_Altro02Dex As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro02DexColumn), Me.dt740_088.ChkLst_Altro02DexColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro02DexColumn), Value, Me.dt740_088.ChkLst_Altro02DexColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_Altro02Yes As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro02YesColumn), Me.dt740_088.ChkLst_Altro02YesColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro02YesColumn), Value, Me.dt740_088.ChkLst_Altro02YesColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_Altro02No As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro02NoColumn), Me.dt740_088.ChkLst_Altro02NoColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro02NoColumn), Value, Me.dt740_088.ChkLst_Altro02NoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Altro03 uses the same Cod and Dex pair as the other Altro items.
		''' </summary>
		Public Property ChkLst_Altro03Cod As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro03CodColumn), Me.dt740_088.ChkLst_Altro03CodColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro03CodColumn), Value, Me.dt740_088.ChkLst_Altro03CodColumn.ColumnName)
			End Set
		End Property

		Public Property ChkLst_Altro03Dex As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro03DexColumn), Me.dt740_088.ChkLst_Altro03DexColumn.ColumnName)
			End Get
			Set(Value As String)
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro03DexColumn), Value, Me.dt740_088.ChkLst_Altro03DexColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Yes column for Altro03; like every property in this class, it reads and writes a single
		''' column through the shared GetFieldString and SetField pair.
		''' </summary>
		Public Property ChkLst_Altro03Yes As String
			Get ' Gestione campo CHAR
				Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro03YesColumn), Me.dt740_088.ChkLst_Altro03YesColumn.ColumnName)
			End Get
			Set(Value As String)
				' The name passed here must match the ChkLst_Altro03YesColumn column, since
				' SetField identifies the target column only by that name.
				Me.SetField(Me(Me.dt740_088.ChkLst_Altro03YesColumn), Value, Me.dt740_088.ChkLst_Altro03YesColumn.ColumnName)
			End Set
		End Property

	End Class

End Class

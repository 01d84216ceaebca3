' Gives the row class of the _740_609 table typed accessors, each reading its column through a
' base-row helper (GetFieldlong, GetFieldDec, GetFieldShort or GetFieldString) and writing through
' SetField(Of T), with the column object and its name taken from dt740_609. Most Long and Decimal
' columns come as a pair: a read-write property whose getter passes False for the negative flag,
' and a read-only overload that forwards a caller-supplied bolNegative. Three code properties test
' the incoming value against a pipe-separated list before storing. On a mismatch they show a
' message box and leave the column untouched instead of raising an error.
Imports System.Math
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_609
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " DataTable: _740_609 "

    Partial Public Class _740_609Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only accessor for P80AmmDetrCod1. The caller picks the bolNegative flag, which is
        ''' passed unchanged to GetFieldlong, so any sign handling happens in that helper rather
        ''' than here.
        ''' </summary>
        Public ReadOnly Property P80AmmDetrCod1(ByVal bolNegative As Boolean) As Long
            Get
                ' The row indexer with the DataColumn fetches the stored object, and the column
                ' name travels with it, so the helper gets both. The conversion to Long is done
                ' entirely by GetFieldlong.
                Return Me.GetFieldlong(Me(dt740_609.P80AmmDetrCod1Column), dt740_609.P80AmmDetrCod1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' P80AmmDetrCod2 and its overload below read the same column and differ only in the flag
        ''' handed to GetFieldlong.
        ''' </summary>
        Public Property P80AmmDetrCod2 As Long
            Get
                ' Uses a fixed False flag, so reading P80AmmDetrCod2 gives the same result as
                ' reading P80AmmDetrCod2(False).
                Return Me.GetFieldlong(Me(dt740_609.P80AmmDetrCod2Column), dt740_609.P80AmmDetrCod2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No range check is made here, so any Long is handed to SetField as is.
                Me.SetField(Of Long)(Me(dt740_609.P80AmmDetrCod2Column), Value, dt740_609.P80AmmDetrCod2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB permits overloading a property by its parameter list. The overload has only a getter,
        ''' so writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property P80AmmDetrCod2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P80AmmDetrCod2Column), dt740_609.P80AmmDetrCod2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String columns use GetFieldString, which takes no flag. P82, PA3_SoggPorta, PA8, PA10,
        ''' P12 and PA14 all share this shape.
        ''' </summary>
        Public Property P82 As String
            Get
                Return Me.GetFieldString(Me(dt740_609.P82Column), dt740_609.P82Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_609.P82Column), Value, dt740_609.P82Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Code column whose setter accepts only 0, 1 or 2. The getter has no such check and
        ''' returns whatever is already stored.
        ''' </summary>
        Public Property P83Cod_1 As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_609.P83Cod_1Column), dt740_609.P83Cod_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Contains is a substring test on the decimal text of Value, not a list lookup. It
                ' still gives exact matches because no two digits are adjacent in "0|1|2": 1
                ' becomes "1" and passes, while 3 ("3") and -1 ("-1") are absent.
                If Not ("0|1|2").Contains(Value.ToString) Then
                    ' For a rejected value a modal message box names the value and the column,
                    ' then the setter returns normally. No exception is raised and the previous
                    ' content stays, so callers cannot detect the refusal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P83Cod_1 della tabella 740_609", Value.ToString))
                Else
                    ' Reached only for an accepted code, so values written through this property
                    ' always come from the allowed set.
                    Me.SetField(Of System.Int16)(Me(dt740_609.P83Cod_1Column), Value, dt740_609.P83Cod_1Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' P83Dic_1 and P83_1 follow the paired pattern: a default getter with False, a setter via
        ''' SetField(Of Long), and a read-only overload that forwards bolNegative.
        ''' </summary>
        Public Property P83Dic_1 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P83Dic_1Column), dt740_609.P83Dic_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_609.P83Dic_1Column), Value, dt740_609.P83Dic_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P83Dic_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P83Dic_1Column), dt740_609.P83Dic_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P83_1 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P83_1Column), dt740_609.P83_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_609.P83_1Column), Value, dt740_609.P83_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P83_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P83_1Column), dt740_609.P83_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Validated against the same 0, 1, 2 list as P83Cod_1, so the two literals must change
        ''' together.
        ''' </summary>
        Public Property P83Cod_2 As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_609.P83Cod_2Column), dt740_609.P83Cod_2Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' When editing this literal, remember the substring rule. A list written "10|2"
                ' would also accept 0 and 1, because "0" and "1" occur inside "10".
                If Not ("0|1|2").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P83Cod_2 della tabella 740_609", Value.ToString))
                Else
                    Me.SetField(Of System.Int16)(Me(dt740_609.P83Cod_2Column), Value, dt740_609.P83Cod_2Column.ColumnName)
                End If
            End Set
        End Property
        Public Property P83Dic_2 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P83Dic_2Column), dt740_609.P83Dic_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_609.P83Dic_2Column), Value, dt740_609.P83Dic_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P83Dic_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P83Dic_2Column), dt740_609.P83Dic_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P83_2 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P83_2Column), dt740_609.P83_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_609.P83_2Column), Value, dt740_609.P83_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P83_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P83_2Column), dt740_609.P83_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored with no validation, read through GetFieldShort and written with SetField(Of
        ''' Int16).
        ''' </summary>
        Public Property NumIns_P83 As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_609.NumIns_P83Column), dt740_609.NumIns_P83Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)(Me(dt740_609.NumIns_P83Column), Value, dt740_609.NumIns_P83Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accepts 0 to 3 and 6 to 13; 4 and 5 are not in the list.
        ''' </summary>
        Public Property P90_Codice As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_609.P90_CodiceColumn), dt740_609.P90_CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Trace: for 12 the text "12" occurs in the list, so the value is stored; for 4
                ' the text "4" does not occur, so the message appears. The only adjacent-digit
                ' runs are 10, 11, 12 and 13, so no unlisted number matches by accident. For
                ' example, 21 gives "21", which is absent.
                If Not ("0|1|2|3|6|7|8|9|10|11|12|13").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P90_Codice della tabella 740_609", Value.ToString))
                Else
                    Me.SetField(Of System.Int16)(Me(dt740_609.P90_CodiceColumn), Value, dt740_609.P90_CodiceColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Nothing here links P90_Importo to P90_Codice. Setting one neither checks nor changes the
        ''' other.
        ''' </summary>
        Public Property P90_Importo As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P90_ImportoColumn), dt740_609.P90_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_609.P90_ImportoColumn), Value, dt740_609.P90_ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P90_Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P90_ImportoColumn), dt740_609.P90_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property P90_NumIns As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_609.P90_NumInsColumn), dt740_609.P90_NumInsColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)(Me(dt740_609.P90_NumInsColumn), Value, dt740_609.P90_NumInsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P91_ImportoC1 to C4 are four parallel Long columns, each with a default-False getter and
        ''' a flag-forwarding overload. No rule ties them together here.
        ''' </summary>
        Public Property P91_ImportoC1 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P91_ImportoC1Column), dt740_609.P91_ImportoC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_609.P91_ImportoC1Column), Value, dt740_609.P91_ImportoC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P91_ImportoC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P91_ImportoC1Column), dt740_609.P91_ImportoC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P91_ImportoC2 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P91_ImportoC2Column), dt740_609.P91_ImportoC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_609.P91_ImportoC2Column), Value, dt740_609.P91_ImportoC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P91_ImportoC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P91_ImportoC2Column), dt740_609.P91_ImportoC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P91_ImportoC3 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P91_ImportoC3Column), dt740_609.P91_ImportoC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_609.P91_ImportoC3Column), Value, dt740_609.P91_ImportoC3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P91_ImportoC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P91_ImportoC3Column), dt740_609.P91_ImportoC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P91_ImportoC4 As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P91_ImportoC4Column), dt740_609.P91_ImportoC4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_609.P91_ImportoC4Column), Value, dt740_609.P91_ImportoC4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P91_ImportoC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_609.P91_ImportoC4Column), dt740_609.P91_ImportoC4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PA1_NumSco As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_609.PA1_NumScoColumn), dt740_609.PA1_NumScoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)(Me(dt740_609.PA1_NumScoColumn), Value, dt740_609.PA1_NumScoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PA1 amounts are Decimal, read with GetFieldDec, which takes the same negative flag as
        ''' GetFieldlong. The plain getter again passes False.
        ''' </summary>
        Public Property PA1_Importo As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_609.PA1_ImportoColumn), dt740_609.PA1_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_609.PA1_ImportoColumn), Value, dt740_609.PA1_ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative, so PA1_Importo can be written only through
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property PA1_Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_609.PA1_ImportoColumn), dt740_609.PA1_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PA1_NumFat As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_609.PA1_NumFatColumn), dt740_609.PA1_NumFatColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)(Me(dt740_609.PA1_NumFatColumn), Value, dt740_609.PA1_NumFatColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Mirrors PA1_Importo: Decimal storage, False by default, with a flag-forwarding overload
        ''' below it.
        ''' </summary>
        Public Property PA1_Fattura As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_609.PA1_FatturaColumn), dt740_609.PA1_FatturaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_609.PA1_FatturaColumn), Value, dt740_609.PA1_FatturaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PA1_Fattura(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_609.PA1_FatturaColumn), dt740_609.PA1_FatturaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PA2NumDoc As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_609.PA2NumDocColumn), dt740_609.PA2NumDocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)(Me(dt740_609.PA2NumDocColumn), Value, dt740_609.PA2NumDocColumn.ColumnName)
            End Set
        End Property
        Public Property PA3_SoggPorta As String
            Get
                Return Me.GetFieldString(Me(dt740_609.PA3_SoggPortaColumn), dt740_609.PA3_SoggPortaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_609.PA3_SoggPortaColumn), Value, dt740_609.PA3_SoggPortaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 like the code columns above, but with no allowed-values check, so any Int16 goes
        ''' straight to SetField.
        ''' </summary>
        Public Property PA7_MutuoAcq As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt740_609.PA7_MutuoAcqColumn), dt740_609.PA7_MutuoAcqColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Of System.Int16)(Me(dt740_609.PA7_MutuoAcqColumn), Value, dt740_609.PA7_MutuoAcqColumn.ColumnName)
            End Set
        End Property
        Public Property PA8 As String
            Get
                Return Me.GetFieldString(Me(dt740_609.PA8Column), dt740_609.PA8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_609.PA8Column), Value, dt740_609.PA8Column.ColumnName)
            End Set
        End Property
        Public Property PA10 As String
            Get
                Return Me.GetFieldString(Me(dt740_609.PA10Column), dt740_609.PA10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_609.PA10Column), Value, dt740_609.PA10Column.ColumnName)
            End Set
        End Property
        Public Property P12 As String
            Get
                Return Me.GetFieldString(Me(dt740_609.P12Column), dt740_609.P12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_609.P12Column), Value, dt740_609.P12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other string columns, it is read without a flag and written with SetField(Of
        ''' String), with no length or content check here.
        ''' </summary>
        Public Property PA14 As String
            Get
                Return Me.GetFieldString(Me(dt740_609.PA14Column), dt740_609.PA14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_609.PA14Column), Value, dt740_609.PA14Column.ColumnName)
            End Set
        End Property

    End Class

#End Region


End Class

' Gives each column of the 740_073 table a typed property on its row class, so callers use names
' and .NET types instead of raw cells. Every getter passes the cell and the column's name to a
' base-class reader chosen by type (GetFieldString, GetFieldDec, GetFieldLong or GetFieldShort).
' Every setter passes the cell, the new value and the name to SetField of the same type. All
' accessors go through the row's dt740_073 reference, so it must be set before any property is
' used. Only N5_Sesso checks a value before writing, and most numeric columns add a read-only
' overload that forwards a caller-chosen flag to the reader.
Option Explicit On
Option Strict On
Partial Public Class ds740_073
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_073Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The column name passed to the helpers is read from the column object, not written as a
        ''' literal, so a renamed column changes every call that uses it.
        ''' </summary>
        Public Property N5_CodAna() As String
            Get
                ' Item(column) reads the row's current value, and a deleted row throws
                ' DeletedRowInaccessibleException here before the helper is reached.
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_CodAnaColumn), Me.dt740_073.N5_CodAnaColumn.ColumnName)
            End Get
            Set(value As String)
                ' The setter hands over the cell's present content along with the new value and
                ' the column name, so the helper gets the old and new value together.
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_CodAnaColumn), value, Me.dt740_073.N5_CodAnaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Kept as a String, so no parsing or format check happens in this property.
        ''' </summary>
        Public Property N5_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_DatVarAnaColumn), Me.dt740_073.N5_DatVarAnaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_DatVarAnaColumn), value, Me.dt740_073.N5_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Also a String, with no check on the text's layout, like N5_DatVarAna.
        ''' </summary>
        Public Property N5_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_OraVarAnaColumn), Me.dt740_073.N5_OraVarAnaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_OraVarAnaColumn), value, Me.dt740_073.N5_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N5_DatVarCar and N5_OraVarCar are Strings and are not checked against each other or
        ''' against the Ana pair above.
        ''' </summary>
        Public Property N5_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_DatVarCarColumn), Me.dt740_073.N5_DatVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_DatVarCarColumn), value, Me.dt740_073.N5_DatVarCarColumn.ColumnName)
            End Set
        End Property
        Public Property N5_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_OraVarCarColumn), Me.dt740_073.N5_OraVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_OraVarCarColumn), value, Me.dt740_073.N5_OraVarCarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Plain String column with no length or format check in this accessor.
        ''' </summary>
        Public Property N5_CodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_CodFisColumn), Me.dt740_073.N5_CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_CodFisColumn), value, Me.dt740_073.N5_CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N5_Cognome and N5_Nome are stored independently, and setting one never touches the
        ''' other.
        ''' </summary>
        Public Property N5_Cognome() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_CognomeColumn), Me.dt740_073.N5_CognomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_CognomeColumn), value, Me.dt740_073.N5_CognomeColumn.ColumnName)
            End Set
        End Property
        Public Property N5_Nome() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_NomeColumn), Me.dt740_073.N5_NomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_NomeColumn), value, Me.dt740_073.N5_NomeColumn.ColumnName)
            End Set
        End Property
        Public Property N5_Telefono() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_TelefonoColumn), Me.dt740_073.N5_TelefonoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_TelefonoColumn), value, Me.dt740_073.N5_TelefonoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N5_CodComN and N5_ComNas are separate columns, and nothing here keeps them consistent
        ''' with each other.
        ''' </summary>
        Public Property N5_CodComN() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_CodComNColumn), Me.dt740_073.N5_CodComNColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_CodComNColumn), value, Me.dt740_073.N5_CodComNColumn.ColumnName)
            End Set
        End Property
        Public Property N5_ComNas() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_ComNasColumn), Me.dt740_073.N5_ComNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_ComNasColumn), value, Me.dt740_073.N5_ComNasColumn.ColumnName)
            End Set
        End Property
        Public Property N5_ProNas() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_ProNasColumn), Me.dt740_073.N5_ProNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_ProNasColumn), value, Me.dt740_073.N5_ProNasColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Exposed as String, so no conversion to a date type happens in this property.
        ''' </summary>
        Public Property N5_DatNas() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_DatNasColumn), Me.dt740_073.N5_DatNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_DatNasColumn), value, Me.dt740_073.N5_DatNasColumn.ColumnName)
            End Set
        End Property
        '
        ' Questa funzione effettua un controllo appropriato al tipo
        ' della colonna, che è una combo box. Non sono permessi
        ' valori al di fuori di quelli presenti nella combo
        '
        Public Property N5_Sesso() As String
            Get
                ' The getter returns whatever is stored without checking it, so a value written
                ' straight through Item, which skips the setter's check, comes back unchanged.
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_SessoColumn), Me.dt740_073.N5_SessoColumn.ColumnName)
            End Get
            Set(value As String)
                ' The allowed codes are the pieces between the bars: a blank, M and F. A new code
                ' must be added here with its own separator, because the check below splits this
                ' string on the bars.
                Dim StrCheck As String = " |" + "M" + "|" + "F"
                ' The test matches the value against the separate entries of " |M|F". A single
                ' blank, M or F passes, while a fragment of that string, such as "|" or "M|F", is
                ' refused. The empty string and Nothing skip the test and are stored, so Nothing
                ' clears the column without any message.
                If value <> "" AndAlso Array.IndexOf(StrCheck.Split("|"c), value) < 0 Then
                    ' The caller gets no exception or return value, so the only way to detect a
                    ' refused write is to read the property back. The message waits for the user
                    ' to dismiss it before the setter returns.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N5_Sesso della tabella 740_073", value.ToString))
                    ' Leaving here skips SetField, so the column keeps its previous value.
                    Exit Property
                End If
                ' Reached for M, F, a single blank, the empty string and Nothing.
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_SessoColumn), value, Me.dt740_073.N5_SessoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N5_CodComR, N5_ComRes and the other residence columns below take any text, unlike
        ''' N5_Sesso.
        ''' </summary>
        Public Property N5_CodComR() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_CodComRColumn), Me.dt740_073.N5_CodComRColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_CodComRColumn), value, Me.dt740_073.N5_CodComRColumn.ColumnName)
            End Set
        End Property
        Public Property N5_ComRes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_ComResColumn), Me.dt740_073.N5_ComResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_ComResColumn), value, Me.dt740_073.N5_ComResColumn.ColumnName)
            End Set
        End Property
        Public Property N5_ProRes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_ProResColumn), Me.dt740_073.N5_ProResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_ProResColumn), value, Me.dt740_073.N5_ProResColumn.ColumnName)
            End Set
        End Property
        Public Property N5_IndRes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_IndResColumn), Me.dt740_073.N5_IndResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_IndResColumn), value, Me.dt740_073.N5_IndResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Postal-style codes are held as String, so leading zeros survive, for example "00100"
        ''' stays five characters.
        ''' </summary>
        Public Property N5_CapRes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_CapResColumn), Me.dt740_073.N5_CapResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_CapResColumn), value, Me.dt740_073.N5_CapResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Dom group mirrors the Res group column for column, but the two are never copied or
        ''' compared here.
        ''' </summary>
        Public Property N5_CodComD() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_CodComDColumn), Me.dt740_073.N5_CodComDColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_CodComDColumn), value, Me.dt740_073.N5_CodComDColumn.ColumnName)
            End Set
        End Property
        Public Property N5_ComDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_ComDomColumn), Me.dt740_073.N5_ComDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_ComDomColumn), value, Me.dt740_073.N5_ComDomColumn.ColumnName)
            End Set
        End Property
        Public Property N5_ProDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_ProDomColumn), Me.dt740_073.N5_ProDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_ProDomColumn), value, Me.dt740_073.N5_ProDomColumn.ColumnName)
            End Set
        End Property
        Public Property N5_IndDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_IndDomColumn), Me.dt740_073.N5_IndDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_IndDomColumn), value, Me.dt740_073.N5_IndDomColumn.ColumnName)
            End Set
        End Property
        Public Property N5_CapDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_073.N5_CapDomColumn), Me.dt740_073.N5_CapDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_073.N5_CapDomColumn), value, Me.dt740_073.N5_CapDomColumn.ColumnName)
            End Set
        End Property
        Public Property N5_Quota() As Decimal
            Get
                ' The parameterless getter always passes False, so N5_Quota and N5_Quota(False)
                ' return the same value.
                Return Me.GetFieldDec(Me.Item(Me.dt740_073.N5_QuotaColumn), Me.dt740_073.N5_QuotaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Only this parameterless property can write the column; the overload that takes a
                ' flag is read-only.
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_073.N5_QuotaColumn), value, Me.dt740_073.N5_QuotaColumn.ColumnName)
            End Set
        End Property
        '
        ' Questa funzione recupera la prima occorrenza positiva o negaiva 
        '
        Public ReadOnly Property N5_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Differs from the parameterless getter only in passing the caller's flag instead
                ' of False, and it reads the same cell.
                Return Me.GetFieldDec(Me.Item(Me.dt740_073.N5_QuotaColumn), Me.dt740_073.N5_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuotaPer() As Decimal
            Get
                ' Same Decimal pattern as N5_Quota, with False as the fixed flag.
                Return Me.GetFieldDec(Me.Item(Me.dt740_073.N5_QuotaPerColumn), Me.dt740_073.N5_QuotaPerColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(Me.dt740_073.N5_QuotaPerColumn), value, Me.dt740_073.N5_QuotaPerColumn.ColumnName)
            End Set
        End Property
        '
        ' Questa funzione recupera la prima occorrenza positiva o negaiva 
        '
        Public ReadOnly Property N5_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Passes the caller's flag where the parameterless N5_QuotaPer passes False.
                Return Me.GetFieldDec(Me.Item(Me.dt740_073.N5_QuotaPerColumn), Me.dt740_073.N5_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_GGPer() As Int16
            Get
                ' GetFieldShort takes no flag, so this column has no flagged overload. Values are
                ' limited to the Int16 range, and converting 40000 with CShort throws
                ' OverflowException before the setter runs.
                Return Me.GetFieldShort(Me.Item(Me.dt740_073.N5_GGPerColumn), Me.dt740_073.N5_GGPerColumn.ColumnName)
            End Get
            Set(value As Int16)
                Me.SetField(Of Int16)(Me.Item(Me.dt740_073.N5_GGPerColumn), value, Me.dt740_073.N5_GGPerColumn.ColumnName)
            End Set
        End Property
        Public Property N5_QuoImp() As Int64
            Get
                ' Int64 column read through GetFieldLong, with the fixed flag False as for the
                ' Decimal columns.
                Return Me.GetFieldLong(Me.Item(Me.dt740_073.N5_QuoImpColumn), Me.dt740_073.N5_QuoImpColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_073.N5_QuoImpColumn), value, Me.dt740_073.N5_QuoImpColumn.ColumnName)
            End Set
        End Property
        '
        ' Questa funzione recupera la prima occorrenza positiva o negaiva 
        '
        Public ReadOnly Property N5_QuoImp(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passes the caller's flag instead of False, and reads the same cell as N5_QuoImp.
                Return Me.GetFieldLong(Me.Item(Me.dt740_073.N5_QuoImpColumn), Me.dt740_073.N5_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_ReddEseZFU() As Int64
            Get
                ' Same Int64 pattern as N5_QuoImp.
                Return Me.GetFieldLong(Me.Item(Me.dt740_073.N5_ReddEseZFUColumn), Me.dt740_073.N5_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_073.N5_ReddEseZFUColumn), value, Me.dt740_073.N5_ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        '
        ' Questa funzione recupera la prima occorrenza positiva o negaiva 
        '
        Public ReadOnly Property N5_ReddEseZFU(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passes the caller's flag to GetFieldLong for the same cell.
                Return Me.GetFieldLong(Me.Item(Me.dt740_073.N5_ReddEseZFUColumn), Me.dt740_073.N5_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoRit() As Int64
            Get
                ' Same Int64 pattern as N5_QuoImp.
                Return Me.GetFieldLong(Me.Item(Me.dt740_073.N5_QuoRitColumn), Me.dt740_073.N5_QuoRitColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_073.N5_QuoRitColumn), value, Me.dt740_073.N5_QuoRitColumn.ColumnName)
            End Set
        End Property
        '
        ' Questa funzione recupera la prima occorrenza positiva o negaiva 
        '
        Public ReadOnly Property N5_QuoRit(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passes the caller's flag instead of False.
                Return Me.GetFieldLong(Me.Item(Me.dt740_073.N5_QuoRitColumn), Me.dt740_073.N5_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoCre() As Int64
            Get
                ' Same Int64 pattern as N5_QuoImp.
                Return Me.GetFieldLong(Me.Item(Me.dt740_073.N5_QuoCreColumn), Me.dt740_073.N5_QuoCreColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_073.N5_QuoCreColumn), value, Me.dt740_073.N5_QuoCreColumn.ColumnName)
            End Set
        End Property
        '
        ' Questa funzione recupera la prima occorrenza positiva o negaiva 
        '
        Public ReadOnly Property N5_QuoCre(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passes the caller's flag instead of False.
                Return Me.GetFieldLong(Me.Item(Me.dt740_073.N5_QuoCreColumn), Me.dt740_073.N5_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_UtiCreLim() As Int64
            Get
                ' Unlike the other Int64 columns, this one has no read-only overload, so the flag
                ' is always False and N5_UtiCreLim(True) does not compile.
                Return Me.GetFieldLong(Me.Item(Me.dt740_073.N5_UtiCreLimColumn), Me.dt740_073.N5_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                ' Writes the Int64 value with the same SetField pattern as the other numeric
                ' columns.
                Me.SetField(Of Int64)(Me.Item(Me.dt740_073.N5_UtiCreLimColumn), value, Me.dt740_073.N5_UtiCreLimColumn.ColumnName)
            End Set
        End Property
    End Class
End Class

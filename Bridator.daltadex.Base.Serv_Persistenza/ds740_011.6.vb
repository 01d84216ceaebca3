' Gives typed, named access to the columns of one row of a data set. Each property of the nested
' row class reads its column through a helper on Me chosen by type (string, decimal, long or
' short), and writes through the generic SetField. Both directions pass the column object taken
' from dt740_011 together with that column's name. The row keeps no state of its own: every value
' lives in the underlying row item for its column, so each read and write goes straight through.
' Decimal and long columns also get a read-only overload that forwards a caller-supplied Boolean
' to the getter, where the plain getter always forwards False.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_011
    Inherits DataSetBase

#Region " Class _740_011Row "

    Partial Public Class _740_011Row
        Inherits DataRowBase


#Region " Properties "

        ''' <summary>
        ''' Template for every string property in this class: the getter and the setter each name
        ''' the same column of dt740_011 twice, once for MyBase.Item and once for ColumnName, so a
        ''' renamed or swapped column has to be changed in all four places or reads and writes will
        ''' drift apart.
        ''' </summary>
        Public Property P61Tipo11() As String
            Get
                ' GetFieldString gets the raw Object that MyBase.Item returns, not the column
                ' itself, so the column's name reaches it only through the second argument.
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo11Column), dt740_011.P61Tipo11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current item value, the new value and the column name, and
                ' its explicit Of String matches the property type; if a column's type changes,
                ' the type argument, the property type and the getter helper must all change
                ' together.
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo11Column), Value, dt740_011.P61Tipo11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P61Tipo11 to P61Tipo16 are independent string columns, and nothing in these accessors
        ''' links one to another, so each can be set without touching the rest.
        ''' </summary>
        Public Property P61Tipo12() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo12Column), dt740_011.P61Tipo12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo12Column), Value, dt740_011.P61Tipo12Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo13() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo13Column), dt740_011.P61Tipo13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo13Column), Value, dt740_011.P61Tipo13Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo14() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo14Column), dt740_011.P61Tipo14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo14Column), Value, dt740_011.P61Tipo14Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo15() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo15Column), dt740_011.P61Tipo15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo15Column), Value, dt740_011.P61Tipo15Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo16() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo16Column), dt740_011.P61Tipo16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo16Column), Value, dt740_011.P61Tipo16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The P61Tipo30 to P61Tipo33 group follows the same string template, and these accessors
        ''' add no checks of their own beyond whatever the called helpers do.
        ''' </summary>
        Public Property P61Tipo30() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo30Column), dt740_011.P61Tipo30Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo30Column), Value, dt740_011.P61Tipo30Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo31() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo31Column), dt740_011.P61Tipo31Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo31Column), Value, dt740_011.P61Tipo31Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo32() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo32Column), dt740_011.P61Tipo32Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo32Column), Value, dt740_011.P61Tipo32Column.ColumnName)
            End Set
        End Property

        Public Property P61Tipo33() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61Tipo33Column), dt740_011.P61Tipo33Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61Tipo33Column), Value, dt740_011.P61Tipo33Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read and written as a String like the P61Tipo columns, so a caller holding a number must
        ''' convert it before assigning.
        ''' </summary>
        Public Property P61Immobili() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P61ImmobiliColumn), dt740_011.P61ImmobiliColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P61ImmobiliColumn), Value, dt740_011.P61ImmobiliColumn.ColumnName)
            End Set
        End Property

        Public Property P71Tipo1() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P71Tipo1Column), dt740_011.P71Tipo1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P71Tipo1Column), Value, dt740_011.P71Tipo1Column.ColumnName)
            End Set
        End Property

        Public Property P71Tipo2() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P71Tipo2Column), dt740_011.P71Tipo2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P71Tipo2Column), Value, dt740_011.P71Tipo2Column.ColumnName)
            End Set
        End Property

        Public Property P71Tipo3() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P71Tipo3Column), dt740_011.P71Tipo3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P71Tipo3Column), Value, dt740_011.P71Tipo3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P72Canoni is typed String here, not Decimal, so it goes through GetFieldString and never
        ''' receives the Boolean flag that the decimal columns below pass to GetFieldDec.
        ''' </summary>
        Public Property P72Canoni() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P72CanoniColumn), dt740_011.P72CanoniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P72CanoniColumn), Value, dt740_011.P72CanoniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First non-string column: the getter reads through GetFieldDec and the setter uses
        ''' SetField(Of Decimal).
        ''' </summary>
        Public Property P73Ettari() As Decimal
            Get
                ' The fixed False third argument is the only thing that separates this default
                ' getter from the overload below, and both read the same item.
                Return Me.GetFieldDec(MyBase.Item(dt740_011.P73EttariColumn), dt740_011.P73EttariColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(MyBase.Item(dt740_011.P73EttariColumn), Value, dt740_011.P73EttariColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload with no setter. It forwards the caller's flag instead of False, so
        ''' P73Ettari and P73Ettari(False) always return the same value, while P73Ettari(True) can
        ''' differ only by what GetFieldDec does with True.
        ''' </summary>
        Public ReadOnly Property P73Ettari(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt740_011.P73EttariColumn), dt740_011.P73EttariColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' P12, P16, P29, P33, P40, P44 and P45 are seven separate string columns built on the
        ''' template at P61Tipo11.
        ''' </summary>
        Public Property P12() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P12Column), dt740_011.P12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P12Column), Value, dt740_011.P12Column.ColumnName)
            End Set
        End Property

        Public Property P16() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P16Column), dt740_011.P16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P16Column), Value, dt740_011.P16Column.ColumnName)
            End Set
        End Property

        Public Property P29() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P29Column), dt740_011.P29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P29Column), Value, dt740_011.P29Column.ColumnName)
            End Set
        End Property

        Public Property P33() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P33Column), dt740_011.P33Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P33Column), Value, dt740_011.P33Column.ColumnName)
            End Set
        End Property

        Public Property P40() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P40Column), dt740_011.P40Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P40Column), Value, dt740_011.P40Column.ColumnName)
            End Set
        End Property

        Public Property P44() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P44Column), dt740_011.P44Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P44Column), Value, dt740_011.P44Column.ColumnName)
            End Set
        End Property

        Public Property P45() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P45Column), dt740_011.P45Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P45Column), Value, dt740_011.P45Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Bar-suffixed columns and P41Verde are also plain strings, and their suffixes change
        ''' nothing in how they are read or written.
        ''' </summary>
        Public Property P14Bar() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P14BarColumn), dt740_011.P14BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P14BarColumn), Value, dt740_011.P14BarColumn.ColumnName)
            End Set
        End Property

        Public Property P23Bar() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P23BarColumn), dt740_011.P23BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P23BarColumn), Value, dt740_011.P23BarColumn.ColumnName)
            End Set
        End Property

        Public Property P32Bar() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P32BarColumn), dt740_011.P32BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P32BarColumn), Value, dt740_011.P32BarColumn.ColumnName)
            End Set
        End Property

        Public Property P41Verde() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P41VerdeColumn), dt740_011.P41VerdeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P41VerdeColumn), Value, dt740_011.P41VerdeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same decimal default-and-overload pairing as P73Ettari, reading through GetFieldDec with
        ''' False in the default form.
        ''' </summary>
        Public Property TotImporto() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt740_011.TotImportoColumn), dt740_011.TotImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(MyBase.Item(dt740_011.TotImportoColumn), Value, dt740_011.TotImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotImporto(True) and TotImporto(False) read the same item and differ only in the flag
        ''' GetFieldDec receives; TotImporto(False) equals the plain property.
        ''' </summary>
        Public ReadOnly Property TotImporto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt740_011.TotImportoColumn), dt740_011.TotImportoColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Long column read through GetFieldlong, which, unlike GetFieldString, takes the same
        ''' third Boolean argument as GetFieldDec; the default getter fixes it at False.
        ''' </summary>
        Public Property PIIIC_IdImmobile() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_011.PIIIC_IdImmobileColumn), dt740_011.PIIIC_IdImmobileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(MyBase.Item(dt740_011.PIIIC_IdImmobileColumn), Value, dt740_011.PIIIC_IdImmobileColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload forwarding the caller's flag to GetFieldlong, on the same pattern as the
        ''' decimal overloads.
        ''' </summary>
        Public ReadOnly Property PIIIC_IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_011.PIIIC_IdImmobileColumn), dt740_011.PIIIC_IdImmobileColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' PIIIC_IdFab is a String column while PIIIC_IdImmobile is Long, so the two identifiers go
        ''' through different getters and can only be compared after a conversion.
        ''' </summary>
        Public Property PIIIC_IdFab() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.PIIIC_IdFabColumn), dt740_011.PIIIC_IdFabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.PIIIC_IdFabColumn), Value, dt740_011.PIIIC_IdFabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 column, the only one in this class of that type.
        ''' </summary>
        Public Property PIIIC_CalcSpese() As Int16
            Get
                ' GetFieldShort takes no Boolean argument, which is why this column, unlike the
                ' Long and Decimal ones, has no read-only overload.
                Return Me.GetFieldShort(MyBase.Item(dt740_011.PIIIC_CalcSpeseColumn), dt740_011.PIIIC_CalcSpeseColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The setter accepts only Int16, so a caller with a wider integer has to convert
                ' it first; under VB conversion rules a value outside -32,768 to 32,767 fails at
                ' that conversion.
                Me.SetField(Of Int16)(MyBase.Item(dt740_011.PIIIC_CalcSpeseColumn), Value, dt740_011.PIIIC_CalcSpeseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as Long, unlike P_SpeseAli below, so it holds whole numbers only; assigning a
        ''' Decimal such as 12.5 converts with VB's banker's rounding and stores 12, while 13.5
        ''' stores 14.
        ''' </summary>
        Public Property PIIIC_Spese() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_011.PIIIC_SpeseColumn), dt740_011.PIIIC_SpeseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(MyBase.Item(dt740_011.PIIIC_SpeseColumn), Value, dt740_011.PIIIC_SpeseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload forwarding the caller's flag to GetFieldlong for the same column as the
        ''' property above.
        ''' </summary>
        Public ReadOnly Property PIIIC_Spese(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_011.PIIIC_SpeseColumn), dt740_011.PIIIC_SpeseColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' String column on the same template as the others, with no conversion or check inside the
        ''' accessors.
        ''' </summary>
        Public Property P_IdInterv() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_011.P_IdIntervColumn), dt740_011.P_IdIntervColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(MyBase.Item(dt740_011.P_IdIntervColumn), Value, dt740_011.P_IdIntervColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal column with the default getter fixed at False. Unlike PIIIC_Spese, it keeps
        ''' fractional amounts.
        ''' </summary>
        Public Property P_SpeseAli() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt740_011.P_SpeseAliColumn), dt740_011.P_SpeseAliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Of Decimal)(MyBase.Item(dt740_011.P_SpeseAliColumn), Value, dt740_011.P_SpeseAliColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag exists only on this read-only form: the setter above has no such argument, so
        ''' whatever the flag changes applies to reading alone.
        ''' </summary>
        Public ReadOnly Property P_SpeseAli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt740_011.P_SpeseAliColumn), dt740_011.P_SpeseAliColumn.ColumnName, bolNegative)
            End Get

        End Property

#End Region

    End Class

#End Region

End Class

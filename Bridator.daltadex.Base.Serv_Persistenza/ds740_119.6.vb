' Gives the rows of the typed dataset ds740_119 strongly typed properties, each bound to one
' column object of the dt740_119 table. Every getter reads the row's current value through the
' default indexer with that column object, then passes the value and the column's name to a
' DataRowBase helper. Long columns go through GetFieldlong and string columns through
' GetFieldString. Every setter calls SetField with the current value, the new value and the column
' name. Most Long columns also have a read-only overload that takes a Boolean flag, and it
' forwards that flag instead of the fixed False. With Option Strict Off, the Object values from
' the indexer can be passed on through implicit conversions or late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_119
	Inherits DataSetBase
	
    Partial Public Class _740_119Row
        Inherits DataRowBase

        ''' <summary>
        ''' Filler16 shows the pattern that the other Long properties below repeat. The
        ''' parameterless form reads and writes the column. The overload with a flag is read-only,
        ''' so every write goes through this form.
        ''' </summary>
        Public Property Filler16() As Long
            Get
                ' The flag is always False here, so Filler16 and Filler16(False) go through the
                ' same call with the same arguments. Only Filler16(True) sends GetFieldlong a
                ' different flag.
                Return Me.GetFieldlong(Me(dt740_119.Filler16Column), dt740_119.Filler16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the value the row holds now as well as the new Value and the
                ' column name. What it does with the pair is decided in the base class, not here.
                Me.SetField(Me(dt740_119.Filler16Column), Value, dt740_119.Filler16Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB lets a property be overloaded by parameter list, so Filler16(True) picks this member
        ''' and Filler16 with no argument picks the one above. This member has no setter, so an
        ''' assignment written with an argument will not compile.
        ''' </summary>
        Public ReadOnly Property Filler16(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag reaches GetFieldlong unchanged. This is the only difference
                ' from the parameterless getter.
                Return Me.GetFieldlong(Me(dt740_119.Filler16Column), dt740_119.Filler16Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler17 repeats the Filler16 pair on its own column. A change to Filler17Column in
        ''' dt740_119 affects only these two members.
        ''' </summary>
        Public Property Filler17() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.Filler17Column), dt740_119.Filler17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.Filler17Column), Value, dt740_119.Filler17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other flag overloads, it asks GetFieldlong for the same column, and the caller
        ''' decides the flag.
        ''' </summary>
        Public ReadOnly Property Filler17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.Filler17Column), dt740_119.Filler17Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler18 follows the same get, set and flag-overload layout, bound to Filler18Column.
        ''' </summary>
        Public Property Filler18() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.Filler18Column), dt740_119.Filler18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.Filler18Column), Value, dt740_119.Filler18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.Filler18Column), dt740_119.Filler18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler19 uses Filler19Column throughout. The getter, the setter and the overload must
        ''' all name the same column, or a read and a write would touch different fields.
        ''' </summary>
        Public Property Filler19() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.Filler19Column), dt740_119.Filler19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.Filler19Column), Value, dt740_119.Filler19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.Filler19Column), dt740_119.Filler19Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler20 is the last of the Filler pairs in this part of the class and keeps the same
        ''' shape.
        ''' </summary>
        Public Property Filler20() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.Filler20Column), dt740_119.Filler20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.Filler20Column), Value, dt740_119.Filler20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.Filler20Column), dt740_119.Filler20Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S40TotRit is a Long column with the same pair of accessors. Reads without an argument
        ''' always send False as the flag.
        ''' </summary>
        Public Property S40TotRit() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S40TotRitColumn), dt740_119.S40TotRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.S40TotRitColumn), Value, dt740_119.S40TotRitColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S40TotRit(flag) is read-only, so passing True never changes the stored value. It only
        ''' changes the argument that GetFieldlong receives.
        ''' </summary>
        Public ReadOnly Property S40TotRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S40TotRitColumn), dt740_119.S40TotRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The string columns start here. They go through GetFieldString, which takes no flag, so
        ''' none of them has a second overload.
        ''' </summary>
        Public Property S41_Abbonamento() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S41_AbbonamentoColumn), dt740_119.S41_AbbonamentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same SetField name is called with a String here and with a Long in the
                ' numeric setters. It must therefore accept both, through overloads or a wider
                ' parameter type.
                Me.SetField(Me(dt740_119.S41_AbbonamentoColumn), Value, dt740_119.S41_AbbonamentoColumn.ColumnName)
            End Set
        End Property
        Public Property S41_NumAbb() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S41_NumAbbColumn), dt740_119.S41_NumAbbColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S41_NumAbbColumn), Value, dt740_119.S41_NumAbbColumn.ColumnName)
            End Set
        End Property
        Public Property S41_Com() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S41_ComColumn), dt740_119.S41_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S41_ComColumn), Value, dt740_119.S41_ComColumn.ColumnName)
            End Set
        End Property
        Public Property S41_Pro() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S41_ProColumn), dt740_119.S41_ProColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S41_ProColumn), Value, dt740_119.S41_ProColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S41_CodCom is stored and returned as String. Nothing in this class checks its length or
        ''' content.
        ''' </summary>
        Public Property S41_CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S41_CodComColumn), dt740_119.S41_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S41_CodComColumn), Value, dt740_119.S41_CodComColumn.ColumnName)
            End Set
        End Property
        Public Property S41_Frazione() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S41_FrazioneColumn), dt740_119.S41_FrazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S41_FrazioneColumn), Value, dt740_119.S41_FrazioneColumn.ColumnName)
            End Set
        End Property
        Public Property S41_Cap() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S41_CapColumn), dt740_119.S41_CapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S41_CapColumn), Value, dt740_119.S41_CapColumn.ColumnName)
            End Set
        End Property
        Public Property S41_Categ() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S41_CategColumn), dt740_119.S41_CategColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S41_CategColumn), Value, dt740_119.S41_CategColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S41_DataVer is typed String, not Date, so no parsing or date check happens in this
        ''' property. Any format stored through the setter comes back as the same kind of text that
        ''' GetFieldString returns.
        ''' </summary>
        Public Property S41_DataVer() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S41_DataVerColumn), dt740_119.S41_DataVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S41_DataVerColumn), Value, dt740_119.S41_DataVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The S42 properties mirror the S41 set one to one, with matching suffixes but separate
        ''' columns. Setting an S42 member never changes the matching S41 column.
        ''' </summary>
        Public Property S42_Abbonamento() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S42_AbbonamentoColumn), dt740_119.S42_AbbonamentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S42_AbbonamentoColumn), Value, dt740_119.S42_AbbonamentoColumn.ColumnName)
            End Set
        End Property
        Public Property S42_NumAbb() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S42_NumAbbColumn), dt740_119.S42_NumAbbColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S42_NumAbbColumn), Value, dt740_119.S42_NumAbbColumn.ColumnName)
            End Set
        End Property
        Public Property S42_Com() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S42_ComColumn), dt740_119.S42_ComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S42_ComColumn), Value, dt740_119.S42_ComColumn.ColumnName)
            End Set
        End Property
        Public Property S42_Pro() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S42_ProColumn), dt740_119.S42_ProColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S42_ProColumn), Value, dt740_119.S42_ProColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with its S41 counterpart, the getter passes only the value and the column name, with
        ''' no flag.
        ''' </summary>
        Public Property S42_CodCom() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S42_CodComColumn), dt740_119.S42_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S42_CodComColumn), Value, dt740_119.S42_CodComColumn.ColumnName)
            End Set
        End Property
        Public Property S42_Frazione() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S42_FrazioneColumn), dt740_119.S42_FrazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S42_FrazioneColumn), Value, dt740_119.S42_FrazioneColumn.ColumnName)
            End Set
        End Property
        Public Property S42_Cap() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S42_CapColumn), dt740_119.S42_CapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S42_CapColumn), Value, dt740_119.S42_CapColumn.ColumnName)
            End Set
        End Property
        Public Property S42_Categ() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S42_CategColumn), dt740_119.S42_CategColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S42_CategColumn), Value, dt740_119.S42_CategColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S42_DataVer is also plain text, so comparing or sorting it as a date is left to the
        ''' callers.
        ''' </summary>
        Public Property S42_DataVer() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S42_DataVerColumn), dt740_119.S42_DataVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_119.S42_DataVerColumn), Value, dt740_119.S42_DataVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S48CR_AmmCompC1 and S48CR_AmmCompC2 form a C1/C2 pair of Long columns. Each has its own
        ''' column object, setter and flag overload.
        ''' </summary>
        Public Property S48CR_AmmCompC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S48CR_AmmCompC1Column), dt740_119.S48CR_AmmCompC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.S48CR_AmmCompC1Column), Value, dt740_119.S48CR_AmmCompC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S48CR_AmmCompC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S48CR_AmmCompC1Column), dt740_119.S48CR_AmmCompC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The C2 member differs from C1 only in the column it names. Copying one to create the
        ''' other needs every column reference changed together.
        ''' </summary>
        Public Property S48CR_AmmCompC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S48CR_AmmCompC2Column), dt740_119.S48CR_AmmCompC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.S48CR_AmmCompC2Column), Value, dt740_119.S48CR_AmmCompC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S48CR_AmmCompC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S48CR_AmmCompC2Column), dt740_119.S48CR_AmmCompC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S49CR_PerditeC1 follows the same Long pattern. Its default read uses the flag False.
        ''' </summary>
        Public Property S49CR_PerditeC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S49CR_PerditeC1Column), dt740_119.S49CR_PerditeC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.S49CR_PerditeC1Column), Value, dt740_119.S49CR_PerditeC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S49CR_PerditeC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S49CR_PerditeC1Column), dt740_119.S49CR_PerditeC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S49CR_PerditeC2 writes only to S49CR_PerditeC2Column. The C1 value stays as it is.
        ''' </summary>
        Public Property S49CR_PerditeC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S49CR_PerditeC2Column), dt740_119.S49CR_PerditeC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.S49CR_PerditeC2Column), Value, dt740_119.S49CR_PerditeC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S49CR_PerditeC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S49CR_PerditeC2Column), dt740_119.S49CR_PerditeC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S50CR_DifferC1 pairs with S50CR_DifferC2 below, one column for each.
        ''' </summary>
        Public Property S50CR_DifferC1() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S50CR_DifferC1Column), dt740_119.S50CR_DifferC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_119.S50CR_DifferC1Column), Value, dt740_119.S50CR_DifferC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S50CR_DifferC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S50CR_DifferC1Column), dt740_119.S50CR_DifferC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S50CR_DifferC2 is defined here only in the parameterless form. Its getter passes False
        ''' as the flag to GetFieldlong.
        ''' </summary>
        Public Property S50CR_DifferC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S50CR_DifferC2Column), dt740_119.S50CR_DifferC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write goes through the shared SetField helper, like every other setter in
                ' this class.
                Me.SetField(Me(dt740_119.S50CR_DifferC2Column), Value, dt740_119.S50CR_DifferC2Column.ColumnName)
            End Set
        End Property
    End Class

End Class

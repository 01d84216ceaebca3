' Exposes each column of a 740_020 row as a typed property, all following one pattern: the getter
' reads the cell through the row's indexer with a column reference from dt740_020 and converts it
' with GetFieldShort, GetFieldString or GetFieldlong, and the setter writes through SetField,
' always passing the column name too. The conversion helpers and SetField come from the base
' classes, so any null handling or change tracking happens there. Setters for coded columns first
' check the value against a pipe-joined list of allowed codes; a rejected value shows a message
' box and leaves the cell unchanged. Each Long column also has a read-only overload that passes a
' bolNegative flag to GetFieldlong.
Partial Public Class ds740_020
  Inherits Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _740_020Row
    Inherits Framework.Base.Serv_DefBase.DataRowBase

#Region "C1_GGBonus726 tinyint"

    ''' <summary>
    ''' Typed access to C1_GGBonus726; the column holds a tinyint but is exposed as Short, so
    ''' callers work with Short on both read and write.
    ''' </summary>
    Public Property C1_GGBonus726() As Short

      Get
        ' The cell value and the column name are handed over together, so GetFieldShort gets both
        ' the raw value and the name of the column it came from.
        Return GetFieldShort(Me(dt740_020.C1_GGBonus726Column), dt740_020.C1_GGBonus726Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' There is no range or code check here: any Short goes straight to SetField, and any limit
        ' on the value is left to SetField or to the column.
        SetField(Me(dt740_020.C1_GGBonus726Column), Value, dt740_020.C1_GGBonus726Column.ColumnName)
      End Set
    End Property

#End Region

#Region "C1_DaCU varchar(8,0)"

    ''' <summary>
    ''' String column read and written as is; this property does not enforce the declared length, so
    ''' a longer string reaches SetField unchanged.
    ''' </summary>
    Public Property C1_DaCU() As String

      Get
        Return GetFieldString(Me(dt740_020.C1_DaCUColumn), dt740_020.C1_DaCUColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_020.C1_DaCUColumn), Value, dt740_020.C1_DaCUColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C2_CodPen tinyint"

    ''' <summary>
    ''' Coded column whose setter accepts only the codes 0, 1, 2, 3, 4, 7, 8 and 9; reading it
    ''' applies no check.
    ''' </summary>
    Public Property C2_CodPen() As Short

      Get
        Return GetFieldShort(Me(dt740_020.C2_CodPenColumn), dt740_020.C2_CodPenColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The allowed codes live in a local string rebuilt on every set, so changing the list
        ' means editing this literal and nothing else.
        Dim combo_C2_CodPen As String _
        = "0|1|2|3|4|7|8|9"
        ' The test is a substring search of the value's decimal text in the pipe-joined list.
        ' Because every entry is a single digit with a pipe between entries, it matches exactly
        ' the listed codes: 7 is found and accepted, while 5, 10 and -1 are not found and are
        ' rejected.
        If Not combo_C2_CodPen.Contains(Value.ToString()) Then
          ' The Italian message names the rejected value, the column name and the table as the
          ' fixed text "740_020"; MsgBox is modal, so the set call waits until the user closes the
          ' dialog.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}" _
                               , Value.ToString(), dt740_020.C2_CodPenColumn.ColumnName, "740_020"))
          ' On rejection the setter returns without raising an exception, so the cell keeps its
          ' previous value and a caller can tell only by reading the property again.
          Exit Property
        End If
        ' Reached only by a value that passed the code check.
        SetField(Me(dt740_020.C2_CodPenColumn), Value, dt740_020.C2_CodPenColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C2_TfrAssente tinyint"

    ''' <summary>
    ''' Allowed codes are 0, 1 and 2; setting 3 shows the message and keeps the old value.
    ''' </summary>
    Public Property C2_TfrAssente() As Short

      Get
        ' Read path has no code check, so a value stored by other means is returned even if it is
        ' not in the list.
        Return GetFieldShort(Me(dt740_020.C2_TfrAssenteColumn), dt740_020.C2_TfrAssenteColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Dim combo_C2_TfrAssente As String _
        = "0|1|2"
        If Not combo_C2_TfrAssente.Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}" _
                               , Value.ToString(), dt740_020.C2_TfrAssenteColumn.ColumnName, "740_020"))
          Exit Property
        End If
        SetField(Me(dt740_020.C2_TfrAssenteColumn), Value, dt740_020.C2_TfrAssenteColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C2_AzzGG varchar(8,0)"

    ''' <summary>
    ''' String column with no validation in this setter.
    ''' </summary>
    Public Property C2_AzzGG() As String

      Get
        Return GetFieldString(Me(dt740_020.C2_AzzGGColumn), dt740_020.C2_AzzGGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_020.C2_AzzGGColumn), Value, dt740_020.C2_AzzGGColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C2_GGTot tinyint"

    ''' <summary>
    ''' Plain Short column; the setter accepts any Short with no check.
    ''' </summary>
    Public Property C2_GGTot() As Short

      Get
        Return GetFieldShort(Me(dt740_020.C2_GGTotColumn), dt740_020.C2_GGTotColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_020.C2_GGTotColumn), Value, dt740_020.C2_GGTotColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C2_Redd numeric(9,0)"

    ''' <summary>
    ''' The numeric column is exposed as Long, which holds every value of nine digits. This
    ''' parameterless form is the only one that can be written.
    ''' </summary>
    Public Property C2_Redd() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_ReddColumn), dt740_020.C2_ReddColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_ReddColumn), Value, dt740_020.C2_ReddColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload of C2_Redd that reads the same column but also passes bolNegative to the
    ''' three-argument GetFieldlong. Writes still go through the parameterless property.
    ''' </summary>
    Public ReadOnly Property C2_Redd(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_ReddColumn), dt740_020.C2_ReddColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_ReddEsteri tinyint"

    ''' <summary>
    ''' Allowed codes are 0, 1, 2, 3, 5 and 6; 4 is left out, so setting 4 shows the message and
    ''' keeps the old value.
    ''' </summary>
    Public Property C2_ReddEsteri() As Short

      Get
        Return GetFieldShort(Me(dt740_020.C2_ReddEsteriColumn), dt740_020.C2_ReddEsteriColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Dim combo_C2_ReddEsteri As String _
        = "0|1|2|3|5|6"
        ' Same substring test as the other coded columns; with only single digits in the list, 35
        ' or 56 are not found and so are rejected.
        If Not combo_C2_ReddEsteri.Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}" _
                               , Value.ToString(), dt740_020.C2_ReddEsteriColumn.ColumnName, "740_020"))
          Exit Property
        End If
        SetField(Me(dt740_020.C2_ReddEsteriColumn), Value, dt740_020.C2_ReddEsteriColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C2_Riten numeric(9,0)"

    ''' <summary>
    ''' Long column with the same pair of accessors as C2_Redd: a settable form and a read-only form
    ''' that takes bolNegative.
    ''' </summary>
    Public Property C2_Riten() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_RitenColumn), dt740_020.C2_RitenColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_RitenColumn), Value, dt740_020.C2_RitenColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Reads the same cell as C2_Riten; only the flag passed to GetFieldlong differs.
    ''' </summary>
    Public ReadOnly Property C2_Riten(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_RitenColumn), dt740_020.C2_RitenColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_RITA numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern; the setter does no sign or range check before SetField.
    ''' </summary>
    Public Property C2_RITA() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_RITAColumn), dt740_020.C2_RITAColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_RITAColumn), Value, dt740_020.C2_RITAColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_RITA(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_RITAColumn), dt740_020.C2_RITAColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_AddReg numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern, with a settable property and a bolNegative read-only overload over one
    ''' column.
    ''' </summary>
    Public Property C2_AddReg() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_AddRegColumn), dt740_020.C2_AddRegColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_AddRegColumn), Value, dt740_020.C2_AddRegColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_AddReg(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_AddRegColumn), dt740_020.C2_AddRegColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_Acc numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern; the two C2_Acc forms always read the same column.
    ''' </summary>
    Public Property C2_Acc() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_AccColumn), dt740_020.C2_AccColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_AccColumn), Value, dt740_020.C2_AccColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_Acc(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_AccColumn), dt740_020.C2_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_SaldoAddCom numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern with no validation on write.
    ''' </summary>
    Public Property C2_SaldoAddCom() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_SaldoAddComColumn), dt740_020.C2_SaldoAddComColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_SaldoAddComColumn), Value, dt740_020.C2_SaldoAddComColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_SaldoAddCom(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_SaldoAddComColumn), dt740_020.C2_SaldoAddComColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_AccCor numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern; a value written here is what both C2_AccCor forms then read.
    ''' </summary>
    Public Property C2_AccCor() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_AccCorColumn), dt740_020.C2_AccCorColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_AccCorColumn), Value, dt740_020.C2_AccCorColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_AccCor(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_AccCorColumn), dt740_020.C2_AccCorColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_CodTra390 tinyint"

    ''' <summary>
    ''' Coded column with the same allowed codes as C2_TfrAssente: 0, 1 and 2.
    ''' </summary>
    Public Property C2_CodTra390() As Short

      Get
        Return GetFieldShort(Me(dt740_020.C2_CodTra390Column), dt740_020.C2_CodTra390Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Dim combo_C2_CodTra390 As String _
        = "0|1|2"
        ' A rejected value such as 5 produces the message and no write.
        If Not combo_C2_CodTra390.Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}" _
                               , Value.ToString(), dt740_020.C2_CodTra390Column.ColumnName, "740_020"))
          Exit Property
        End If
        SetField(Me(dt740_020.C2_CodTra390Column), Value, dt740_020.C2_CodTra390Column.ColumnName)
      End Set
    End Property

#End Region

#Region "C2_Tra391 numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern: a writable property plus a read-only overload with bolNegative.
    ''' </summary>
    Public Property C2_Tra391() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_Tra391Column), dt740_020.C2_Tra391Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_Tra391Column), Value, dt740_020.C2_Tra391Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_Tra391(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_Tra391Column), dt740_020.C2_Tra391Column.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_QuoReddEse numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern with no check on write.
    ''' </summary>
    Public Property C2_QuoReddEse() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_QuoReddEseColumn), dt740_020.C2_QuoReddEseColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_QuoReddEseColumn), Value, dt740_020.C2_QuoReddEseColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_QuoReddEse(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_QuoReddEseColumn), dt740_020.C2_QuoReddEseColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_Ese463 numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern; both forms share one column reference.
    ''' </summary>
    Public Property C2_Ese463() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_Ese463Column), dt740_020.C2_Ese463Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_Ese463Column), Value, dt740_020.C2_Ese463Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_Ese463(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_Ese463Column), dt740_020.C2_Ese463Column.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_RedLav721 numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern; the setter passes the value to SetField unchanged.
    ''' </summary>
    Public Property C2_RedLav721() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_RedLav721Column), dt740_020.C2_RedLav721Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_RedLav721Column), Value, dt740_020.C2_RedLav721Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_RedLav721(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_RedLav721Column), dt740_020.C2_RedLav721Column.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_Bonus723 numeric(9,0)"

    ''' <summary>
    ''' Same Long pattern with a read-only bolNegative overload.
    ''' </summary>
    Public Property C2_Bonus723() As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_Bonus723Column), dt740_020.C2_Bonus723Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt740_020.C2_Bonus723Column), Value, dt740_020.C2_Bonus723Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property C2_Bonus723(ByVal bolNegative As Boolean) As Long

      Get
        Return GetFieldlong(Me(dt740_020.C2_Bonus723Column), dt740_020.C2_Bonus723Column.ColumnName, bolNegative)
      End Get
    End Property

#End Region

#Region "C2_GGBonus726 tinyint"

    ''' <summary>
    ''' Short column with no code list; any Short is written.
    ''' </summary>
    Public Property C2_GGBonus726() As Short

      Get
        Return GetFieldShort(Me(dt740_020.C2_GGBonus726Column), dt740_020.C2_GGBonus726Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_020.C2_GGBonus726Column), Value, dt740_020.C2_GGBonus726Column.ColumnName)
      End Set
    End Property

#End Region

#Region "C2_DaCU varchar(8,0)"

    ''' <summary>
    ''' String column with no validation in the setter.
    ''' </summary>
    Public Property C2_DaCU() As String

      Get
        Return GetFieldString(Me(dt740_020.C2_DaCUColumn), dt740_020.C2_DaCUColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_020.C2_DaCUColumn), Value, dt740_020.C2_DaCUColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C3_CodPen tinyint"

    ''' <summary>
    ''' Same allowed codes as C2_CodPen: 0, 1, 2, 3, 4, 7, 8 and 9. The two lists are separate
    ''' literals, so a change to one does not affect the other.
    ''' </summary>
    Public Property C3_CodPen() As Short

      Get
        Return GetFieldShort(Me(dt740_020.C3_CodPenColumn), dt740_020.C3_CodPenColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Dim combo_C3_CodPen As String _
        = "0|1|2|3|4|7|8|9"
        ' Substring test as above: 3 is accepted and 6 is rejected.
        If Not combo_C3_CodPen.Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}" _
                               , Value.ToString(), dt740_020.C3_CodPenColumn.ColumnName, "740_020"))
          Exit Property
        End If
        SetField(Me(dt740_020.C3_CodPenColumn), Value, dt740_020.C3_CodPenColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C3_TfrAssente tinyint"

    ''' <summary>
    ''' Allowed codes 0, 1 and 2, checked the same way as C2_TfrAssente.
    ''' </summary>
    Public Property C3_TfrAssente() As Short

      Get
        Return GetFieldShort(Me(dt740_020.C3_TfrAssenteColumn), dt740_020.C3_TfrAssenteColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Dim combo_C3_TfrAssente As String _
        = "0|1|2"
        If Not combo_C3_TfrAssente.Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}" _
                               , Value.ToString(), dt740_020.C3_TfrAssenteColumn.ColumnName, "740_020"))
          Exit Property
        End If
        SetField(Me(dt740_020.C3_TfrAssenteColumn), Value, dt740_020.C3_TfrAssenteColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C3_AzzGG varchar(8,0)"

    ''' <summary>
    ''' String column written as given.
    ''' </summary>
    Public Property C3_AzzGG() As String

      Get
        Return GetFieldString(Me(dt740_020.C3_AzzGGColumn), dt740_020.C3_AzzGGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt740_020.C3_AzzGGColumn), Value, dt740_020.C3_AzzGGColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "C3_GGTot tinyint"

    ''' <summary>
    ''' Short column with no check on write; it is the last property of the row class.
    ''' </summary>
    Public Property C3_GGTot() As Short

      Get
        Return GetFieldShort(Me(dt740_020.C3_GGTotColumn), dt740_020.C3_GGTotColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt740_020.C3_GGTotColumn), Value, dt740_020.C3_GGTotColumn.ColumnName)
      End Set
    End Property

#End Region

  End Class

End Class

' Typed accessors over the 740_620 table's DataRow, one property per column, with the column
' object taken from dt740_620 each time. Reads go through GetFieldlong, GetFieldShort or
' GetFieldString, which receive the raw cell and the column name. Writes go through SetField with
' the same pair. Each Long column also has a read-only overload taking bolNegative, which is
' passed straight to GetFieldlong; the parameterless getter passes False. Three Short setters
' first test the value against a pipe-separated list of allowed codes, and on a miss show a
' message box and leave the row untouched.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Metodi proprietà derivata"

#End Region

#Region "Metodi della classe"

#End Region


#Region "R4_Acc Property"
        ''' <summary>
        ''' Read/write pair for R4_Acc. The getter passes False as GetFieldlong's third argument, so
        ''' reading R4_Acc gives exactly what R4_Acc(False) gives through the overload below.
        ''' </summary>
        Public Property R4_Acc() As Long
            Get
                ' Item(column) yields the DataRow's raw cell, which can be DBNull or an untyped
                ' object. Conversion to Long is left entirely to GetFieldlong, which also receives
                ' the column name.
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_AccColumn), Me.dt740_620.R4_AccColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                ' The value goes through SetField instead of being assigned to Item directly, so
                ' whatever the base row class does on a write also happens for this column.
                Me.SetField(Me.Item(Me.dt740_620.R4_AccColumn), MyValue, Me.dt740_620.R4_AccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parameterized overload sharing the property's name, which VB allows for read-only
        ''' indexed properties. Only here can the caller choose bolNegative; how it changes the
        ''' result is decided inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property R4_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Same call as the default getter except for the third argument, so any change to
                ' how this column is read must be made in both places.
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_AccColumn), Me.dt740_620.R4_AccColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R4_Acc Property

#Region "R4_SaldoAddCom Property"
        ''' <summary>
        ''' R4_SaldoAddCom uses the same Long pattern: a default getter with False, a SetField
        ''' setter, and a read-only bolNegative overload.
        ''' </summary>
        Public Property R4_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_SaldoAddComColumn), Me.dt740_620.R4_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R4_SaldoAddComColumn), MyValue, Me.dt740_620.R4_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative overload for R4_SaldoAddCom. It reads the same cell as the default
        ''' getter.
        ''' </summary>
        Public ReadOnly Property R4_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_SaldoAddComColumn), Me.dt740_620.R4_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R4_SaldoAddCom Property

#Region "R4_AccCor Property"
        ''' <summary>
        ''' R4_AccCor is another Long column with the default getter and a bolNegative overload.
        ''' </summary>
        Public Property R4_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_AccCorColumn), Me.dt740_620.R4_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R4_AccCorColumn), MyValue, Me.dt740_620.R4_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_AccCorColumn), Me.dt740_620.R4_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R4_AccCor Property

#Region "R4_CodTra390 Property"
        ''' <summary>
        ''' Short columns get no bolNegative overload, because GetFieldShort takes only the cell and
        ''' the column name. This setter also stores any Short without checking it against a list.
        ''' </summary>
        Public Property R4_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_620.R4_CodTra390Column), Me.dt740_620.R4_CodTra390Column.ColumnName)
            End Get
            Set(ByVal MyValue As Short)
                Me.SetField(Me.Item(Me.dt740_620.R4_CodTra390Column), MyValue, Me.dt740_620.R4_CodTra390Column.ColumnName)
            End Set
        End Property


#End Region ' R4_CodTra390 Property

#Region "R4_Tra391 Property"
        ''' <summary>
        ''' R4_Tra391 is a Long column and keeps both read forms. R4_CodTra390 just above it is a
        ''' Short with a single getter.
        ''' </summary>
        Public Property R4_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_Tra391Column), Me.dt740_620.R4_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R4_Tra391Column), MyValue, Me.dt740_620.R4_Tra391Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_Tra391Column), Me.dt740_620.R4_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R4_Tra391 Property

#Region "R4_QuoReddEse Property"
        ''' <summary>
        ''' R4_QuoReddEse follows the Long pattern. Callers needing the bolNegative variant must use
        ''' the indexed form.
        ''' </summary>
        Public Property R4_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_QuoReddEseColumn), Me.dt740_620.R4_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R4_QuoReddEseColumn), MyValue, Me.dt740_620.R4_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_QuoReddEseColumn), Me.dt740_620.R4_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R4_QuoReddEse Property

#Region "R4_Ese463 Property"
        ''' <summary>
        ''' R4_Ese463 is a Long column with the same getter, setter and overload arrangement as
        ''' R4_Acc.
        ''' </summary>
        Public Property R4_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_Ese463Column), Me.dt740_620.R4_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R4_Ese463Column), MyValue, Me.dt740_620.R4_Ese463Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_Ese463Column), Me.dt740_620.R4_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R4_Ese463 Property

#Region "R4_RedLav721 Property"
        ''' <summary>
        ''' R4_RedLav721 is a Long column read through GetFieldlong. Its default getter fixes the
        ''' flag to False.
        ''' </summary>
        Public Property R4_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_RedLav721Column), Me.dt740_620.R4_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R4_RedLav721Column), MyValue, Me.dt740_620.R4_RedLav721Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_RedLav721Column), Me.dt740_620.R4_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R4_RedLav721 Property

#Region "R4_Bonus723 Property"
        ''' <summary>
        ''' R4_Bonus723 is a Long column with the standard pair and the read-only overload below.
        ''' </summary>
        Public Property R4_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_Bonus723Column), Me.dt740_620.R4_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R4_Bonus723Column), MyValue, Me.dt740_620.R4_Bonus723Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R4_Bonus723Column), Me.dt740_620.R4_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R4_Bonus723 Property

#Region "R4_GGBonus726 Property"
        ''' <summary>
        ''' R4_GGBonus726 is a Short column. Reads and writes pass straight through with no
        ''' allowed-value check.
        ''' </summary>
        Public Property R4_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_620.R4_GGBonus726Column), Me.dt740_620.R4_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal MyValue As Short)
                Me.SetField(Me.Item(Me.dt740_620.R4_GGBonus726Column), MyValue, Me.dt740_620.R4_GGBonus726Column.ColumnName)
            End Set
        End Property


#End Region ' R4_GGBonus726 Property

#Region "R4_DaCU Property"
        ''' <summary>
        ''' R4_DaCU is a text column read through GetFieldString. Whatever string arrives in the
        ''' setter is handed to SetField as it is.
        ''' </summary>
        Public Property R4_DaCU() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_620.R4_DaCUColumn), Me.dt740_620.R4_DaCUColumn.ColumnName)
            End Get
            Set(ByVal MyValue As String)
                Me.SetField(Me.Item(Me.dt740_620.R4_DaCUColumn), MyValue, Me.dt740_620.R4_DaCUColumn.ColumnName)
            End Set
        End Property


#End Region ' R4_DaCU Property

#Region "R5_CodPen Property"
        ''' <summary>
        ''' R5_CodPen is the first column whose setter restricts the stored value to a fixed set of
        ''' codes before writing.
        ''' </summary>
        Public Property R5_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_620.R5_CodPenColumn), Me.dt740_620.R5_CodPenColumn.ColumnName)
            End Get
            Set(ByVal MyValue As Short)
                ' Contains is a substring test on the literal. Every listed code is a single digit
                ' separated by pipes, so a value is accepted only if its text appears there. For
                ' example, 7 gives "7", which is found, while 5 gives "5", which is absent and
                ' refused. A negative or two-digit value such as 10 never matches, since no two
                ' digits sit next to each other.
                If Not "0|1|2|3|4|7|8|9".Contains(MyValue.ToString) Then
                    ' The modal message names the rejected value, the column and the table so the
                    ' user can see which entry was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5_CodPen della tabella 740_620", MyValue.ToString))
                    ' Leaving here skips SetField, so the column keeps its previous value. No
                    ' exception is raised, so the caller goes on as though the assignment had
                    ' happened.
                    Exit Property
                End If
                ' Reached only after the code passed the list check.
                Me.SetField(Me.Item(Me.dt740_620.R5_CodPenColumn), MyValue, Me.dt740_620.R5_CodPenColumn.ColumnName)
            End Set
        End Property


#End Region ' R5_CodPen Property

#Region "R5_TfrAssente Property"
        ''' <summary>
        ''' R5_TfrAssente has the same guarded setter as R5_CodPen, with a shorter list of allowed
        ''' codes.
        ''' </summary>
        Public Property R5_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_620.R5_TfrAssenteColumn), Me.dt740_620.R5_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal MyValue As Short)
                ' Only 0, 1 and 2 pass. Setting 2 finds "2" and writes it, while setting 3 finds
                ' no "3" in "0|1|2", so the message is shown and the cell stays unchanged.
                If Not "0|1|2".Contains(MyValue.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5_TfrAssente della tabella 740_620", MyValue.ToString))
                    Exit Property
                End If
                ' Writes only a value already accepted by the check above.
                Me.SetField(Me.Item(Me.dt740_620.R5_TfrAssenteColumn), MyValue, Me.dt740_620.R5_TfrAssenteColumn.ColumnName)
            End Set
        End Property


#End Region ' R5_TfrAssente Property

#Region "R5_AzzGG Property"
        ''' <summary>
        ''' R5_AzzGG is a text column. Unlike the coded Short columns, its setter applies no list
        ''' check before SetField.
        ''' </summary>
        Public Property R5_AzzGG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_620.R5_AzzGGColumn), Me.dt740_620.R5_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal MyValue As String)
                Me.SetField(Me.Item(Me.dt740_620.R5_AzzGGColumn), MyValue, Me.dt740_620.R5_AzzGGColumn.ColumnName)
            End Set
        End Property


#End Region ' R5_AzzGG Property

#Region "R5_GGTot Property"
        ''' <summary>
        ''' R5_GGTot is a Short column with an unchecked setter, like R4_GGBonus726.
        ''' </summary>
        Public Property R5_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_620.R5_GGTotColumn), Me.dt740_620.R5_GGTotColumn.ColumnName)
            End Get
            Set(ByVal MyValue As Short)
                Me.SetField(Me.Item(Me.dt740_620.R5_GGTotColumn), MyValue, Me.dt740_620.R5_GGTotColumn.ColumnName)
            End Set
        End Property


#End Region ' R5_GGTot Property

#Region "R5_Redd Property"
        ''' <summary>
        ''' R5_Redd is a Long column with the default getter and a bolNegative overload.
        ''' </summary>
        Public Property R5_Redd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_ReddColumn), Me.dt740_620.R5_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R5_ReddColumn), MyValue, Me.dt740_620.R5_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_ReddColumn), Me.dt740_620.R5_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R5_Redd Property

#Region "R5_ReddEsteri Property"
        ''' <summary>
        ''' R5_ReddEsteri is a guarded Short column. The allowed set skips 4, so it differs from the
        ''' other two lists.
        ''' </summary>
        Public Property R5_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_620.R5_ReddEsteriColumn), Me.dt740_620.R5_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal MyValue As Short)
                ' Accepted codes are 0, 1, 2, 3, 5 and 6. Setting 4 looks for "4" in
                ' "0|1|2|3|5|6", fails, and the value is refused with a message. Setting 6 passes
                ' and is stored.
                If Not "0|1|2|3|5|6".Contains(MyValue.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5_ReddEsteri della tabella 740_620", MyValue.ToString))
                    ' As with the other guarded columns, the refused value is dropped silently
                    ' apart from the message box.
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt740_620.R5_ReddEsteriColumn), MyValue, Me.dt740_620.R5_ReddEsteriColumn.ColumnName)
            End Set
        End Property


#End Region ' R5_ReddEsteri Property

#Region "R5_Riten Property"
        ''' <summary>
        ''' R5_Riten is a Long column. The flag is fixed to False here and free in the overload.
        ''' </summary>
        Public Property R5_Riten() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_RitenColumn), Me.dt740_620.R5_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R5_RitenColumn), MyValue, Me.dt740_620.R5_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_RitenColumn), Me.dt740_620.R5_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R5_Riten Property

#Region "R5_RITA Property"
        ''' <summary>
        ''' R5_RITA follows the Long pattern unchanged.
        ''' </summary>
        Public Property R5_RITA() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_RITAColumn), Me.dt740_620.R5_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R5_RITAColumn), MyValue, Me.dt740_620.R5_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_RITAColumn), Me.dt740_620.R5_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R5_RITA Property

#Region "R5_AddReg Property"
        ''' <summary>
        ''' R5_AddReg is a Long column read through GetFieldlong, with the bolNegative overload
        ''' below.
        ''' </summary>
        Public Property R5_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_AddRegColumn), Me.dt740_620.R5_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R5_AddRegColumn), MyValue, Me.dt740_620.R5_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_AddRegColumn), Me.dt740_620.R5_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R5_AddReg Property

#Region "R5_Acc Property"
        ''' <summary>
        ''' R5_Acc mirrors R4_Acc in structure but reads and writes its own R5_AccColumn.
        ''' </summary>
        Public Property R5_Acc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_AccColumn), Me.dt740_620.R5_AccColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R5_AccColumn), MyValue, Me.dt740_620.R5_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_AccColumn), Me.dt740_620.R5_AccColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R5_Acc Property

#Region "R5_SaldoAddCom Property"
        ''' <summary>
        ''' R5_SaldoAddCom mirrors R4_SaldoAddCom on the R5 column, with the same pair of read
        ''' forms.
        ''' </summary>
        Public Property R5_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_SaldoAddComColumn), Me.dt740_620.R5_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R5_SaldoAddComColumn), MyValue, Me.dt740_620.R5_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_SaldoAddComColumn), Me.dt740_620.R5_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R5_SaldoAddCom Property

#Region "R5_AccCor Property"
        ''' <summary>
        ''' R5_AccCor mirrors R4_AccCor and reads the R5 cell through GetFieldlong.
        ''' </summary>
        Public Property R5_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_AccCorColumn), Me.dt740_620.R5_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R5_AccCorColumn), MyValue, Me.dt740_620.R5_AccCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R5_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_AccCorColumn), Me.dt740_620.R5_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R5_AccCor Property

#Region "R5_CodTra390 Property"
        ''' <summary>
        ''' R5_CodTra390 is a Short column with no list check, unlike R5_CodPen, so any Short is
        ''' written through SetField.
        ''' </summary>
        Public Property R5_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_620.R5_CodTra390Column), Me.dt740_620.R5_CodTra390Column.ColumnName)
            End Get
            Set(ByVal MyValue As Short)
                Me.SetField(Me.Item(Me.dt740_620.R5_CodTra390Column), MyValue, Me.dt740_620.R5_CodTra390Column.ColumnName)
            End Set
        End Property


#End Region ' R5_CodTra390 Property

#Region "R5_Tra391 Property"
        ''' <summary>
        ''' R5_Tra391 is the last Long column. Its default getter passes False, like every other
        ''' Long column here.
        ''' </summary>
        Public Property R5_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_Tra391Column), Me.dt740_620.R5_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal MyValue As Long)
                Me.SetField(Me.Item(Me.dt740_620.R5_Tra391Column), MyValue, Me.dt740_620.R5_Tra391Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative overload for R5_Tra391 forwards the caller's flag to GetFieldlong for
        ''' the same cell.
        ''' </summary>
        Public ReadOnly Property R5_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_620.R5_Tra391Column), Me.dt740_620.R5_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property


#End Region ' R5_Tra391 Property


    End Class


End Class

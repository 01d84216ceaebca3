' Typed accessors for one row of the 740_153 table, built on the DataRowBase helpers. Each
' property gets the cell through the row's indexer using a column object taken from dt740_153, and
' passes the column name along with it. Reads go through GetFieldlong, GetFieldShort,
' GetFieldString or GetFieldDec, and writes go through SetField. Most numeric columns come as a
' pair with the same name: a read/write property that reads with the flag False, and a read-only
' overload that forwards a caller-chosen bolNegative flag to the same getter. Only InsMan checks a
' value before storing it.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Linq

Partial Public Class ds740_153
    Inherits DataSetBase

    Partial Public Class _740_153Row
        Inherits DataRowBase

        ''' <summary>
        ''' This column is declared only in its flag-taking read-only form, so every read here
        ''' states the flag explicitly. Nothing in this class assigns it.
        ''' </summary>
        Public ReadOnly Property R1_ContrSosp(bolNegative As Boolean) As Long

            Get
                ' The row's default indexer returns the raw cell for the column object. The column
                ' name goes separately to the helper, which applies the caller's bolNegative flag
                ' to the value it returns.
                Return GetFieldlong(Me(dt740_153.R1_ContrSospColumn), dt740_153.R1_ContrSospColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns use GetFieldString, which takes no negative flag, so text columns have no
        ''' overload with a parameter.
        ''' </summary>
        Public Property R1_BaseImp As String

            Get
                Return GetFieldString(Me(dt740_153.R1_BaseImpColumn), dt740_153.R1_BaseImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the cell, the new value and the column name. The setter applies no
                ' range or format check to the string.
                SetField(Me(dt740_153.R1_BaseImpColumn), Value, dt740_153.R1_BaseImpColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' A Short column read through GetFieldShort. Unlike InsMan, its setter stores any Short
        ''' value without checking it.
        ''' </summary>
        Public Property R1_RedCPBFlag As Short

            Get
                Return GetFieldShort(Me(dt740_153.R1_RedCPBFlagColumn), dt740_153.R1_RedCPBFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_153.R1_RedCPBFlagColumn), Value, dt740_153.R1_RedCPBFlagColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' VB allows a property without parameters and one with parameters to share a name, so
        ''' R1_RedCPB and R1_RedCPB(flag) are two members. The plain form reads with the flag False
        ''' and is the only one that can be assigned.
        ''' </summary>
        Public Property R1_RedCPB As Long

            Get
                ' The hard-coded False makes this getter return the same value as
                ' R1_RedCPB(False).
                Return GetFieldlong(Me(dt740_153.R1_RedCPBColumn), dt740_153.R1_RedCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_153.R1_RedCPBColumn), value, dt740_153.R1_RedCPBColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Read-only because a property with a parameter declares no setter here. To write the
        ''' column, go through the plain R1_RedCPB property.
        ''' </summary>
        Public ReadOnly Property R1_RedCPB(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_RedCPBColumn), dt740_153.R1_RedCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flag column that sits beside the R1_RedEffettivo amount, following the same Short
        ''' pattern as R1_RedCPBFlag.
        ''' </summary>
        Public Property R1_RedEffettivoFlag As Short

            Get
                Return GetFieldShort(Me(dt740_153.R1_RedEffettivoFlagColumn), dt740_153.R1_RedEffettivoFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_153.R1_RedEffettivoFlagColumn), Value, dt740_153.R1_RedEffettivoFlagColumn.ColumnName)
            End Set

        End Property

        Public Property R1_RedEffettivo As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_RedEffettivoColumn), dt740_153.R1_RedEffettivoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_153.R1_RedEffettivoColumn), value, dt740_153.R1_RedEffettivoColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property R1_RedEffettivo(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_RedEffettivoColumn), dt740_153.R1_RedEffettivoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike R1_RedCPB and R1_RedEffettivo, this amount has no companion Short flag column in
        ''' this class. It still follows the plain/flag pair pattern.
        ''' </summary>
        Public Property R1_RedMisto As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_RedMistoColumn), dt740_153.R1_RedMistoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.R1_RedMistoColumn), value, dt740_153.R1_RedMistoColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property R1_RedMisto(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_RedMistoColumn), dt740_153.R1_RedMistoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pair pattern: the plain getter fixes the flag to False, and the overload below
        ''' lets the caller pass it.
        ''' </summary>
        Public Property TotDov As Long

            Get
                Return GetFieldlong(Me(dt740_153.TotDovColumn), dt740_153.TotDovColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.TotDovColumn), value, dt740_153.TotDovColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property TotDov(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.TotDovColumn), dt740_153.TotDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotVer As Long

            Get
                Return GetFieldlong(Me(dt740_153.TotVerColumn), dt740_153.TotVerColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.TotVerColumn), value, dt740_153.TotVerColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property TotVer(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.TotVerColumn), dt740_153.TotVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored as Long like the other amounts. When adding a new amount column, copy this pair
        ''' so the flag overload stays available.
        ''' </summary>
        Public Property EccPrec As Long

            Get
                Return GetFieldlong(Me(dt740_153.EccPrecColumn), dt740_153.EccPrecColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.EccPrecColumn), value, dt740_153.EccPrecColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EccPrec(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.EccPrecColumn), dt740_153.EccPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccVerF24 As Long

            Get
                Return GetFieldlong(Me(dt740_153.EccVerF24Column), dt740_153.EccVerF24Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.EccVerF24Column), value, dt740_153.EccVerF24Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property EccVerF24(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.EccVerF24Column), dt740_153.EccVerF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain setter and getter, plus a flag-taking read-only overload, all on SaldoColumn.
        ''' </summary>
        Public Property Saldo As Long

            Get
                Return GetFieldlong(Me(dt740_153.SaldoColumn), dt740_153.SaldoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.SaldoColumn), value, dt740_153.SaldoColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property Saldo(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.SaldoColumn), dt740_153.SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter reads the Short with no check, so a value stored in the column by other means
        ''' comes back as is, even outside 0 to 3.
        ''' </summary>
        Public Property InsMan As Short

            Get
                Return GetFieldShort(Me(dt740_153.InsManColumn), dt740_153.InsManColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Contains here is a substring test on "0|1|2|3", not a lookup in a list. A
                ' Short's text never contains "|", so the only substrings it can match are the
                ' single characters 0, 1, 2 and 3. For example, 2 gives "2" and is accepted, 12
                ' gives "12", which does not occur, and -1 gives "-1" and is rejected. Adding a
                ' code such as 10 means extending this string, and a multi-digit code would also
                ' accept any of its substrings.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    ' On a rejected value the setter shows a modal message box naming the value
                    ' and returns. No exception is raised, and the column keeps its previous
                    ' content, so the caller cannot tell the assignment failed.
                    MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna InsMan della tabella 740_153")
                Else
                    ' SetField is reached only after the check above passes.
                    SetField(Me(dt740_153.InsManColumn), Value, dt740_153.InsManColumn.ColumnName)
                End If
            End Set

        End Property

        Public Property ImpAcc As Long

            Get
                Return GetFieldlong(Me(dt740_153.ImpAccColumn), dt740_153.ImpAccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.ImpAccColumn), value, dt740_153.ImpAccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property ImpAcc(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.ImpAccColumn), dt740_153.ImpAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the Long amounts, this column goes through GetFieldDec and stores a Decimal, so
        ''' fractional values survive. It keeps the same pair: a plain property with flag False and
        ''' a read-only overload.
        ''' </summary>
        Public Property TotAcc As Decimal

            Get
                Return GetFieldDec(Me(dt740_153.TotAccColumn), dt740_153.TotAccColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_153.TotAccColumn), value, dt740_153.TotAccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property TotAcc(bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt740_153.TotAccColumn), dt740_153.TotAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair on N1AccColumn, built the same way as TotAcc.
        ''' </summary>
        Public Property N1Acc As Decimal

            Get
                Return GetFieldDec(Me(dt740_153.N1AccColumn), dt740_153.N1AccColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_153.N1AccColumn), value, dt740_153.N1AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property N1Acc(bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt740_153.N1AccColumn), dt740_153.N1AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair on N2AccColumn, matching N1Acc.
        ''' </summary>
        Public Property N2Acc As Decimal

            Get
                Return GetFieldDec(Me(dt740_153.N2AccColumn), dt740_153.N2AccColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_153.N2AccColumn), value, dt740_153.N2AccColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property N2Acc(bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me(dt740_153.N2AccColumn), dt740_153.N2AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain string column. Whatever text is assigned is passed to SetField unchanged.
        ''' </summary>
        Public Property ForzaQuadro As String

            Get
                Return GetFieldString(Me(dt740_153.ForzaQuadroColumn), dt740_153.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_153.ForzaQuadroColumn), Value, dt740_153.ForzaQuadroColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' R1_Redd1 to R1_Redd5 are five identical Long pairs on separate columns. A change to one
        ''' usually needs the same change in all five.
        ''' </summary>
        Public Property R1_Redd1 As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd1Column), dt740_153.R1_Redd1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.R1_Redd1Column), value, dt740_153.R1_Redd1Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property R1_Redd1(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd1Column), dt740_153.R1_Redd1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R1_Redd2 As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd2Column), dt740_153.R1_Redd2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.R1_Redd2Column), value, dt740_153.R1_Redd2Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property R1_Redd2(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd2Column), dt740_153.R1_Redd2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R1_Redd3 As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd3Column), dt740_153.R1_Redd3Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.R1_Redd3Column), value, dt740_153.R1_Redd3Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property R1_Redd3(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd3Column), dt740_153.R1_Redd3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R1_Redd4 As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd4Column), dt740_153.R1_Redd4Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.R1_Redd4Column), value, dt740_153.R1_Redd4Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property R1_Redd4(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd4Column), dt740_153.R1_Redd4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R1_Redd5 As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd5Column), dt740_153.R1_Redd5Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.R1_Redd5Column), value, dt740_153.R1_Redd5Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property R1_Redd5(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1_Redd5Column), dt740_153.R1_Redd5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R1B_Dal and R1B_Al are kept as String. No parsing or date conversion happens here, so
        ''' any format rules are left to the callers.
        ''' </summary>
        Public Property R1B_Dal As String

            Get
                Return GetFieldString(Me(dt740_153.R1B_DalColumn), dt740_153.R1B_DalColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_153.R1B_DalColumn), Value, dt740_153.R1B_DalColumn.ColumnName)
            End Set

        End Property

        Public Property R1B_Al As String

            Get
                Return GetFieldString(Me(dt740_153.R1B_AlColumn), dt740_153.R1B_AlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_153.R1B_AlColumn), Value, dt740_153.R1B_AlColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' This Long column exposes only the plain read/write property, which reads with the flag
        ''' fixed at False. Add a parameterized overload if callers need to pass bolNegative.
        ''' </summary>
        Public Property R1B_Reddito As Long

            Get
                Return GetFieldlong(Me(dt740_153.R1B_RedditoColumn), dt740_153.R1B_RedditoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_153.R1B_RedditoColumn), value, dt740_153.R1B_RedditoColumn.ColumnName)
            End Set

        End Property

    End Class

End Class

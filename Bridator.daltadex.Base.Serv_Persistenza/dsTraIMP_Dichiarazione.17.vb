Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

   Partial Public Class _IMP_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' This getter reads the amount with the sign flag fixed at False. Amounts pair with the
        ''' code of the same number, for example VarAumCod49 with VarAumVal49. That pairing lives
        ''' only in the names; nothing in the row ties the two together or checks them against each
        ''' other.
        ''' </summary>
        Public Property VarAumVal48() As Long
            Get
                ' The column name is read from the column object at each call rather than written
                ' as a literal. Renaming the column in the table therefore keeps these calls in
                ' step.
                Return GetFieldlong(Me(dtIMP_072.VarAumVal48Column), dtIMP_072.VarAumVal48Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This writes only this one column. VarAumTOT and AltreVarAumTOT are not touched,
                ' so the totals can drift from the amounts until they are rewritten.
                SetField(Me(dtIMP_072.VarAumVal48Column), Value, dtIMP_072.VarAumVal48Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This reads the same column as the parameterless VarAumVal48. The only difference is that
        ''' it passes the caller's sign flag to GetFieldlong instead of False. Every amount below
        ''' repeats this pattern. Because the flagged overload has no setter, writes always go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property VarAumVal48(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True or False here only changes the third argument to GetFieldlong, so
                ' whatever effect the flag has on the returned number is decided inside
                ' GetFieldlong, not in this row class.
                Return GetFieldlong(Me(dtIMP_072.VarAumVal48Column), dtIMP_072.VarAumVal48Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Codes are kept as strings and passed to SetField unchanged. Nothing here checks them
        ''' against a list or against the matching amount.
        ''' </summary>
        Public Property VarAumCod49() As String
            Get
                ' The getter hands GetFieldString both the current cell content and the column
                ' name, so how an unset cell is turned into a string is decided inside
                ' GetFieldString, not here.
                Return GetFieldString(Me(dtIMP_072.VarAumCod49Column), dtIMP_072.VarAumCod49Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the cell's current content first, then the new value and the
                ' column name, so it has both the old and the new value when it stores the change.
                SetField(Me(dtIMP_072.VarAumCod49Column), Value, dtIMP_072.VarAumCod49Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like VarAumVal48, this amount is a Long, a 64-bit signed integer, so callers read and
        ''' write it in that type on both get and set.
        ''' </summary>
        Public Property VarAumVal49() As Long
            Get
                ' The literal False makes this read identical to VarAumVal49(False): both pass the
                ' same cell, the same column name and the same flag, so they return the same
                ' number.
                Return GetFieldlong(Me(dtIMP_072.VarAumVal49Column), dtIMP_072.VarAumVal49Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing a new amount, for example 250 where 100 was stored, changes only this
                ' cell; VarAumCod49 keeps whatever code it held, even if it was never set.
                SetField(Me(dtIMP_072.VarAumVal49Column), Value, dtIMP_072.VarAumVal49Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' VB picks this overload only when an argument is supplied, as in VarAumVal49(True); a
        ''' bare VarAumVal49 resolves to the read-write property above.
        ''' </summary>
        Public ReadOnly Property VarAumVal49(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed through unchanged, so this row adds no default or adjustment
                ' of its own when the caller gives True.
                Return GetFieldlong(Me(dtIMP_072.VarAumVal49Column), dtIMP_072.VarAumVal49Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 50 follows the same String pattern as VarAumCod49: read through GetFieldString and
        ''' written through SetField with the column's current name.
        ''' </summary>
        Public Property VarAumCod50() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod50Column), dtIMP_072.VarAumCod50Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod50Column), Value, dtIMP_072.VarAumCod50Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The amount for code 50 is stored in a column of its own, so reading or writing it does
        ''' not touch VarAumCod50.
        ''' </summary>
        Public Property VarAumVal50() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal50Column), dtIMP_072.VarAumVal50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal50Column), Value, dtIMP_072.VarAumVal50Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as VarAumVal50(True) = 10 does not
        ''' compile, and writes must use the parameterless VarAumVal50.
        ''' </summary>
        Public ReadOnly Property VarAumVal50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal50Column), dtIMP_072.VarAumVal50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The code for 52 is declared before VarAumDaRT_flag and the amount for 52; declaration
        ''' order has no effect on which column each accessor reaches, since each names its column
        ''' object directly.
        ''' </summary>
        Public Property VarAumCod52() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod52Column), dtIMP_072.VarAumCod52Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod52Column), Value, dtIMP_072.VarAumCod52Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is held as Short, so it can carry -32768 through 32767. This class gives no
        ''' meaning to particular values and hands whatever it receives straight to SetField.
        ''' </summary>
        Public Property VarAumDaRT_flag() As Short
            Get
                ' Under Option Strict Off the value from GetFieldShort converts to Short
                ' implicitly if its declared type differs, so a value outside the Short range
                ' would raise an overflow error at run time rather than fail to compile.
                Return GetFieldShort(Me(dtIMP_072.VarAumDaRT_flagColumn), dtIMP_072.VarAumDaRT_flagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A caller holding a wider integer must fit it into Short before assigning, so a
                ' value such as 40000 cannot reach this column through this property.
                SetField(Me(dtIMP_072.VarAumDaRT_flagColumn), Value, dtIMP_072.VarAumDaRT_flagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The amount for code 52 reads with False like every parameterless amount in this row,
        ''' leaving the meaning of the flag to GetFieldlong.
        ''' </summary>
        Public Property VarAumVal52() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal52Column), dtIMP_072.VarAumVal52Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal52Column), Value, dtIMP_072.VarAumVal52Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Callers only need this form for code 52 when they want to pass True, since passing False
        ''' repeats the parameterless read.
        ''' </summary>
        Public ReadOnly Property VarAumVal52(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal52Column), dtIMP_072.VarAumVal52Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 56 keeps the String pattern; an empty or unset cell is turned into a string by
        ''' GetFieldString, and this property adds no handling of its own.
        ''' </summary>
        Public Property VarAumCod56() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod56Column), dtIMP_072.VarAumCod56Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod56Column), Value, dtIMP_072.VarAumCod56Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column object for 56 is looked up through dtIMP_072 on every get and set, so the row
        ''' reaches whichever column that table exposes at the time of the call.
        ''' </summary>
        Public Property VarAumVal56() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal56Column), dtIMP_072.VarAumVal56Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal56Column), Value, dtIMP_072.VarAumVal56Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The result for 56 depends only on the stored cell and the flag given, as for the other
        ''' flagged reads.
        ''' </summary>
        Public ReadOnly Property VarAumVal56(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal56Column), dtIMP_072.VarAumVal56Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 57 is read and written independently of VarAumVal57, so assigning one never writes
        ''' the other.
        ''' </summary>
        Public Property VarAumCod57() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod57Column), dtIMP_072.VarAumCod57Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod57Column), Value, dtIMP_072.VarAumCod57Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting VarAumVal57 leaves VarAumTOT at its old figure: after changing 57 from 0 to 500,
        ''' VarAumTOT still reads what it read before the set.
        ''' </summary>
        Public Property VarAumVal57() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal57Column), dtIMP_072.VarAumVal57Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal57Column), Value, dtIMP_072.VarAumVal57Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The caller's flag as third argument is the only point where the two reads of this column
        ''' differ.
        ''' </summary>
        Public ReadOnly Property VarAumVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal57Column), dtIMP_072.VarAumVal57Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 58 is passed to SetField exactly as the caller assigns it; this property applies no
        ''' trimming, padding or case change first.
        ''' </summary>
        Public Property VarAumCod58() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod58Column), dtIMP_072.VarAumCod58Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod58Column), Value, dtIMP_072.VarAumCod58Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For code 58 the getter and setter name the same column object, so a read right after a
        ''' set reaches the cell just written.
        ''' </summary>
        Public Property VarAumVal58() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal58Column), dtIMP_072.VarAumVal58Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal58Column), Value, dtIMP_072.VarAumVal58Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read for 58, using the same cell and column name as VarAumVal58.
        ''' </summary>
        Public ReadOnly Property VarAumVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal58Column), dtIMP_072.VarAumVal58Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 59 follows the same unchecked String pattern, so two different codes may hold equal
        ''' text without any error raised here.
        ''' </summary>
        Public Property VarAumCod59() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod59Column), dtIMP_072.VarAumCod59Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod59Column), Value, dtIMP_072.VarAumCod59Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The amount for 59 is declared Long on both get and set, so callers read and write it as
        ''' a 64-bit integer.
        ''' </summary>
        Public Property VarAumVal59() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal59Column), dtIMP_072.VarAumVal59Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal59Column), Value, dtIMP_072.VarAumVal59Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' As with every flagged overload in this row, this one cannot be assigned and serves reads
        ''' only.
        ''' </summary>
        Public ReadOnly Property VarAumVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal59Column), dtIMP_072.VarAumVal59Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 60's getter and setter both take the column name from the column object, so they
        ''' cannot end up naming different columns.
        ''' </summary>
        Public Property VarAumCod60() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod60Column), dtIMP_072.VarAumCod60Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod60Column), Value, dtIMP_072.VarAumCod60Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing VarAumVal60 does not touch AltreVarAumTOT either, so both stored totals need
        ''' their own assignments after amounts change.
        ''' </summary>
        Public Property VarAumVal60() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal60Column), dtIMP_072.VarAumVal60Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal60Column), Value, dtIMP_072.VarAumVal60Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Passing False to this read returns exactly what the parameterless VarAumVal60 returns.
        ''' </summary>
        Public ReadOnly Property VarAumVal60(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal60Column), dtIMP_072.VarAumVal60Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 62, like every code here, reaches SetField with no length or format check in this
        ''' property.
        ''' </summary>
        Public Property VarAumCod62() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod62Column), dtIMP_072.VarAumCod62Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod62Column), Value, dtIMP_072.VarAumCod62Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The amount for 62 is an independent column, and its value is not compared with
        ''' VarAumCod62 when either one is set.
        ''' </summary>
        Public Property VarAumVal62() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal62Column), dtIMP_072.VarAumVal62Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal62Column), Value, dtIMP_072.VarAumVal62Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read for 62, sharing the column and column name with the read-write property
        ''' above.
        ''' </summary>
        Public ReadOnly Property VarAumVal62(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal62Column), dtIMP_072.VarAumVal62Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 63 is read with the current cell content as first argument and the column name
        ''' second, the same order every getter here uses.
        ''' </summary>
        Public Property VarAumCod63() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod63Column), dtIMP_072.VarAumCod63Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod63Column), Value, dtIMP_072.VarAumCod63Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount 63 keeps the same three-argument read as the others: cell content, column name,
        ''' then the flag.
        ''' </summary>
        Public Property VarAumVal63() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal63Column), dtIMP_072.VarAumVal63Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal63Column), Value, dtIMP_072.VarAumVal63Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read for 63, where only the third argument of GetFieldlong changes.
        ''' </summary>
        Public ReadOnly Property VarAumVal63(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal63Column), dtIMP_072.VarAumVal63Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 99 is the highest numbered code in this row and gets the same unchecked String
        ''' handling as the rest.
        ''' </summary>
        Public Property VarAumCod99() As String
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod99Column), dtIMP_072.VarAumCod99Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_072.VarAumCod99Column), Value, dtIMP_072.VarAumCod99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount 99 is a stored value like the other numbered amounts, and no total in this row
        ''' reads it automatically.
        ''' </summary>
        Public Property VarAumVal99() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal99Column), dtIMP_072.VarAumVal99Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_072.VarAumVal99Column), Value, dtIMP_072.VarAumVal99Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read for 99, the last of the numbered amounts that has this overload.
        ''' </summary>
        Public ReadOnly Property VarAumVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal99Column), dtIMP_072.VarAumVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a stored total, not derived here. Setting the single VarAumValNN amounts leaves
        ''' it unchanged until it is written explicitly.
        ''' </summary>
        Public Property AltreVarAumTOT() As Long
            Get
                ' The number returned is the stored figure, not a sum worked out at read time from
                ' the numbered amounts.
                Return GetFieldlong(Me(dtIMP_072.AltreVarAumTOTColumn), dtIMP_072.AltreVarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning this total writes only its own column, so a value that does not match
                ' the individual amounts is accepted as given.
                SetField(Me(dtIMP_072.AltreVarAumTOTColumn), Value, dtIMP_072.AltreVarAumTOTColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read for this total, so it can be read with the same flag value as the numbered
        ''' amounts.
        ''' </summary>
        Public ReadOnly Property AltreVarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.AltreVarAumTOTColumn), dtIMP_072.AltreVarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is a stored column like the rest. No setter in this class recomputes it.
        ''' After changing any VarAumValNN or AltreVarAumTOT amount, the caller must write the new
        ''' total itself, or the row keeps the old figure.
        ''' </summary>
        Public Property VarAumTOT() As Long
            Get
                ' A row where VarAumVal49 was set to 250 and VarAumTOT was last written as 0 still
                ' returns 0 here, because the getter only reads the stored cell.
                Return GetFieldlong(Me(dtIMP_072.VarAumTOTColumn), dtIMP_072.VarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the new total with the same arguments as any amount, and nothing
                ' in this setter compares it with AltreVarAumTOT.
                SetField(Me(dtIMP_072.VarAumTOTColumn), Value, dtIMP_072.VarAumTOTColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flagged read for VarAumTOT, with the flag passed to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property VarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumTOTColumn), dtIMP_072.VarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the only amount in the row with no sign-flag overload, so reads of it always
        ''' pass False to GetFieldlong.
        ''' </summary>
        Public Property PlusvDim_c1() As Long
            Get
                ' Without a flagged overload, a caller wanting a flag value other than False for
                ' this column cannot obtain it through this row class.
                Return GetFieldlong(Me(dtIMP_072.PlusvDim_c1Column), dtIMP_072.PlusvDim_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing PlusvDim_c1 touches only its own column, and neither VarAumTOT nor
                ' AltreVarAumTOT changes with it.
                SetField(Me(dtIMP_072.PlusvDim_c1Column), Value, dtIMP_072.PlusvDim_c1Column.ColumnName)
            End Set
        End Property

    End Class

End Class

' Gives typed access to the cells of one 740_153 row. Each property takes its column object from
' dt740_153, reads the raw cell through Item at that column's ordinal, and passes it with the
' column name to a DataRowBase helper: GetFieldlong, GetFieldShort or GetFieldString to read,
' SetField(Of T) to write. Long columns also have a read-only overload that forwards the caller's
' bolNegative flag, while their parameterless getters pass False. Two setters check the value
' against a fixed code list and, on a miss, show a message box and write nothing. Each property
' touches only its own column.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_153
    Inherits DataSetBase



    Partial Public Class _740_153Row
        Inherits DataRowBase


        '*** PROPRIETA': R1B_Reddito
        Public ReadOnly Property R1B_Reddito(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload forwards the caller's bolNegative unchanged to GetFieldlong;
                ' unlike the paired Long properties below, it has no parameterless read/write form
                ' next to it, so every read here states the flag explicitly.
                With dt740_153.R1B_RedditoColumn
                    ' The raw cell is fetched by ordinal through Item, and the column name travels
                    ' with it, so the helper receives both the value and the name of the column it
                    ' came from.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_Mesi
        Public Property R1B_Mesi() As Int16
            Get
                ' R1B_Mesi is an Int16 column read through GetFieldShort, which takes no sign
                ' flag, so there is no bolNegative overload for it.
                With dt740_153.R1B_MesiColumn
                    Return Me.GetFieldShort(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                ' Any Int16 is accepted and stored; no range or code-list check is applied here,
                ' unlike the R1B_CodiceContrSosp setter further down.
                With dt740_153.R1B_MesiColumn
                    ' SetField is given the current cell content, the new value and the column
                    ' name rather than the column itself, so how the cell is actually written is
                    ' decided inside DataRowBase.
                    Me.SetField(Of Int16)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1B_QuoAmmLoc
        Public Property R1B_QuoAmmLoc() As Long
            Get
                With dt740_153.R1B_QuoAmmLocColumn
                    ' The hard-coded False makes this getter return the same result as
                    ' R1B_QuoAmmLoc(False); callers who need the other flag value use the
                    ' read-only overload below.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_QuoAmmLocColumn
                    ' The type argument of SetField matches the property type, Long here and Int16
                    ' for the short columns, so the value reaches the helper without conversion in
                    ' this class.
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_QuoAmmLoc
        Public ReadOnly Property R1B_QuoAmmLoc(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_QuoAmmLocColumn
                    ' Both forms of R1B_QuoAmmLoc read the same column, so they always see the
                    ' same cell and differ only in the flag passed to GetFieldlong.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_RedImp
        Public Property R1B_RedImp() As Long
            Get
                With dt740_153.R1B_RedImpColumn
                    ' Same pattern as R1B_QuoAmmLoc: the parameterless getter fixes the flag to
                    ' False.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_RedImpColumn
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_RedImp
        Public ReadOnly Property R1B_RedImp(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_RedImpColumn
                    ' Passing True or False here is the only way to reach GetFieldlong for
                    ' R1B_RedImp with a flag other than False.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_Codice
        Public Property R1B_Codice() As String
            Get
                With dt740_153.R1B_CodiceColumn
                    ' The getter applies no code-list check, so it returns whatever the cell
                    ' currently holds.
                    Return Me.GetFieldString(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                ' The value must equal one of the separated codes, not just appear somewhere in
                ' the list text " |A|B|C": "A" and " " pass, "D" and "A|B" do not. An empty or
                ' Nothing value skips the check and is stored, so Nothing clears the column.
                If Value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), Value) < 0 Then
                    ' The dialog reports the rejected value; Value.ToString is reached only for a
                    ' non-empty string, so Value cannot be Nothing at this point.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1B_Codice della tabella 740_153", Value.ToString))
                    ' Leaving with Exit Property keeps the cell's previous content and raises no
                    ' exception, so the caller learns of the rejection only through the dialog;
                    ' for example, setting "D" over a stored "B" leaves "B".
                    Exit Property
                End If
                ' A lowercase "b" never gets here: Array.IndexOf compares with String.Equals,
                ' which is case-sensitive, so only the exact codes, or an empty value, are stored.
                With dt740_153.R1B_CodiceColumn
                    Me.SetField(Of String)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1B_ContrDov
        Public Property R1B_ContrDov() As Long
            Get
                With dt740_153.R1B_ContrDovColumn
                    ' The parameterless getter always uses False; R1B_ContrDov(True) is needed for
                    ' the other flag value.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_ContrDovColumn
                    ' No validation precedes the write, so any Long, including negatives and zero,
                    ' is passed on to SetField.
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_ContrDov
        Public ReadOnly Property R1B_ContrDov(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_ContrDovColumn
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_AccVer
        Public Property R1B_AccVer() As Long
            Get
                With dt740_153.R1B_AccVerColumn
                    ' Same getter pattern as the other Long columns, reading R1B_AccVer by ordinal
                    ' with the flag fixed to False.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_AccVerColumn
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_AccVer
        Public ReadOnly Property R1B_AccVer(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_AccVerColumn
                    ' Shares the R1B_AccVer column with the read/write property above, so a value
                    ' written there is what this overload reads.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_CodiceContrSosp
        Public Property R1B_CodiceContrSosp() As Int16
            Get
                ' The getter returns whatever GetFieldShort yields, without rechecking the 0 to 3
                ' range enforced by the setter.
                With dt740_153.R1B_CodiceContrSospColumn
                    Return Me.GetFieldShort(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                ' String.Contains does a substring search on the number's text, which for an Int16
                ' accepts exactly 0 to 3: "2" is found, while "4", "-1" and "12" are not, because
                ' the digits in the list are separated by bars.
                If "0|1|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1B_CodiceContrSosp della tabella 740_153", Value.ToString))
                    ' A rejected value leaves the cell unchanged; setting 5 over a stored 2 keeps
                    ' 2 and raises no exception.
                    Exit Property
                End If
                ' Unlike R1B_Codice there is no empty case to let through: Value is an Int16, so 0
                ' is simply one of the accepted codes.
                With dt740_153.R1B_CodiceContrSospColumn
                    Me.SetField(Of Int16)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1B_ContrSosp
        Public Property R1B_ContrSosp() As Long
            Get
                With dt740_153.R1B_ContrSospColumn
                    ' R1B_ContrSosp is a separate Long column from R1B_CodiceContrSosp; the
                    ' code-list check on the latter does not constrain this value.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_ContrSospColumn
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_ContrSosp
        Public ReadOnly Property R1B_ContrSosp(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_ContrSospColumn
                    ' The overload forwards bolNegative to GetFieldlong for the same cell the
                    ' read/write property uses.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_BaseImpFlag
        Public Property R1B_BaseImpFlag() As Int16
            Get
                With dt740_153.R1B_BaseImpFlagColumn
                    ' R1B_BaseImpFlag is read through GetFieldShort and, like the other flag
                    ' columns in this class, its setter accepts any Int16 with no code list.
                    Return Me.GetFieldShort(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                With dt740_153.R1B_BaseImpFlagColumn
                    Me.SetField(Of Int16)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1B_BaseImp
        Public Property R1B_BaseImp() As String
            Get
                With dt740_153.R1B_BaseImpColumn
                    ' R1B_BaseImp is a string column, unlike the neighbouring value columns that
                    ' are Long, so it is read through GetFieldString and has no bolNegative
                    ' overload.
                    Return Me.GetFieldString(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With dt740_153.R1B_BaseImpColumn
                    ' The string is stored as given, with no format, length or list check in this
                    ' setter.
                    Me.SetField(Of String)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1B_RedCPBFlag
        Public Property R1B_RedCPBFlag() As Int16
            Get
                With dt740_153.R1B_RedCPBFlagColumn
                    Return Me.GetFieldShort(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                With dt740_153.R1B_RedCPBFlagColumn
                    ' Any Int16 is written for R1B_RedCPBFlag; nothing here ties it to the value
                    ' held in R1B_RedCPB.
                    Me.SetField(Of Int16)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1B_RedCPB
        Public Property R1B_RedCPB() As Long
            Get
                With dt740_153.R1B_RedCPBColumn
                    ' Parameterless reads of R1B_RedCPB always pass False to GetFieldlong.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_RedCPBColumn
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_RedCPB
        Public ReadOnly Property R1B_RedCPB(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_RedCPBColumn
                    ' The flag given by the caller reaches GetFieldlong unchanged for the
                    ' R1B_RedCPB cell.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_RedEffettivoFlag
        Public Property R1B_RedEffettivoFlag() As Int16
            Get
                With dt740_153.R1B_RedEffettivoFlagColumn
                    Return Me.GetFieldShort(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                With dt740_153.R1B_RedEffettivoFlagColumn
                    ' R1B_RedEffettivoFlag is written independently of R1B_RedEffettivo; setting
                    ' one never changes the other.
                    Me.SetField(Of Int16)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1B_RedEffettivo
        Public Property R1B_RedEffettivo() As Long
            Get
                With dt740_153.R1B_RedEffettivoColumn
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_RedEffettivoColumn
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_RedEffettivo
        Public ReadOnly Property R1B_RedEffettivo(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_RedEffettivoColumn
                    ' The read/write R1B_RedEffettivo and this overload read the same cell and
                    ' differ only in the flag.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_RedMistoFlag
        Public Property R1B_RedMistoFlag() As Int16
            Get
                With dt740_153.R1B_RedMistoFlagColumn
                    Return Me.GetFieldShort(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                With dt740_153.R1B_RedMistoFlagColumn
                    ' Like the other flag setters, this accepts any Int16 with no range check.
                    Me.SetField(Of Int16)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1B_RedMisto
        Public Property R1B_RedMisto() As Long
            Get
                With dt740_153.R1B_RedMistoColumn
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_RedMistoColumn
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_RedMisto
        Public ReadOnly Property R1B_RedMisto(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_RedMistoColumn
                    ' Overload for R1B_RedMisto, forwarding bolNegative for the same cell the
                    ' read/write property uses.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_Redd1
        Public Property R1B_Redd1() As Long
            Get
                ' R1B_Redd1 to R1B_Redd5 each repeat the same three-part pattern; when copying
                ' one, the column reference must be changed in the getter, the setter and the
                ' overload, or two properties would end up reading and writing the same cell.
                With dt740_153.R1B_Redd1Column
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_Redd1Column
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_Redd1
        Public ReadOnly Property R1B_Redd1(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_Redd1Column
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_Redd2
        Public Property R1B_Redd2() As Long
            Get
                With dt740_153.R1B_Redd2Column
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_Redd2Column
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_Redd2
        Public ReadOnly Property R1B_Redd2(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_Redd2Column
                    ' Reads R1B_Redd2Column, matching the getter and setter above it.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_Redd3
        Public Property R1B_Redd3() As Long
            Get
                With dt740_153.R1B_Redd3Column
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_Redd3Column
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_Redd3
        Public ReadOnly Property R1B_Redd3(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_Redd3Column
                    ' Reads R1B_Redd3Column, matching the getter and setter above it.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_Redd4
        Public Property R1B_Redd4() As Long
            Get
                With dt740_153.R1B_Redd4Column
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_Redd4Column
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_Redd4
        Public ReadOnly Property R1B_Redd4(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_Redd4Column
                    ' Reads R1B_Redd4Column, matching the getter and setter above it.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1B_Redd5
        Public Property R1B_Redd5() As Long
            Get
                With dt740_153.R1B_Redd5Column
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1B_Redd5Column
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1B_Redd5
        Public ReadOnly Property R1B_Redd5(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1B_Redd5Column
                    ' Reads R1B_Redd5Column, matching the getter and setter above it.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1C_Dal
        Public Property R1C_Dal() As String
            Get
                With dt740_153.R1C_DalColumn
                    ' R1C_Dal and R1C_Al are held as strings; no parsing and no check relating the
                    ' two values is done in this class, so any text is stored and returned.
                    Return Me.GetFieldString(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With dt740_153.R1C_DalColumn
                    Me.SetField(Of String)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1C_Al
        Public Property R1C_Al() As String
            Get
                With dt740_153.R1C_AlColumn
                    Return Me.GetFieldString(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With dt740_153.R1C_AlColumn
                    ' The setter writes without comparing the value with R1C_Dal, so the two can
                    ' be set in either order.
                    Me.SetField(Of String)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

        '*** PROPRIETA': R1C_Reddito
        Public Property R1C_Reddito() As Long
            Get
                With dt740_153.R1C_RedditoColumn
                    ' Unlike R1B_Reddito, R1C_Reddito has a read/write property as well as the
                    ' bolNegative overload, and this getter fixes the flag to False.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With dt740_153.R1C_RedditoColumn
                    Me.SetField(Of Long)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property
        '*** PROPRIETA': R1C_Reddito
        Public ReadOnly Property R1C_Reddito(ByVal bolNegative As Boolean) As Long
            Get
                With dt740_153.R1C_RedditoColumn
                    ' Forwards the caller's bolNegative to GetFieldlong for the R1C_Reddito cell.
                    Return Me.GetFieldlong(Me.Item(.Ordinal), .ColumnName, bolNegative)
                End With
            End Get
        End Property

        '*** PROPRIETA': R1C_Mesi
        Public Property R1C_Mesi() As Int16
            Get
                With dt740_153.R1C_MesiColumn
                    Return Me.GetFieldShort(Me.Item(.Ordinal), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                With dt740_153.R1C_MesiColumn
                    ' Any Int16 is stored for R1C_Mesi, as for R1B_Mesi; no range check is applied
                    ' in this setter.
                    Me.SetField(Of Int16)(Me.Item(.Ordinal), Value, .ColumnName)
                End With
            End Set
        End Property

    End Class

End Class

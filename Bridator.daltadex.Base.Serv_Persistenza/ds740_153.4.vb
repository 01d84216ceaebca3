' Typed read and write accessors over one row of the 740_153 table, with each property bound to
' one column reached through dt740_153. Reads go through a base-class helper picked by the
' property's type (GetFieldDec, GetFieldlong, GetFieldShort, GetFieldString, GetFieldInt), and
' writes go through SetField. Both receive the row's current value for the column and the column's
' name. Decimal and Long amounts also have a read-only overload that forwards a caller-supplied
' bolNegative flag, while the plain getter always passes False. Four code columns check the new
' value against a fixed list before writing, and a value not on the list is reported in a message
' box instead of being stored.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_153
  Inherits DataSetBase

    Partial Public Class _740_153Row
    Inherits DataRowBase

            ''' <summary>
            ''' Parameterless form of the decimal amount: the getter hard-codes False as the third
            ''' helper argument, so callers who want the other treatment must use the overload
            ''' below. The setter writes whatever value it receives, with no range check.
            ''' </summary>
            Public Property N1AccDaVers() As Decimal

            Get
                Return GetFieldDec(Me.Item(Me.dt740_153.N1AccDaVersColumn), Me.dt740_153.N1AccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_153.N1AccDaVersColumn), value, Me.dt740_153.N1AccDaVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload with the same name as the property above, told apart only by its
        ''' Boolean parameter. It reads the same column and only forwards bolNegative to
        ''' GetFieldDec. Calling N1AccDaVers(False) therefore gives the same result as the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property N1AccDaVers(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me.Item(Me.dt740_153.N1AccDaVersColumn), Me.dt740_153.N1AccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
            Public Property N2AccDaVers() As Decimal

            Get
                Return GetFieldDec(Me.Item(Me.dt740_153.N2AccDaVersColumn), Me.dt740_153.N2AccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.Item(Me.dt740_153.N2AccDaVersColumn), value, Me.dt740_153.N2AccDaVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as N1AccDaVers: one stored column, with the plain getter fixed to False and
        ''' this overload passing the caller's flag through.
        ''' </summary>
        Public ReadOnly Property N2AccDaVers(ByVal bolNegative As Boolean) As Decimal

            Get
                Return GetFieldDec(Me.Item(Me.dt740_153.N2AccDaVersColumn), Me.dt740_153.N2AccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
            ''' <summary>
            ''' Short code column whose setter accepts only the values 0 and 1. Its getter has no
            ''' negative-flag variant, because GetFieldShort takes no third argument.
            ''' </summary>
            Public Property Calcolo() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.CalcoloColumn), Me.dt740_153.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Membership is a substring test on the text "0|1", not a numeric comparison. For
                ' example, 1 becomes "1", which is found, so the value is stored. The value 2
                ' becomes "2", which is not found, and -1 becomes "-1", which is also not found.
                ' For a Short, only the single digits in the list can match.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value raises no exception: the user sees a modal message and the
                    ' column keeps its previous value. Any code that sets this property in a loop
                    ' or without a user present will stop at this dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_153", value.ToString()))
                Else
                    SetField(Me.Item(Me.dt740_153.CalcoloColumn), value, Me.dt740_153.CalcoloColumn.ColumnName)
                End If
            End Set

        End Property
            ''' <summary>
            ''' From here down to FlagReddito, every Short property is a plain pass-through with no
            ''' list check. Any Short reaches SetField unchanged, so limits, if any, must come from
            ''' SetField or the column itself.
            ''' </summary>
            Public Property CalcR1_Codice() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.CalcR1_CodiceColumn), Me.dt740_153.CalcR1_CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.CalcR1_CodiceColumn), value, Me.dt740_153.CalcR1_CodiceColumn.ColumnName)
            End Set
        End Property
            Public Property CalcR1B_Codice() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.CalcR1B_CodiceColumn), Me.dt740_153.CalcR1B_CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.CalcR1B_CodiceColumn), value, Me.dt740_153.CalcR1B_CodiceColumn.ColumnName)
            End Set
        End Property
            Public Property CalcR1C_Codice() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.CalcR1C_CodiceColumn), Me.dt740_153.CalcR1C_CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.CalcR1C_CodiceColumn), value, Me.dt740_153.CalcR1C_CodiceColumn.ColumnName)
            End Set
        End Property
            ''' <summary>
            ''' Flag columns are read and written as Short like the code columns above, and their
            ''' setters do not restrict values to 0 and 1.
            ''' </summary>
            Public Property FlagCodRedLavAut() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagCodRedLavAutColumn), Me.dt740_153.FlagCodRedLavAutColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagCodRedLavAutColumn), value, Me.dt740_153.FlagCodRedLavAutColumn.ColumnName)
            End Set
        End Property
            Public Property FlagCodRedL() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagCodRedLColumn), Me.dt740_153.FlagCodRedLColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagCodRedLColumn), value, Me.dt740_153.FlagCodRedLColumn.ColumnName)
            End Set
        End Property
            Public Property FlagCodAltriComp() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagCodAltriCompColumn), Me.dt740_153.FlagCodAltriCompColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagCodAltriCompColumn), value, Me.dt740_153.FlagCodAltriCompColumn.ColumnName)
            End Set
        End Property
            Public Property FlagCodAltriReddSep() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagCodAltriReddSepColumn), Me.dt740_153.FlagCodAltriReddSepColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagCodAltriReddSepColumn), value, Me.dt740_153.FlagCodAltriReddSepColumn.ColumnName)
            End Set
        End Property
            Public Property FlagCodImpAmmLoc() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagCodImpAmmLocColumn), Me.dt740_153.FlagCodImpAmmLocColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagCodImpAmmLocColumn), value, Me.dt740_153.FlagCodImpAmmLocColumn.ColumnName)
            End Set
        End Property
            Public Property FlagCodAltriReddAss() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagCodAltriReddAssColumn), Me.dt740_153.FlagCodAltriReddAssColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagCodAltriReddAssColumn), value, Me.dt740_153.FlagCodAltriReddAssColumn.ColumnName)
            End Set
        End Property
            Public Property FlagReddito() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagRedditoColumn), Me.dt740_153.FlagRedditoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagRedditoColumn), value, Me.dt740_153.FlagRedditoColumn.ColumnName)
            End Set
        End Property
            ''' <summary>
            ''' Long amount column built the same way as the Decimal amounts: the getter fixes the
            ''' flag to False and the setter stores the value unchecked. Its GetFieldlong call takes
            ''' a third argument, while GetFieldShort and GetFieldInt take none.
            ''' </summary>
            Public Property AltriReddAssB() As Long

            Get
                Return GetFieldlong(Me.Item(Me.dt740_153.AltriReddAssBColumn), Me.dt740_153.AltriReddAssBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_153.AltriReddAssBColumn), value, Me.dt740_153.AltriReddAssBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload that passes the caller's bolNegative through to GetFieldlong for the
        ''' AltriReddAssB column. The same pattern repeats for AltriReddAssC, AltriReddAssD and
        ''' RedLavCPB.
        ''' </summary>
        Public ReadOnly Property AltriReddAssB(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me.Item(Me.dt740_153.AltriReddAssBColumn), Me.dt740_153.AltriReddAssBColumn.ColumnName, bolNegative)
            End Get
        End Property
            ''' <summary>
            ''' Code column tied to the amount AltriReddAssB. Its setter accepts only the nine
            ''' values 0 to 8 from the list below.
            ''' </summary>
            Public Property CodAltriReddAssB() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.CodAltriReddAssBColumn), Me.dt740_153.CodAltriReddAssBColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test as Calcolo, on a longer list. The value 8 is found and
                ' stored, while 9 is not found and is rejected with a message. The value 10
                ' becomes "10", which does not appear in the list because every entry is separated
                ' by "|", so it is rejected too.
                If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodAltriReddAssB della tabella 740_153", value.ToString()))
                Else
                    SetField(Me.Item(Me.dt740_153.CodAltriReddAssBColumn), value, Me.dt740_153.CodAltriReddAssBColumn.ColumnName)
                End If
            End Set

        End Property
            ''' <summary>
            ''' Flag column that pairs with the B code and amount. It is stored without any list
            ''' check, unlike CodAltriReddAssB.
            ''' </summary>
            Public Property FlagCodAltriReddAssB() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagCodAltriReddAssBColumn), Me.dt740_153.FlagCodAltriReddAssBColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagCodAltriReddAssBColumn), value, Me.dt740_153.FlagCodAltriReddAssBColumn.ColumnName)
            End Set
        End Property
            ''' <summary>
            ''' Second amount in the B/C/D group, with the same structure as AltriReddAssB: an
            ''' unchecked setter, a getter with the flag fixed to False, and a flag-forwarding
            ''' overload below.
            ''' </summary>
            Public Property AltriReddAssC() As Long

            Get
                Return GetFieldlong(Me.Item(Me.dt740_153.AltriReddAssCColumn), Me.dt740_153.AltriReddAssCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_153.AltriReddAssCColumn), value, Me.dt740_153.AltriReddAssCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriReddAssC(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me.Item(Me.dt740_153.AltriReddAssCColumn), Me.dt740_153.AltriReddAssCColumn.ColumnName, bolNegative)
            End Get
        End Property
            ''' <summary>
            ''' Uses the same 0 to 8 list and message-box rejection as CodAltriReddAssB. The list
            ''' and the message text are written out separately in each property, so a change to the
            ''' allowed codes has to be made in every copy.
            ''' </summary>
            Public Property CodAltriReddAssC() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.CodAltriReddAssCColumn), Me.dt740_153.CodAltriReddAssCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodAltriReddAssC della tabella 740_153", value.ToString()))
                Else
                    SetField(Me.Item(Me.dt740_153.CodAltriReddAssCColumn), value, Me.dt740_153.CodAltriReddAssCColumn.ColumnName)
                End If
            End Set

        End Property
            Public Property FlagCodAltriReddAssC() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagCodAltriReddAssCColumn), Me.dt740_153.FlagCodAltriReddAssCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagCodAltriReddAssCColumn), value, Me.dt740_153.FlagCodAltriReddAssCColumn.ColumnName)
            End Set
        End Property
            ''' <summary>
            ''' Third amount in the group, with the same getter, setter and overload pattern as
            ''' AltriReddAssB and AltriReddAssC.
            ''' </summary>
            Public Property AltriReddAssD() As Long

            Get
                Return GetFieldlong(Me.Item(Me.dt740_153.AltriReddAssDColumn), Me.dt740_153.AltriReddAssDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_153.AltriReddAssDColumn), value, Me.dt740_153.AltriReddAssDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriReddAssD(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me.Item(Me.dt740_153.AltriReddAssDColumn), Me.dt740_153.AltriReddAssDColumn.ColumnName, bolNegative)
            End Get
        End Property
            ''' <summary>
            ''' Uses the same 0 to 8 check as CodAltriReddAssB and CodAltriReddAssC. A rejected
            ''' value leaves the stored code unchanged and shows a message naming the
            ''' CodAltriReddAssD column.
            ''' </summary>
            Public Property CodAltriReddAssD() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.CodAltriReddAssDColumn), Me.dt740_153.CodAltriReddAssDColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodAltriReddAssD della tabella 740_153", value.ToString()))
                Else
                    SetField(Me.Item(Me.dt740_153.CodAltriReddAssDColumn), value, Me.dt740_153.CodAltriReddAssDColumn.ColumnName)
                End If
            End Set

        End Property
            Public Property FlagCodAltriReddAssD() As Short

            Get
                Return GetFieldShort(Me.Item(Me.dt740_153.FlagCodAltriReddAssDColumn), Me.dt740_153.FlagCodAltriReddAssDColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dt740_153.FlagCodAltriReddAssDColumn), value, Me.dt740_153.FlagCodAltriReddAssDColumn.ColumnName)
            End Set
        End Property
            ''' <summary>
            ''' The last Long amount. It has the same two forms as the others: the plain getter
            ''' passes False and the overload forwards bolNegative.
            ''' </summary>
            Public Property RedLavCPB() As Long

            Get
                Return GetFieldlong(Me.Item(Me.dt740_153.RedLavCPBColumn), Me.dt740_153.RedLavCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(Me.dt740_153.RedLavCPBColumn), value, Me.dt740_153.RedLavCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedLavCPB(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me.Item(Me.dt740_153.RedLavCPBColumn), Me.dt740_153.RedLavCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
            ''' <summary>
            ''' Only String column on the row. It is read through GetFieldString, which takes no
            ''' flag argument, and its setter passes the string to SetField as given.
            ''' </summary>
            Public Property Sys_NumArc() As String

            Get
                Return GetFieldString(Me.Item(Me.dt740_153.Sys_NumArcColumn), Me.dt740_153.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dt740_153.Sys_NumArcColumn), value, Me.dt740_153.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
            ''' <summary>
            ''' Integer column read through GetFieldInt. Its setter writes any value SetField
            ''' accepts, with no check of its own before the write.
            ''' </summary>
            Public Property Sys_Identity() As Integer

            Get
                Return GetFieldInt(Me.Item(Me.dt740_153.Sys_IdentityColumn), Me.dt740_153.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me.Item(Me.dt740_153.Sys_IdentityColumn), value, Me.dt740_153.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
            ''' <summary>
            ''' Integer column read and written like Sys_Identity, with no list check or flag
            ''' overload.
            ''' </summary>
            Public Property Sys_NumDic() As Integer

            Get
                Return GetFieldInt(Me.Item(Me.dt740_153.Sys_NumDicColumn), Me.dt740_153.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me.Item(Me.dt740_153.Sys_NumDicColumn), value, Me.dt740_153.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class

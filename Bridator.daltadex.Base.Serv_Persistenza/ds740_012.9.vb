Partial Public Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region "Classi inscatolate"

#Region "_740_012Row"

    Partial Public Class _740_012Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Property"

        ''' <summary>
        ''' Each amount comes as a pair over the same column: a read-write property that passes
        ''' False as the sign flag, and a read-only overload that takes the flag from the caller.
        ''' </summary>
        Public Property X42Cred() As Int64
            Get
                ' The flag is fixed at False here; X42Cred(True) reads the same column with the
                ' flag set.
                Return Me.GetFieldlong(Me(Me.dt740_012.X42CredColumn), Me.dt740_012.X42CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The Int64 type argument matches the property type, so the value reaches SetField
                ' unchanged. The cell and the name both come from X42CredColumn, the same pair
                ' that both getters use. A value stored here is therefore what X42Cred() and
                ' X42Cred(True) read back.
                Me.SetField(Of Int64)(Me(Me.dt740_012.X42CredColumn), Value, Me.dt740_012.X42CredColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Differs from X42Cred() only in passing bolNegative through to GetFieldlong. It has no
        ''' setter, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property X42Cred(ByVal bolNegative As Boolean) As Int64
            Get
                ' Me(...) goes through the row's default Item property with the column object, so
                ' this reads the same cell as the parameterless getter. The two getters differ
                ' only in the third argument, which here comes from the caller instead of being
                ' fixed at False.
                Return Me.GetFieldlong(Me(Me.dt740_012.X42CredColumn), Me.dt740_012.X42CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X42Comp repeats the X42Cred pair on its own column. A column in this style is named six
        ''' times: twice each in the getter, the setter and the overload. All six must name the same
        ''' column.
        ''' </summary>
        Public Property X42Comp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X42CompColumn), Me.dt740_012.X42CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X42CompColumn), Value, Me.dt740_012.X42CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, like every bolNegative overload in this region.
        ''' X42Comp(True) = 5 does not compile, so assign through X42Comp instead.
        ''' </summary>
        Public ReadOnly Property X42Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X42CompColumn), Me.dt740_012.X42CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X43Debito opens the X43 group of four amounts: Debito, Cred, Ecc and Rimb. Each is read
        ''' with GetFieldlong and written with SetField(Of Int64) on its own column.
        ''' </summary>
        Public Property X43Debito() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X43DebitoColumn), Me.dt740_012.X43DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X43DebitoColumn), Value, Me.dt740_012.X43DebitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' X43Debito(False) makes the same call as X43Debito(), because the plain getter passes
        ''' that same fixed False to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property X43Debito(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X43DebitoColumn), Me.dt740_012.X43DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X43Cred() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X43CredColumn), Me.dt740_012.X43CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The setter makes no check of its own, unlike the UtiCre codes further down. Any
                ' Int64, negative values included, goes straight to SetField.
                Me.SetField(Of Int64)(Me(Me.dt740_012.X43CredColumn), Value, Me.dt740_012.X43CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X43Cred(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X43CredColumn), Me.dt740_012.X43CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X43Ecc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X43EccColumn), Me.dt740_012.X43EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X43EccColumn), Value, Me.dt740_012.X43EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X43Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X43EccColumn), Me.dt740_012.X43EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X43Rimb closes the X43 group. The properties that follow move to the X51 columns, where
        ''' Imp and Comp appear and Debito and Cred do not.
        ''' </summary>
        Public Property X43Rimb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X43RimbColumn), Me.dt740_012.X43RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X43RimbColumn), Value, Me.dt740_012.X43RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X43Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X43RimbColumn), Me.dt740_012.X43RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X51Ecc starts three groups, X51, X52 and X53, each laid out as Ecc, Imp, Rimb and Comp.
        ''' X52 also has the text field X52Trib ahead of its amounts.
        ''' </summary>
        Public Property X51Ecc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X51EccColumn), Me.dt740_012.X51EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X51EccColumn), Value, Me.dt740_012.X51EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X51Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X51EccColumn), Me.dt740_012.X51EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X51Imp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X51ImpColumn), Me.dt740_012.X51ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X51ImpColumn), Value, Me.dt740_012.X51ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X51Imp(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is passed through untouched. Whatever GetFieldlong does with it applies
                ' equally to every overload in this file.
                Return Me.GetFieldlong(Me(Me.dt740_012.X51ImpColumn), Me.dt740_012.X51ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X51Rimb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X51RimbColumn), Me.dt740_012.X51RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X51RimbColumn), Value, Me.dt740_012.X51RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X51Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X51RimbColumn), Me.dt740_012.X51RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Comp column here (X42, X51, X52 and X53) is read and written on its own. No
        ''' property in this file adds them together.
        ''' </summary>
        Public Property X51Comp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X51CompColumn), Me.dt740_012.X51CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X51CompColumn), Value, Me.dt740_012.X51CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X51Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X51CompColumn), Me.dt740_012.X51CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Tax code held as text and read with GetFieldString. It has no bolNegative overload,
        ''' unlike the amounts.
        ''' </summary>
        Public Property X52Trib() As String
            Get
                ' Unlike the amount getters, GetFieldString takes only the cell and the name, so
                ' there is no sign flag to pass.
                Return Me.GetFieldString(Me(Me.dt740_012.X52TribColumn), Me.dt740_012.X52TribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This uses the same generic SetField call as the amounts, with String as the type
                ' argument. No length or content check is made before the write.
                Me.SetField(Of String)(Me(Me.dt740_012.X52TribColumn), Value, Me.dt740_012.X52TribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' X52Ecc returns to the Int64 pair with its read-only overload, which the text field just
        ''' above does not have.
        ''' </summary>
        Public Property X52Ecc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X52EccColumn), Me.dt740_012.X52EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X52EccColumn), Value, Me.dt740_012.X52EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X52Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X52EccColumn), Me.dt740_012.X52EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X52Imp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X52ImpColumn), Me.dt740_012.X52ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X52ImpColumn), Value, Me.dt740_012.X52ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X52Imp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X52ImpColumn), Me.dt740_012.X52ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X52Rimb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X52RimbColumn), Me.dt740_012.X52RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X52RimbColumn), Value, Me.dt740_012.X52RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X52Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X52RimbColumn), Me.dt740_012.X52RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X52Comp closes the X52 group. The X53 group that follows uses the same four suffixes but
        ''' has no text field.
        ''' </summary>
        Public Property X52Comp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X52CompColumn), Me.dt740_012.X52CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X52CompColumn), Value, Me.dt740_012.X52CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X52Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X52CompColumn), Me.dt740_012.X52CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X53Ecc() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X53EccColumn), Me.dt740_012.X53EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X53EccColumn), Value, Me.dt740_012.X53EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X53Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X53EccColumn), Me.dt740_012.X53EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X53Imp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X53ImpColumn), Me.dt740_012.X53ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X53ImpColumn), Value, Me.dt740_012.X53ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X53Imp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X53ImpColumn), Me.dt740_012.X53ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X53Rimb() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X53RimbColumn), Me.dt740_012.X53RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X53RimbColumn), Value, Me.dt740_012.X53RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X53Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X53RimbColumn), Me.dt740_012.X53RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X53Comp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X53CompColumn), Me.dt740_012.X53CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt740_012.X53CompColumn), Value, Me.dt740_012.X53CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X53Comp(ByVal bolNegative As Boolean) As Int64
            Get
                ' The overload reads the X53Comp cell with the caller's flag. Like the others, it
                ' has no counterpart for writing.
                Return Me.GetFieldlong(Me(Me.dt740_012.X53CompColumn), Me.dt740_012.X53CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Section total kept in its own column. Nothing in this row derives it from the X51 to X53
        ''' offset amounts, so setting those leaves this value unchanged.
        ''' </summary>
        Public Property SezIITotComp() As Int64
            Get
                ' The total's plain getter passes False like the other amount getters.
                ' SezIITotComp(True) below reads the same cell with the flag set.
                Return Me.GetFieldlong(Me(Me.dt740_012.SezIITotCompColumn), Me.dt740_012.SezIITotCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Stores whatever the caller supplies. A caller that wants this total to agree
                ' with the X51 to X53 Comp values must compute it and assign it here.
                Me.SetField(Of Int64)(Me(Me.dt740_012.SezIITotCompColumn), Value, Me.dt740_012.SezIITotCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SezIITotComp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.SezIITotCompColumn), Me.dt740_012.SezIITotCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Row count read with GetFieldShort and stored with no range check, unlike the UtiCre
        ''' codes below.
        ''' </summary>
        Public Property NumRighi_SezII() As Int16
            Get
                ' GetFieldShort, like GetFieldString, takes no flag argument, so this Int16 count
                ' has no overload.
                Return Me.GetFieldShort(Me(Me.dt740_012.NumRighi_SezIIColumn), Me.dt740_012.NumRighi_SezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Value is typed Int16, so a wider number must be converted by the caller first. A
                ' conversion out of the -32768 to 32767 range fails before this setter runs.
                Me.SetField(Of Int16)(Me(Me.dt740_012.NumRighi_SezIIColumn), Value, Me.dt740_012.NumRighi_SezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter returns what is stored without checking it. A value put in the column other
        ''' than through this setter is not held to the 0 to 6 rule.
        ''' </summary>
        Public Property UtiCreIrpef() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_012.UtiCreIrpefColumn), Me.dt740_012.UtiCreIrpefColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The substring test admits exactly 0 to 6. A negative value brings a "-", and any
                ' multi-digit value brings two adjacent digits; neither ever occurs in the list.
                ' The test stays exact only while every allowed code is a single digit.
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    ' MsgBox is modal, so the setter does not return until the user closes the
                    ' box.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreIrpef della tabella 740_012", Value.ToString))
                    ' A rejected value leaves the stored value as it was and raises no exception.
                    ' A caller can learn of the rejection only by reading the property back.
                    Return
                End If
                ' This line is reached only after the list test passes. For example, 3 gives "3",
                ' which is found in the list, so it is stored. 7 gives "7", which is not found, so
                ' the message appears and this line is skipped.
                Me.SetField(Of Int16)(Me(Me.dt740_012.UtiCreIrpefColumn), Value, Me.dt740_012.UtiCreIrpefColumn.ColumnName)
            End Set
        End Property

        Public Property UtiCreCedSecca() As Int16
            Get
                ' This is the read side of UtiCreCedSecca. Only the setter applies the list test.
                Return Me.GetFieldShort(Me(Me.dt740_012.UtiCreCedSeccaColumn), Me.dt740_012.UtiCreCedSeccaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same 0 to 6 rule and same silent rejection as UtiCreIrpef. If the allowed codes
                ' change, keep the three lists the same.
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    ' The message names this column, so the text must change with the column name
                    ' if this block is copied for another code.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreCedSecca della tabella 740_012", Value.ToString))
                    ' Leaving here means SetField is never called for a rejected code.
                    Return
                End If
                ' This runs only for the values 0 to 6, each stored as an Int16 in the
                ' UtiCreCedSecca column.
                Me.SetField(Of Int16)(Me(Me.dt740_012.UtiCreCedSeccaColumn), Value, Me.dt740_012.UtiCreCedSeccaColumn.ColumnName)
            End Set
        End Property

        Public Property UtiCreQuaRM() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_012.UtiCreQuaRMColumn), Me.dt740_012.UtiCreQuaRMColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same 0 to 6 rule and same silent rejection as UtiCreIrpef and UtiCreCedSecca.
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    ' Apart from the allowed list, the column name in this text is the only part
                    ' that differs from the other two UtiCre setters.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreQuaRM della tabella 740_012", Value.ToString))
                    Return
                End If
                ' This is the last coded-value write in the row. Like the other two, it is reached
                ' only when Value is one of the seven allowed single digits.
                Me.SetField(Of Int16)(Me(Me.dt740_012.UtiCreQuaRMColumn), Value, Me.dt740_012.UtiCreQuaRMColumn.ColumnName)
            End Set
        End Property

#End Region


    End Class

#End Region

#End Region

End Class

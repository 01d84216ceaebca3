Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_119
    Inherits DataSetBase

    Partial Public Class _740_119Row
        Inherits DataRowBase

        ''' <summary>
        ''' Declared Default, so the row can be indexed with a Boolean to reach this property as
        ''' well as calling it by name. It is read-only: the flag form offers no setter, so
        ''' S2PlusvRat_c1 cannot be assigned through it.
        ''' </summary>
        Public ReadOnly Property S2PlusvRat_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes to GetFieldlong exactly as received. This property applies no sign
                ' of its own, so any change to the returned value comes from that helper.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S2PlusvRat_c1Column), Me.dt740_119.S2PlusvRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S2PlusvRat_c2 "
        '''</summary>
        Public Property S2PlusvRat_c2() As Long
            Get
                ' The column is located by its DataColumn object rather than by name or ordinal,
                ' so its position in the table does not matter here. The column name is passed
                ' alongside for GetFieldlong's own use.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S2PlusvRat_c2Column), Me.dt740_119.S2PlusvRat_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The plain read and the flagged read both take their value from this same column.
                ' A value written here is therefore the source for both.
                MyBase.SetField(MyBase.Item(Me.dt740_119.S2PlusvRat_c2Column), value, Me.dt740_119.S2PlusvRat_c2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S2PlusvRat_c2 "
        '''</summary>
        Public ReadOnly Property S2PlusvRat_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' This shares its name with the read/write property above, and VB picks between
                ' them by argument count. S2PlusvRat_c2 alone uses the read/write form, and
                ' S2PlusvRat_c2(flag) uses this read-only form. Assignments must always go through
                ' the form without an argument.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S2PlusvRat_c2Column), Me.dt740_119.S2PlusvRat_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S3QuotaPlusv_c1 "
        '''</summary>
        Public Property S3QuotaPlusv_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S3QuotaPlusv_c1Column), Me.dt740_119.S3QuotaPlusv_c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S3QuotaPlusv_c1Column), value, Me.dt740_119.S3QuotaPlusv_c1Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S3QuotaPlusv_c1 "
        '''</summary>
        Public ReadOnly Property S3QuotaPlusv_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S3QuotaPlusv_c1Column), Me.dt740_119.S3QuotaPlusv_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S3QuotaPlusv_c2 "
        '''</summary>
        Public Property S3QuotaPlusv_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S3QuotaPlusv_c2Column), Me.dt740_119.S3QuotaPlusv_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S3QuotaPlusv_c2Column), value, Me.dt740_119.S3QuotaPlusv_c2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S3QuotaPlusv_c2 "
        '''</summary>
        Public ReadOnly Property S3QuotaPlusv_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S3QuotaPlusv_c2Column), Me.dt740_119.S3QuotaPlusv_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "Filler01 "
        '''</summary>
        Public Property Filler01() As Long
            Get
                ' Filler01 and Filler02 go through the same Long helpers as the amount fields.
                ' Reads, writes and the flagged form behave for them exactly as for any other Long
                ' column.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.Filler01Column), Me.dt740_119.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The Long is handed to SetField as is. Any conversion to the column's storage
                ' type happens inside SetField, not in this property.
                MyBase.SetField(MyBase.Item(Me.dt740_119.Filler01Column), value, Me.dt740_119.Filler01Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "Filler01 "
        '''</summary>
        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.Filler01Column), Me.dt740_119.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "Filler02 "
        '''</summary>
        Public Property Filler02() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.Filler02Column), Me.dt740_119.Filler02Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.Filler02Column), value, Me.dt740_119.Filler02Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "Filler02 "
        '''</summary>
        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.Filler02Column), Me.dt740_119.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c1 "
        '''</summary>
        Public Property S6c1() As String
            Get
                ' S6c1 has no flagged overload, so S6c1(True) does not read a sign-adjusted value.
                ' The call binds to this String property and then indexes the returned text's
                ' characters, with the Boolean converted to an index.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_119.S6c1Column), Me.dt740_119.S6c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Text is stored through the String overload of SetField. No trimming, padding or
                ' length check is done in this property.
                MyBase.SetField(MyBase.Item(Me.dt740_119.S6c1Column), value, Me.dt740_119.S6c1Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c2 "
        '''</summary>
        Public Property S6c2() As Decimal
            Get
                ' The property type is Decimal and it goes through GetFieldDec, so fractional
                ' parts are kept. The Long fields around it go through GetFieldlong and carry
                ' whole numbers only.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_119.S6c2Column), Me.dt740_119.S6c2Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal overload of SetField is chosen here because value is typed Decimal.
                ' Changing the property type would silently route the write through a different
                ' overload.
                MyBase.SetField(MyBase.Item(Me.dt740_119.S6c2Column), value, Me.dt740_119.S6c2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c2 "
        '''</summary>
        Public ReadOnly Property S6c2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is passed to GetFieldDec as received, matching the Long fields. The
                ' decimal and whole-number reads apply the flag in different helpers.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_119.S6c2Column), Me.dt740_119.S6c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c3 "
        '''</summary>
        Public Property S6c3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c3Column), Me.dt740_119.S6c3Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S6c3Column), value, Me.dt740_119.S6c3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c3 "
        '''</summary>
        Public ReadOnly Property S6c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c3Column), Me.dt740_119.S6c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c4 "
        '''</summary>
        Public Property S6c4() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c4Column), Me.dt740_119.S6c4Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S6c4Column), value, Me.dt740_119.S6c4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c4 "
        '''</summary>
        Public ReadOnly Property S6c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c4Column), Me.dt740_119.S6c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c5 "
        '''</summary>
        Public Property S6c5() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c5Column), Me.dt740_119.S6c5Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S6c5Column), value, Me.dt740_119.S6c5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c5 "
        '''</summary>
        Public ReadOnly Property S6c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c5Column), Me.dt740_119.S6c5Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c6 "
        '''</summary>
        Public Property S6c6() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c6Column), Me.dt740_119.S6c6Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S6c6Column), value, Me.dt740_119.S6c6Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c6 "
        '''</summary>
        Public ReadOnly Property S6c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c6Column), Me.dt740_119.S6c6Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c7 "
        '''</summary>
        Public Property S6c7() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c7Column), Me.dt740_119.S6c7Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S6c7Column), value, Me.dt740_119.S6c7Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S6c7 "
        '''</summary>
        Public ReadOnly Property S6c7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S6c7Column), Me.dt740_119.S6c7Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c1 "
        '''</summary>
        Public Property S7c1() As String
            Get
                ' As with S6c1, this text column has no flagged overload. S7c1(True) or
                ' S7c1(False) indexes into the returned String instead of reading the field.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_119.S7c1Column), Me.dt740_119.S7c1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S7c1Column), value, Me.dt740_119.S7c1Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c2 "
        '''</summary>
        Public Property S7c2() As Decimal
            Get
                ' This follows the same pattern as S6c2: a Decimal column read through
                ' GetFieldDec, so fractional parts survive where the neighbouring Long fields
                ' would not.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_119.S7c2Column), Me.dt740_119.S7c2Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S7c2Column), value, Me.dt740_119.S7c2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c2 "
        '''</summary>
        Public ReadOnly Property S7c2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flagged read for a Decimal column goes through GetFieldDec, not
                ' GetFieldlong. Mixing the two would return the wrong type for this column.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_119.S7c2Column), Me.dt740_119.S7c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c3 "
        '''</summary>
        Public Property S7c3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c3Column), Me.dt740_119.S7c3Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S7c3Column), value, Me.dt740_119.S7c3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c3 "
        '''</summary>
        Public ReadOnly Property S7c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c3Column), Me.dt740_119.S7c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c4 "
        '''</summary>
        Public Property S7c4() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c4Column), Me.dt740_119.S7c4Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S7c4Column), value, Me.dt740_119.S7c4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c4 "
        '''</summary>
        Public ReadOnly Property S7c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c4Column), Me.dt740_119.S7c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c5 "
        '''</summary>
        Public Property S7c5() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c5Column), Me.dt740_119.S7c5Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S7c5Column), value, Me.dt740_119.S7c5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c5 "
        '''</summary>
        Public ReadOnly Property S7c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c5Column), Me.dt740_119.S7c5Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c6 "
        '''</summary>
        Public Property S7c6() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c6Column), Me.dt740_119.S7c6Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S7c6Column), value, Me.dt740_119.S7c6Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c6 "
        '''</summary>
        Public ReadOnly Property S7c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c6Column), Me.dt740_119.S7c6Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c7 "
        '''</summary>
        Public Property S7c7() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c7Column), Me.dt740_119.S7c7Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S7c7Column), value, Me.dt740_119.S7c7Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S7c7 "
        '''</summary>
        Public ReadOnly Property S7c7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S7c7Column), Me.dt740_119.S7c7Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S8Ecc4 "
        '''</summary>
        Public Property S8Ecc4() As Long
            Get
                ' S8Ecc4 and S8Ecc5 are declared before S8Ecc1 and S8Ecc2. Every accessor finds
                ' its column by object, so this declaration order has no bearing on which column
                ' is read or written.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S8Ecc4Column), Me.dt740_119.S8Ecc4Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S8Ecc4Column), value, Me.dt740_119.S8Ecc4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S8Ecc4 "
        '''</summary>
        Public ReadOnly Property S8Ecc4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S8Ecc4Column), Me.dt740_119.S8Ecc4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S8Ecc5 "
        '''</summary>
        Public Property S8Ecc5() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S8Ecc5Column), Me.dt740_119.S8Ecc5Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S8Ecc5Column), value, Me.dt740_119.S8Ecc5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S8Ecc5 "
        '''</summary>
        Public ReadOnly Property S8Ecc5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S8Ecc5Column), Me.dt740_119.S8Ecc5Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S8Ecc1 "
        '''</summary>
        Public Property S8Ecc1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S8Ecc1Column), Me.dt740_119.S8Ecc1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S8Ecc1Column), value, Me.dt740_119.S8Ecc1Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S8Ecc1 "
        '''</summary>
        Public ReadOnly Property S8Ecc1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S8Ecc1Column), Me.dt740_119.S8Ecc1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S8Ecc2 "
        '''</summary>
        Public Property S8Ecc2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S8Ecc2Column), Me.dt740_119.S8Ecc2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S8Ecc2Column), value, Me.dt740_119.S8Ecc2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Stores literal value of field "S8Ecc2 "
        '''</summary>
        Public ReadOnly Property S8Ecc2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S8Ecc2Column), Me.dt740_119.S8Ecc2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' Stores literal value of field "S8NoLimit "
        '''</summary>
        Public Property S8NoLimit() As Long
            Get
                ' Unlike the S8Ecc fields above, S8NoLimit is declared here with a plain read and
                ' write and no flagged read. A call passing a Boolean does not find an overload in
                ' this class.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_119.S8NoLimitColumn), Me.dt740_119.S8NoLimitColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_119.S8NoLimitColumn), value, Me.dt740_119.S8NoLimitColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

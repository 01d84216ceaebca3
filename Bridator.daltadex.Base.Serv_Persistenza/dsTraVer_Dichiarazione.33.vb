' Exposes the cells of one row of the dtF24_014 table as typed properties, repeating the same
' shape for each numbered group ACC3 through ACC7 and ending with a TotaleO amount. Every getter
' reads the raw cell through the DataRow indexer, using the column object held by dtF24_014, and
' passes that value with the column's name to the base helper GetFieldString or GetFieldDec. Every
' setter passes the current cell value, the new value and the column name to SetField. These
' properties keep no state of their own beyond the row cells, so they can be read or written in
' any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_014Row
        Inherits DataRowBase

#Region " Properties "

        ''' <summary>
        ''' The ACC3 group starts here with TribACC3 rather than an EnteACC3 or ProvACC3 property,
        ''' while groups ACC4 to ACC7 each start with Ente and Prov. Code that loops over the groups
        ''' by number must not assume the same set of members for group 3.
        ''' </summary>
        Public Property TribACC3() As String
            Get
                ' Me(column) uses the DataRow indexer keyed by DataColumn, so the raw Object,
                ' possibly DBNull, reaches GetFieldString unconverted. Any null-to-string handling
                ' is therefore left to that helper and not done here.
                Return Me.GetFieldString(Me(Me.dtF24_014.TribACC3Column), Me.dtF24_014.TribACC3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The existing cell value is passed in first, so SetField receives both the old
                ' and the new value together with the column name. Keep this argument order if a
                ' setter is added or copied for a new column.
                Me.SetField(Me(Me.dtF24_014.TribACC3Column), Value, Me.dtF24_014.TribACC3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern as TribACC3. Only the column taken from dtF24_014 changes, so
        ''' renaming a column there is the one change needed to repoint this property.
        ''' </summary>
        Public Property CidIDACC3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CidIDACC3Column), Me.dtF24_014.CidIDACC3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.CidIDACC3Column), Value, Me.dtF24_014.CidIDACC3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The month is held and returned as a String, not an Integer. Callers that compare or sort
        ''' by month must convert it themselves.
        ''' </summary>
        Public Property MeseACC3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.MeseACC3Column), Me.dtF24_014.MeseACC3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.MeseACC3Column), Value, Me.dtF24_014.MeseACC3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The year is also a String. As with MeseACC3, any numeric check is up to the caller or to
        ''' GetFieldString.
        ''' </summary>
        Public Property AnnoACC3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AnnoACC3Column), Me.dtF24_014.AnnoACC3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.AnnoACC3Column), Value, Me.dtF24_014.AnnoACC3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the third argument. Reading DebACC3
        ''' therefore gives the same result as reading DebACC3(False).
        ''' </summary>
        Public Property DebACC3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC3Column), Me.dtF24_014.DebACC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal value is handed to SetField as it is. Any rounding or sign handling
                ' happens inside SetField, not here.
                Me.SetField(Me(Me.dtF24_014.DebACC3Column), Value, Me.dtF24_014.DebACC3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows this read-only overload because it differs by parameter. It lets a caller
        ''' choose the flag that GetFieldDec receives, for example DebACC3(True), while the plain
        ''' DebACC3 stays writable.
        ''' </summary>
        Public ReadOnly Property DebACC3(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The caller's flag is forwarded unchanged. This is the only place in the ACC3
                ' group where the third argument is not the fixed False.
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC3Column), Me.dtF24_014.DebACC3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The ACC4 group is complete: Ente, Prov, Trib, CidID, Mese and Anno as strings, then the
        ''' Deb amount with its flag overload. ACC5, ACC6 and ACC7 repeat this layout member for
        ''' member.
        ''' </summary>
        Public Property EnteACC4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.EnteACC4Column), Me.dtF24_014.EnteACC4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.EnteACC4Column), Value, Me.dtF24_014.EnteACC4Column.ColumnName)
            End Set
        End Property

        Public Property ProvACC4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ProvACC4Column), Me.dtF24_014.ProvACC4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.ProvACC4Column), Value, Me.dtF24_014.ProvACC4Column.ColumnName)
            End Set
        End Property

        Public Property TribACC4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.TribACC4Column), Me.dtF24_014.TribACC4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.TribACC4Column), Value, Me.dtF24_014.TribACC4Column.ColumnName)
            End Set
        End Property

        Public Property CidIDACC4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CidIDACC4Column), Me.dtF24_014.CidIDACC4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.CidIDACC4Column), Value, Me.dtF24_014.CidIDACC4Column.ColumnName)
            End Set
        End Property

        Public Property MeseACC4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.MeseACC4Column), Me.dtF24_014.MeseACC4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.MeseACC4Column), Value, Me.dtF24_014.MeseACC4Column.ColumnName)
            End Set
        End Property

        Public Property AnnoACC4() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AnnoACC4Column), Me.dtF24_014.AnnoACC4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.AnnoACC4Column), Value, Me.dtF24_014.AnnoACC4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with DebACC3, the fixed False means DebACC4 and DebACC4(False) read the same value.
        ''' </summary>
        Public Property DebACC4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC4Column), Me.dtF24_014.DebACC4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtF24_014.DebACC4Column), Value, Me.dtF24_014.DebACC4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload only has a getter. Writing an amount always goes through the parameterless
        ''' DebACC4 setter.
        ''' </summary>
        Public ReadOnly Property DebACC4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC4Column), Me.dtF24_014.DebACC4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ACC5 starts here. Each property maps to the ACC5 column of the same name on dtF24_014,
        ''' so copy-paste edits must change every one of the three column references in a property.
        ''' </summary>
        Public Property EnteACC5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.EnteACC5Column), Me.dtF24_014.EnteACC5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.EnteACC5Column), Value, Me.dtF24_014.EnteACC5Column.ColumnName)
            End Set
        End Property

        Public Property ProvACC5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ProvACC5Column), Me.dtF24_014.ProvACC5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.ProvACC5Column), Value, Me.dtF24_014.ProvACC5Column.ColumnName)
            End Set
        End Property

        Public Property TribACC5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.TribACC5Column), Me.dtF24_014.TribACC5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.TribACC5Column), Value, Me.dtF24_014.TribACC5Column.ColumnName)
            End Set
        End Property

        Public Property CidIDACC5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CidIDACC5Column), Me.dtF24_014.CidIDACC5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.CidIDACC5Column), Value, Me.dtF24_014.CidIDACC5Column.ColumnName)
            End Set
        End Property

        Public Property MeseACC5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.MeseACC5Column), Me.dtF24_014.MeseACC5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.MeseACC5Column), Value, Me.dtF24_014.MeseACC5Column.ColumnName)
            End Set
        End Property

        Public Property AnnoACC5() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AnnoACC5Column), Me.dtF24_014.AnnoACC5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.AnnoACC5Column), Value, Me.dtF24_014.AnnoACC5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter fixes the flag at False, matching the other Deb properties.
        ''' </summary>
        Public Property DebACC5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC5Column), Me.dtF24_014.DebACC5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtF24_014.DebACC5Column), Value, Me.dtF24_014.DebACC5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag passes straight through to GetFieldDec, so DebACC5(True) and DebACC5(False) can
        ''' differ only by what that helper does with it.
        ''' </summary>
        Public ReadOnly Property DebACC5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC5Column), Me.dtF24_014.DebACC5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ACC6 starts here, with the same seven-column layout as ACC4 and ACC5.
        ''' </summary>
        Public Property EnteACC6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.EnteACC6Column), Me.dtF24_014.EnteACC6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.EnteACC6Column), Value, Me.dtF24_014.EnteACC6Column.ColumnName)
            End Set
        End Property

        Public Property ProvACC6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ProvACC6Column), Me.dtF24_014.ProvACC6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.ProvACC6Column), Value, Me.dtF24_014.ProvACC6Column.ColumnName)
            End Set
        End Property

        Public Property TribACC6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.TribACC6Column), Me.dtF24_014.TribACC6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.TribACC6Column), Value, Me.dtF24_014.TribACC6Column.ColumnName)
            End Set
        End Property

        Public Property CidIDACC6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CidIDACC6Column), Me.dtF24_014.CidIDACC6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.CidIDACC6Column), Value, Me.dtF24_014.CidIDACC6Column.ColumnName)
            End Set
        End Property

        Public Property MeseACC6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.MeseACC6Column), Me.dtF24_014.MeseACC6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.MeseACC6Column), Value, Me.dtF24_014.MeseACC6Column.ColumnName)
            End Set
        End Property

        Public Property AnnoACC6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AnnoACC6Column), Me.dtF24_014.AnnoACC6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.AnnoACC6Column), Value, Me.dtF24_014.AnnoACC6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is False here, the same as in every other parameterless Deb getter.
        ''' </summary>
        Public Property DebACC6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC6Column), Me.dtF24_014.DebACC6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtF24_014.DebACC6Column), Value, Me.dtF24_014.DebACC6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only flag overload for the ACC6 amount. It has no setter, the same as
        ''' the other groups.
        ''' </summary>
        Public ReadOnly Property DebACC6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC6Column), Me.dtF24_014.DebACC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ACC7 is the last numbered group shown in this part of the class. Its layout is the same
        ''' as ACC4 through ACC6.
        ''' </summary>
        Public Property EnteACC7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.EnteACC7Column), Me.dtF24_014.EnteACC7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.EnteACC7Column), Value, Me.dtF24_014.EnteACC7Column.ColumnName)
            End Set
        End Property

        Public Property ProvACC7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ProvACC7Column), Me.dtF24_014.ProvACC7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.ProvACC7Column), Value, Me.dtF24_014.ProvACC7Column.ColumnName)
            End Set
        End Property

        Public Property TribACC7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.TribACC7Column), Me.dtF24_014.TribACC7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.TribACC7Column), Value, Me.dtF24_014.TribACC7Column.ColumnName)
            End Set
        End Property

        Public Property CidIDACC7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CidIDACC7Column), Me.dtF24_014.CidIDACC7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.CidIDACC7Column), Value, Me.dtF24_014.CidIDACC7Column.ColumnName)
            End Set
        End Property

        Public Property MeseACC7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.MeseACC7Column), Me.dtF24_014.MeseACC7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.MeseACC7Column), Value, Me.dtF24_014.MeseACC7Column.ColumnName)
            End Set
        End Property

        Public Property AnnoACC7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AnnoACC7Column), Me.dtF24_014.AnnoACC7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_014.AnnoACC7Column), Value, Me.dtF24_014.AnnoACC7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is fixed at False, so DebACC7 equals DebACC7(False).
        ''' </summary>
        Public Property DebACC7() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC7Column), Me.dtF24_014.DebACC7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dtF24_014.DebACC7Column), Value, Me.dtF24_014.DebACC7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller's flag is forwarded to GetFieldDec unchanged.
        ''' </summary>
        Public ReadOnly Property DebACC7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebACC7Column), Me.dtF24_014.DebACC7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotaleO is stored in its own column and is not computed from the Deb amounts here.
        ''' Setting a Deb property does not update it, so callers must keep the two consistent
        ''' themselves.
        ''' </summary>
        Public Property TotaleO() As Decimal
            Get
                ' Unlike the Deb properties, TotaleO has no overload taking a flag. Reading it
                ' always passes False to GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dtF24_014.TotaleOColumn), Me.dtF24_014.TotaleOColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The value is written as given through SetField, with the current cell value and
                ' the column name, the same as every other setter in this class.
                Me.SetField(Me(Me.dtF24_014.TotaleOColumn), Value, Me.dtF24_014.TotaleOColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class

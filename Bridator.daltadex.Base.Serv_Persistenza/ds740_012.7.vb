Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_012
    Inherits DataSetBase
    Partial Public Class _740_012Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every amount below follows the same pattern: a read/write Long property, plus a
        ''' read-only overload of the same name that takes bolNegative. The getter, the setter
        ''' and the overload must all use one Column property, or a field would be read from one
        ''' column and written to another. Line X15 has only MaggCred and DaRM in this row.
        ''' </summary>
        Public Property X15MaggCred() As Long
            Get
                ' False is the fixed sign-handling choice for plain reads. A caller that needs
                ' the other behaviour has to use the overload.
                Return Me.GetFieldlong(Me(Me.dt740_012.X15MaggCredColumn), Me.dt740_012.X15MaggCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Values are stored as whole numbers (Long). The write path has no bolNegative
                ' counterpart, so any sign handling happens only on read.
                Me.SetField(Me(Me.dt740_012.X15MaggCredColumn), value, Me.dt740_012.X15MaggCredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is the only way to pass True. It shares its name with the read/write
        ''' property, so X15MaggCred(False) resolves here and returns the same value as the
        ''' plain getter.
        ''' </summary>
        Public ReadOnly Property X15MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                ' Being ReadOnly, this overload cannot be assigned to, so a statement such as
                ' X15MaggCred(True) = 100 does not compile. Every write to this column goes
                ' through the setter of the parameterless property.
                Return Me.GetFieldlong(Me(Me.dt740_012.X15MaggCredColumn), Me.dt740_012.X15MaggCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DaRM exists only for lines X15, X16 and X18. Code that loops over lines cannot
        ''' assume every line has it.
        ''' </summary>
        Public Property X15_DaRM() As Long
            Get
                ' Me(column) is the DataRow indexer keyed by the column object, so the column must
                ' belong to this row's table. On a row already marked Deleted, reading it throws
                ' before GetFieldlong is reached.
                Return Me.GetFieldlong(Me(Me.dt740_012.X15_DaRMColumn), Me.dt740_012.X15_DaRMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField takes the stored value first, the new value second and the column name
                ' third, while GetFieldlong takes the stored value, the name and the flag. When
                ' copying a line between getter and setter, the argument order has to change as
                ' well as the method name.
                Me.SetField(Me(Me.dt740_012.X15_DaRMColumn), value, Me.dt740_012.X15_DaRMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column property keeps an underscore (X15_DaRMColumn) that the MaggCred one lacks.
        ''' Code that builds property or column-property names by joining a line prefix and an
        ''' amount suffix must add it for DaRM.
        ''' </summary>
        Public ReadOnly Property X15_DaRM(ByVal bolNegative As Boolean) As Long
            Get
                ' The column name is read from the DataColumn object rather than written as a
                ' literal, so renaming the column in the table definition needs no edit here. Only
                ' the Column property reference ties this accessor to its field.
                Return Me.GetFieldlong(Me(Me.dt740_012.X15_DaRMColumn), Me.dt740_012.X15_DaRMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X16 is the only line with all seven amounts: Debito, Cred, Ecc, Rimb, Comp, MaggCred
        ''' and DaRM.
        ''' </summary>
        Public Property X16Debito() As Long
            Get
                ' The indexer hands over the stored value as Object, so a DBNull in an unfilled
                ' field reaches GetFieldlong unchanged. Turning it into a Long is decided there,
                ' not in this row class.
                Return Me.GetFieldlong(Me(Me.dt740_012.X16DebitoColumn), Me.dt740_012.X16DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Me(column) is evaluated before SetField runs, so SetField receives the value
                ' held before the write together with the new one.
                Me.SetField(Me(Me.dt740_012.X16DebitoColumn), value, Me.dt740_012.X16DebitoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every overload here, the only difference from the plain getter is the third
        ''' argument sent to GetFieldlong. A test of sign handling for this field needs to call this
        ''' form with True, because the plain getter cannot reach that path.
        ''' </summary>
        Public ReadOnly Property X16Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16DebitoColumn), Me.dt740_012.X16DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Cred columns exist only for X16 and X18, so a routine summing credits across lines has
        ''' two fields to read. Adding Cred to another line means a new column in the table plus
        ''' both properties here.
        ''' </summary>
        Public Property X16Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16CredColumn), Me.dt740_012.X16CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X16CredColumn), value, Me.dt740_012.X16CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X16Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16CredColumn), Me.dt740_012.X16CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ecc appears on four lines, X16 through X19. A loop over X15 to X20 for this amount must
        ''' skip X15 and X20.
        ''' </summary>
        Public Property X16Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16EccColumn), Me.dt740_012.X16EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X16EccColumn), value, Me.dt740_012.X16EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X16Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16EccColumn), Me.dt740_012.X16EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Rimb has the same coverage as Ecc, X16 to X19. In this row the two always come in pairs,
        ''' so a line that gains one without the other breaks that pattern.
        ''' </summary>
        Public Property X16Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16RimbColumn), Me.dt740_012.X16RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X16RimbColumn), value, Me.dt740_012.X16RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X16Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16RimbColumn), Me.dt740_012.X16RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Comp exists only on X16, X17 and X18, because X19 stops at Rimb, so code reading Comp
        ''' per line has three fields.
        ''' </summary>
        Public Property X16Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16CompColumn), Me.dt740_012.X16CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X16CompColumn), value, Me.dt740_012.X16CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X16Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16CompColumn), Me.dt740_012.X16CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MaggCred exists only for lines X15 and X16.
        ''' </summary>
        Public Property X16MaggCred() As Long
            Get
                ' X15MaggCredColumn and X16MaggCredColumn are separate columns with near-identical
                ' accessors. A slip in the line number inside one would silently read or write the
                ' other line's value, with no compile error.
                Return Me.GetFieldlong(Me(Me.dt740_012.X16MaggCredColumn), Me.dt740_012.X16MaggCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X16MaggCredColumn), value, Me.dt740_012.X16MaggCredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' With all seven amounts, X16's block is the fullest example of the property-plus-overload
        ''' pattern to copy when a line gains a new amount.
        ''' </summary>
        Public ReadOnly Property X16MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16MaggCredColumn), Me.dt740_012.X16MaggCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' With X16_DaRM, the DaRM fields span X15, X16 and X18, while X17, which sits between
        ''' them, has none.
        ''' </summary>
        Public Property X16_DaRM() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16_DaRMColumn), Me.dt740_012.X16_DaRMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X16_DaRMColumn), value, Me.dt740_012.X16_DaRMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X16_DaRM(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X16_DaRMColumn), Me.dt740_012.X16_DaRMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X17 has Debito, Ecc, Rimb and Comp, but no Cred, MaggCred or DaRM.
        ''' </summary>
        Public Property X17Debito() As Long
            Get
                ' X17Debito starts a Debito run that continues without a gap through X20. That
                ' makes Debito the one amount present on every line from X16 to X20, five lines in
                ' all.
                Return Me.GetFieldlong(Me(Me.dt740_012.X17DebitoColumn), Me.dt740_012.X17DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X17DebitoColumn), value, Me.dt740_012.X17DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X17Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X17DebitoColumn), Me.dt740_012.X17DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Because X17 lacks Cred, its amounts go straight from Debito to Ecc. A table-driven loop
        ''' keyed on X16's list of seven would hit three missing columns here: Cred, MaggCred and
        ''' DaRM.
        ''' </summary>
        Public Property X17Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X17EccColumn), Me.dt740_012.X17EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X17EccColumn), value, Me.dt740_012.X17EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X17Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X17EccColumn), Me.dt740_012.X17EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X17Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X17RimbColumn), Me.dt740_012.X17RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X17RimbColumn), value, Me.dt740_012.X17RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X17Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X17RimbColumn), Me.dt740_012.X17RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X17Comp is the last amount for X17. Any new X17 field needs a matching column on
        ''' dt740_012 as well as the read/write property and the overload.
        ''' </summary>
        Public Property X17Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X17CompColumn), Me.dt740_012.X17CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X17CompColumn), value, Me.dt740_012.X17CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X17Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X17CompColumn), Me.dt740_012.X17CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X18 has every amount X16 has except MaggCred.
        ''' </summary>
        Public Property X18Debito() As Long
            Get
                ' Counted across the row there are 23 amount columns, each with a read/write
                ' property and a read-only overload: 2 for X15, 7 for X16, 4 for X17, 6 for X18, 3
                ' for X19 and 1 for X20.
                Return Me.GetFieldlong(Me(Me.dt740_012.X18DebitoColumn), Me.dt740_012.X18DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X18DebitoColumn), value, Me.dt740_012.X18DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X18Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18DebitoColumn), Me.dt740_012.X18DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X18Cred differs from X16Cred only by the line prefix. When a block is copied from X16 to
        ''' X18, all six column references in it must change: two in the getter, two in the setter
        ''' and two in the overload.
        ''' </summary>
        Public Property X18Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18CredColumn), Me.dt740_012.X18CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X18CredColumn), value, Me.dt740_012.X18CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X18Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18CredColumn), Me.dt740_012.X18CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X18Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18EccColumn), Me.dt740_012.X18EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X18EccColumn), value, Me.dt740_012.X18EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X18Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18EccColumn), Me.dt740_012.X18EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X18Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18RimbColumn), Me.dt740_012.X18RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X18RimbColumn), value, Me.dt740_012.X18RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X18Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18RimbColumn), Me.dt740_012.X18RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X18Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18CompColumn), Me.dt740_012.X18CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X18CompColumn), value, Me.dt740_012.X18CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X18Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18CompColumn), Me.dt740_012.X18CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X18_DaRM is the last DaRM field. After X18, no line has DaRM, MaggCred or Cred.
        ''' </summary>
        Public Property X18_DaRM() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18_DaRMColumn), Me.dt740_012.X18_DaRMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X18_DaRMColumn), value, Me.dt740_012.X18_DaRMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X18_DaRM(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X18_DaRMColumn), Me.dt740_012.X18_DaRMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X19 has only Debito, Ecc and Rimb. It has no Comp, Cred, MaggCred or DaRM.
        ''' </summary>
        Public Property X19Debito() As Long
            Get
                ' Six properties serve X19, two for each of its three amounts.
                Return Me.GetFieldlong(Me(Me.dt740_012.X19DebitoColumn), Me.dt740_012.X19DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X19DebitoColumn), value, Me.dt740_012.X19DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X19Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X19DebitoColumn), Me.dt740_012.X19DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X19Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X19EccColumn), Me.dt740_012.X19EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X19EccColumn), value, Me.dt740_012.X19EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X19Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X19EccColumn), Me.dt740_012.X19EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X19Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X19RimbColumn), Me.dt740_012.X19RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter accepts any Long, including zero and negative values, with no range
                ' check in this class. Whatever limits apply are left to SetField.
                Me.SetField(Me(Me.dt740_012.X19RimbColumn), value, Me.dt740_012.X19RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X19Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_012.X19RimbColumn), Me.dt740_012.X19RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X20 exposes only Debito in this row.
        ''' </summary>
        Public Property X20Debito() As Long
            Get
                ' X20 is the last line in this row. With only Debito, it contributes two
                ' properties, the smallest block here.
                Return Me.GetFieldlong(Me(Me.dt740_012.X20DebitoColumn), Me.dt740_012.X20DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_012.X20DebitoColumn), value, Me.dt740_012.X20DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X20Debito(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every overload here, this one sits directly after its read/write property.
                ' Keeping each pair adjacent makes a column mismatch between them easier to spot.
                Return Me.GetFieldlong(Me(Me.dt740_012.X20DebitoColumn), Me.dt740_012.X20DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class

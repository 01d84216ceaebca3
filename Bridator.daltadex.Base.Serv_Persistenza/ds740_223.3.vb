' Exposes the numeric columns of one row type as typed Decimal properties: twenty-two columns in
' all, eleven prefixed Mov_ and eleven prefixed Fra_. Each column gets a read/write property and a
' read-only overload that takes a Boolean flag. Both getters fetch the raw cell through the row's
' column indexer and pass it, with the column name, to GetFieldDec. The setter passes the cell,
' the new value and the name to SetField. Every column object is reached through dt740_223, so
' that member must refer to the owning table before any of these properties is read or written.
Partial Public Class ds740_223
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_223Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase



        ''' <summary>
        ''' Read/write accessor for the Mov_RA column. Its getter makes the same call as the flagged
        ''' overload below, with the flag fixed to False, so row.Mov_RA and row.Mov_RA(False) return
        ''' the same result.
        ''' </summary>
        Public Property Mov_RA() As Decimal
            Get
                ' Me(column) is the DataRow indexer, which returns the stored value as Object. The
                ' type argument Object means the raw cell, including DBNull for an empty cell,
                ' reaches GetFieldDec unconverted, and any conversion to Decimal happens there.
                ' The column name is passed alongside the cell.
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RAColumn), dt740_223.Mov_RAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The write goes through SetField rather than a direct assignment to the indexer.
                ' SetField receives the current cell contents, the new Decimal and the column
                ' name, so whatever is done with the old value is decided there and not in this
                ' property.
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RAColumn), value, dt740_223.Mov_RAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this overload beside the parameterless property because their parameter lists
        ''' differ. It is read-only, so every assignment targets the parameterless form.
        ''' </summary>
        ReadOnly Property Mov_RA(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The caller's flag is forwarded unchanged as the third argument to GetFieldDec.
                ' This line and the getter above differ in nothing else, so any change to how this
                ' column is read must be made in both.
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RAColumn), dt740_223.Mov_RAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mov_RB follows the Mov_RA pattern, pairing a read/write property with a flagged
        ''' read-only overload over its own column object.
        ''' </summary>
        Public Property Mov_RB() As Decimal
            Get
                ' Each call names its column twice, once for the indexer and once for ColumnName.
                ' Both must point at the same column, or the value read and the name passed will
                ' disagree.
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RBColumn), dt740_223.Mov_RBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RBColumn), value, dt740_223.Mov_RBColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_RB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RBColumn), dt740_223.Mov_RBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mov_RC has the same pair of accessors, and its parameterless getter again fixes the flag
        ''' to False.
        ''' </summary>
        Public Property Mov_RC() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RCColumn), dt740_223.Mov_RCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RCColumn), value, dt740_223.Mov_RCColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_RC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RCColumn), dt740_223.Mov_RCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mov_CR keeps the pattern; from one block to the next, only the column object referenced
        ''' through dt740_223 changes.
        ''' </summary>
        Public Property Mov_CR() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_CRColumn), dt740_223.Mov_CRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_CRColumn), value, dt740_223.Mov_CRColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_CR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_CRColumn), dt740_223.Mov_CRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mov_RH provides read/write access plus flagged read-only access, with both reads routed
        ''' through GetFieldDec.
        ''' </summary>
        Public Property Mov_RH() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RHColumn), dt740_223.Mov_RHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RHColumn), value, dt740_223.Mov_RHColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_RH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RHColumn), dt740_223.Mov_RHColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mov_RL shows what adding a column takes: copy one of these blocks and replace all six
        ''' column references, two in the getter, two in the setter and two in the overload.
        ''' </summary>
        Public Property Mov_RL() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RLColumn), dt740_223.Mov_RLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RLColumn), value, dt740_223.Mov_RLColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RLColumn), dt740_223.Mov_RLColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Mov_RM uses the same accessors. A value written by its setter is what both getters read
        ''' back, subject to whatever GetFieldDec does with the flag.
        ''' </summary>
        Public Property Mov_RM() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RMColumn), dt740_223.Mov_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RMColumn), value, dt740_223.Mov_RMColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RMColumn), dt740_223.Mov_RMColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Mov_RP is wired like the others. Because each property addresses its column by object,
        ''' renaming the property would not change which column it touches.
        ''' </summary>
        Public Property Mov_RP() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RPColumn), dt740_223.Mov_RPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RPColumn), value, dt740_223.Mov_RPColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_RP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RPColumn), dt740_223.Mov_RPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mov_RR_Art and Mov_RR_Prof below carry a two-part suffix but are wired exactly like the
        ''' single-suffix columns.
        ''' </summary>
        Public Property Mov_RR_Art() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RR_ArtColumn), dt740_223.Mov_RR_ArtColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RR_ArtColumn), value, dt740_223.Mov_RR_ArtColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_RR_Art(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RR_ArtColumn), dt740_223.Mov_RR_ArtColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mov_RR_Prof reads and writes only its own column, independent of Mov_RR_Art above.
        ''' </summary>
        Public Property Mov_RR_Prof() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RR_ProfColumn), dt740_223.Mov_RR_ProfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RR_ProfColumn), value, dt740_223.Mov_RR_ProfColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_RR_Prof(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RR_ProfColumn), dt740_223.Mov_RR_ProfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Mov_RW closes the Mov_ group. It has no Fra_ counterpart among these properties, just as
        ''' Fra_Fam below has no Mov_ counterpart.
        ''' </summary>
        Public Property Mov_RW() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RWColumn), dt740_223.Mov_RWColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Mov_RWColumn), value, dt740_223.Mov_RWColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Mov_RW(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Mov_RWColumn), dt740_223.Mov_RWColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_Fam opens the Fra_ group, which uses the same getter, setter and overload
        ''' arrangement over its own columns.
        ''' </summary>
        Public Property Fra_Fam() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_FamColumn), dt740_223.Fra_FamColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_FamColumn), value, dt740_223.Fra_FamColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_Fam(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_FamColumn), dt740_223.Fra_FamColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_RA matches Mov_RA by suffix only. Nothing here links the two values; each reads and
        ''' writes its own column.
        ''' </summary>
        Public Property Fra_RA() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RAColumn), dt740_223.Fra_RAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_RAColumn), value, dt740_223.Fra_RAColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_RA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RAColumn), dt740_223.Fra_RAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_RB follows the same read/write plus flagged read-only pattern.
        ''' </summary>
        Public Property Fra_RB() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RBColumn), dt740_223.Fra_RBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_RBColumn), value, dt740_223.Fra_RBColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_RB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RBColumn), dt740_223.Fra_RBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_RC: the parameterless getter is again equivalent to calling the overload with False.
        ''' </summary>
        Public Property Fra_RC() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RCColumn), dt740_223.Fra_RCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_RCColumn), value, dt740_223.Fra_RCColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_RC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RCColumn), dt740_223.Fra_RCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_CR, like every accessor here, does no validation of its own; any range or null
        ''' handling belongs to GetFieldDec and SetField.
        ''' </summary>
        Public Property Fra_CR() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_CRColumn), dt740_223.Fra_CRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_CRColumn), value, dt740_223.Fra_CRColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_CR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_CRColumn), dt740_223.Fra_CRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_RH is wired identically, over its own column object.
        ''' </summary>
        Public Property Fra_RH() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RHColumn), dt740_223.Fra_RHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_RHColumn), value, dt740_223.Fra_RHColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_RH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RHColumn), dt740_223.Fra_RHColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_RM is declared before Fra_RL, the reverse of the Mov_ order. Declaration order has
        ''' no effect on behaviour, since each property addresses its column by object rather than
        ''' by position.
        ''' </summary>
        Public Property Fra_RM() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RMColumn), dt740_223.Fra_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_RMColumn), value, dt740_223.Fra_RMColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RMColumn), dt740_223.Fra_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_RL: six references to its column object, each of which must be kept in step if the
        ''' column is replaced.
        ''' </summary>
        Public Property Fra_RL() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RLColumn), dt740_223.Fra_RLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_RLColumn), value, dt740_223.Fra_RLColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RLColumn), dt740_223.Fra_RLColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Fra_RP is the last single-suffix Fra_ column; the two-part suffixes follow.
        ''' </summary>
        Public Property Fra_RP() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RPColumn), dt740_223.Fra_RPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_RPColumn), value, dt740_223.Fra_RPColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_RP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RPColumn), dt740_223.Fra_RPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_RR_Art mirrors Mov_RR_Art in shape but is bound to a separate column.
        ''' </summary>
        Public Property Fra_RR_Art() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RR_ArtColumn), dt740_223.Fra_RR_ArtColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_RR_ArtColumn), value, dt740_223.Fra_RR_ArtColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_RR_Art(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RR_ArtColumn), dt740_223.Fra_RR_ArtColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fra_RR_Prof is the final column accessor; its setter and both getters follow the same
        ''' calls as every block above.
        ''' </summary>
        Public Property Fra_RR_Prof() As Decimal
            Get
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RR_ProfColumn), dt740_223.Fra_RR_ProfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_223.Fra_RR_ProfColumn), value, dt740_223.Fra_RR_ProfColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property Fra_RR_Prof(ByVal bolNegative As Boolean) As Decimal
            Get
                ' As in each overload, the flag's effect on the returned Decimal comes entirely
                ' from GetFieldDec; this property only forwards it.
                Return Me.GetFieldDec(Of System.Object)(Me(dt740_223.Fra_RR_ProfColumn), dt740_223.Fra_RR_ProfColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

' Typed accessors for a DataRow subclass nested in a partial DataSet class, covering Int64 columns
' of the dt740_031 table grouped under the prefixes EC12 to EC16. Each column gets a read-write
' property and a read-only overload of the same name that takes a Boolean. Both getters pass the
' cell to the inherited GetFieldlong, and the plain property fixes the flag at False. Writes go
' through the inherited SetField, which receives the current cell value, the new value and the
' column name. The row keeps no state of its own, and every access looks up its column through
' dt740_031 at the moment of the call.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_031
    Inherits DataSetBase

#Region " _740_031Row "

    ''' <summary>
    '''Represents strongly named DataRow class.
    ''' </summary>
    Partial Public Class _740_031Row
        Inherits DataRowBase

        ''' <summary>
        ''' EC12_ValCiv's getter and setter resolve the column through dt740_031 on every call
        ''' instead of caching it. Each access therefore uses whatever column object the table
        ''' exposes at that moment.
        ''' </summary>
        Public Property EC12_ValCiv As Int64
            Get
                ' Me(column) reads the raw cell through the DataRow indexer that takes a
                ' DataColumn. That value goes to GetFieldlong together with the column name.
                ' Passing False makes this plain getter equivalent to calling EC12_ValCiv(False).
                Return Me.GetFieldlong(Me(dt740_031.EC12_ValCivColumn), dt740_031.EC12_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter passes the row's current cell value ahead of the new Int64 and the
                ' column name, so SetField receives both the old and the new value in one call.
                ' The cell is read before anything is written to it.
                Me.SetField(Me(dt740_031.EC12_ValCivColumn), value, dt740_031.EC12_ValCivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is told apart only by its Boolean parameter: row.EC12_ValCiv resolves to
        ''' the read-write form, and row.EC12_ValCiv(True) resolves to this one. It has no setter,
        ''' so it cannot be assigned, and every write has to go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property EC12_ValCiv(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is passed through unchanged, so its meaning is settled entirely
                ' inside GetFieldlong. Calls with True and with False read the same column and
                ' differ only in what that helper does with the flag.
                Return Me.GetFieldlong(Me(dt740_031.EC12_ValCivColumn), dt740_031.EC12_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC12_ValFis has the same shape as EC12_ValCiv but targets EC12_ValFisColumn. The getter,
        ''' the setter and the overload each name the column separately, so changing the column
        ''' means editing all three.
        ''' </summary>
        Public Property EC12_ValFis As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC12_ValFisColumn), dt740_031.EC12_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC12_ValFisColumn), value, dt740_031.EC12_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC12_ValFis(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC12_ValFisColumn), dt740_031.EC12_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column name given to the base helpers is taken from the column object's ColumnName
        ''' rather than a literal string. Renaming the column in the table therefore keeps these
        ''' calls consistent without any edit here.
        ''' </summary>
        Public Property EC12_EccResidua As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC12_EccResiduaColumn), dt740_031.EC12_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC12_EccResiduaColumn), value, dt740_031.EC12_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC12_EccResidua(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC12_EccResiduaColumn), dt740_031.EC12_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC13, EC14 and EC15 each expose EccPreg, Dec, ValCiv, ValFis and EccResidua in that
        ''' order, and the accessors have the same shape as in the EC12 group.
        ''' </summary>
        Public Property EC13_EccPreg As Int64
            Get
                ' Like every plain getter here, this one hard-codes False. Code that needs the
                ' flag set must call the indexed form explicitly rather than this property.
                Return Me.GetFieldlong(Me(dt740_031.EC13_EccPregColumn), dt740_031.EC13_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC13_EccPregColumn), value, dt740_031.EC13_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC13_EccPreg(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC13_EccPregColumn), dt740_031.EC13_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC13_Dec is typed Int64 like every other column in this class. The accessors neither
        ''' convert nor scale the value in either direction; they only move whole Int64 values to
        ''' and from the helpers.
        ''' </summary>
        Public Property EC13_Dec As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC13_DecColumn), dt740_031.EC13_DecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC13_DecColumn), value, dt740_031.EC13_DecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Worked trace: reading row.EC13_Dec(True) evaluates Me(dt740_031.EC13_DecColumn), then
        ''' calls GetFieldlong with that cell, EC13_DecColumn.ColumnName and True. row.EC13_Dec
        ''' makes the same call with False.
        ''' </summary>
        Public ReadOnly Property EC13_Dec(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC13_DecColumn), dt740_031.EC13_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC13_ValCiv As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC13_ValCivColumn), dt740_031.EC13_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC13_ValCivColumn), value, dt740_031.EC13_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC13_ValCiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC13_ValCivColumn), dt740_031.EC13_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC13_ValFis As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC13_ValFisColumn), dt740_031.EC13_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Assigning EC13_ValFis also goes through SetField rather than the DataRow
                ' indexer. Whatever that helper does with the old value, such as comparison or
                ' change tracking, applies uniformly to every setter in this class.
                Me.SetField(Me(dt740_031.EC13_ValFisColumn), value, dt740_031.EC13_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC13_ValFis(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC13_ValFisColumn), dt740_031.EC13_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC13_EccResidua As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC13_EccResiduaColumn), dt740_031.EC13_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC13_EccResiduaColumn), value, dt740_031.EC13_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC13_EccResidua(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC13_EccResiduaColumn), dt740_031.EC13_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Worked trace for a write: row.EC14_EccPreg = 5 widens the literal to 5L. It then calls
        ''' SetField(current EC14_EccPreg cell, 5L, EC14_EccPregColumn.ColumnName).
        ''' </summary>
        Public Property EC14_EccPreg As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_EccPregColumn), dt740_031.EC14_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC14_EccPregColumn), value, dt740_031.EC14_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC14_EccPreg(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_EccPregColumn), dt740_031.EC14_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC14_Dec As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_DecColumn), dt740_031.EC14_DecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC14_DecColumn), value, dt740_031.EC14_DecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overloads add no logic of their own. Changing how the flag is interpreted
        ''' belongs in GetFieldlong, where it would affect every column in all groups at once.
        ''' </summary>
        Public ReadOnly Property EC14_Dec(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_DecColumn), dt740_031.EC14_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC14_ValCiv As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_ValCivColumn), dt740_031.EC14_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC14_ValCivColumn), value, dt740_031.EC14_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC14_ValCiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_ValCivColumn), dt740_031.EC14_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC14_ValFis As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_ValFisColumn), dt740_031.EC14_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC14_ValFisColumn), value, dt740_031.EC14_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC14_ValFis(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_ValFisColumn), dt740_031.EC14_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC14_EccResidua closes the EC14 group. The next group starts over with the same
        ''' five-column pattern under the EC15 prefix.
        ''' </summary>
        Public Property EC14_EccResidua As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_EccResiduaColumn), dt740_031.EC14_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC14_EccResiduaColumn), value, dt740_031.EC14_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC14_EccResidua(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC14_EccResiduaColumn), dt740_031.EC14_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC15_EccPreg As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_EccPregColumn), dt740_031.EC15_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC15_EccPregColumn), value, dt740_031.EC15_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC15_EccPreg(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_EccPregColumn), dt740_031.EC15_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC15_Dec As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_DecColumn), dt740_031.EC15_DecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC15_DecColumn), value, dt740_031.EC15_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC15_Dec(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_DecColumn), dt740_031.EC15_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' These bodies are nearly identical, and one mismatched column reference would silently
        ''' read or write a neighbouring cell. When adding a column, copy a whole pair and replace
        ''' every reference to the column in it.
        ''' </summary>
        Public Property EC15_ValCiv As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_ValCivColumn), dt740_031.EC15_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC15_ValCivColumn), value, dt740_031.EC15_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC15_ValCiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_ValCivColumn), dt740_031.EC15_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC15_ValFis As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_ValFisColumn), dt740_031.EC15_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC15_ValFisColumn), value, dt740_031.EC15_ValFisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC15_ValFis(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_ValFisColumn), dt740_031.EC15_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC15_EccResidua's getter and setter target EC15_EccResiduaColumn, not the EC14 column of
        ''' the same suffix. Check the prefix when editing a group.
        ''' </summary>
        Public Property EC15_EccResidua As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_EccResiduaColumn), dt740_031.EC15_EccResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC15_EccResiduaColumn), value, dt740_031.EC15_EccResiduaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC15_EccResidua(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC15_EccResiduaColumn), dt740_031.EC15_EccResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The EC16 group exposes EccPreg, Dec, ValCiv and ValFis, built the same way as the
        ''' earlier groups.
        ''' </summary>
        Public Property EC16_EccPreg As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC16_EccPregColumn), dt740_031.EC16_EccPregColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC16_EccPregColumn), value, dt740_031.EC16_EccPregColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC16_EccPreg(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC16_EccPregColumn), dt740_031.EC16_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC16_Dec As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC16_DecColumn), dt740_031.EC16_DecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' As with the other setters, this one returns nothing and adds no validation of
                ' its own. Any rejection of the value has to come from SetField or the underlying
                ' DataRow.
                Me.SetField(Me(dt740_031.EC16_DecColumn), value, dt740_031.EC16_DecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC16_Dec(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC16_DecColumn), dt740_031.EC16_DecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EC16_ValCiv As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC16_ValCivColumn), dt740_031.EC16_ValCivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC16_ValCivColumn), value, dt740_031.EC16_ValCivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EC16_ValCiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC16_ValCivColumn), dt740_031.EC16_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EC16_ValFis is the last read-write property in the row class. A new column added after
        ''' it should follow the same getter and setter pairing so the overload rules stay
        ''' consistent.
        ''' </summary>
        Public Property EC16_ValFis As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC16_ValFisColumn), dt740_031.EC16_ValFisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(dt740_031.EC16_ValFisColumn), value, dt740_031.EC16_ValFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last read-only overload. Like the others, it forwards bolNegative and reads
        ''' EC16_ValFisColumn, the same column its parameterless counterpart writes.
        ''' </summary>
        Public ReadOnly Property EC16_ValFis(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt740_031.EC16_ValFisColumn), dt740_031.EC16_ValFisColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

#End Region

End Class

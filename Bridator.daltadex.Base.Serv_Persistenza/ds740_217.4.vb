' Gives typed Decimal access to the cells of one row of the dataset, with every column reached
' through a column object that dt740_217 exposes. Each column has a read/write property and, for
' all but the last, a read-only overload taking a Boolean. Every getter passes the raw cell value,
' the column name and a flag to the base GetFieldDec. Every setter passes the current cell value,
' the new value and the column name to the base SetField(Of Decimal). The class holds no state of
' its own: each value lives in the underlying row, so reads and writes through any property act on
' the same cell.
Partial Public Class ds740_217
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_217Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter reads the cell by indexing the row with the column object rather than its
        ''' name, then hands the raw value to GetFieldDec together with that column's name and
        ''' False. The plain property therefore always uses the False setting of the flag.
        ''' </summary>
        Public Property E_LimDetMed As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_LimDetMedColumn), dt740_217.E_LimDetMedColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' The setter gives SetField(Of Decimal) the cell's current value as well as the
                ' new one. Whatever the base class does with the old value, such as comparing or
                ' tracking, happens there and not in this class.
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_LimDetMedColumn), value, dt740_217.E_LimDetMedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells this overload apart from the plain property by its parameter, so
        ''' E_LimDetMed(True) lands here. E_LimDetMed(False) returns exactly what the parameterless
        ''' getter returns. The overload has no setter, so writes always go through the plain
        ''' property.
        ''' </summary>
        Public ReadOnly Property E_LimDetMed(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_LimDetMedColumn), dt740_217.E_LimDetMedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column object and the column name come from the same member of dt740_217. If a
        ''' column is renamed in the table, the name passed to the base methods follows it without
        ''' any edit here.
        ''' </summary>
        Public Property E_ImpDetSanNon As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpDetSanNonColumn), dt740_217.E_ImpDetSanNonColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' The value is passed as Decimal through the generic SetField. A caller holding a
                ' Double or an Integer is converted by VB before the call, so the base method
                ' never receives another numeric type.
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpDetSanNonColumn), value, dt740_217.E_ImpDetSanNonColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The only difference from the plain getter is that the caller's flag replaces the fixed
        ''' False. The cell and the column name used are identical.
        ''' </summary>
        Public ReadOnly Property E_ImpDetSanNon(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpDetSanNonColumn), dt740_217.E_ImpDetSanNonColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every property in this class, this one indexes the row through MyBase.Item on each
        ''' access. It keeps no cached copy, so a change made directly on the DataRow is seen at the
        ''' next read.
        ''' </summary>
        Public Property E_ImpMaxVei As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxVeiColumn), dt740_217.E_ImpMaxVeiColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Writing here changes the same cell that the E_ImpMaxVei(bolNegative) overload
                ' reads. There is no separate storage per overload.
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpMaxVeiColumn), value, dt740_217.E_ImpMaxVeiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpMaxVei(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxVeiColumn), dt740_217.E_ImpMaxVeiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The pattern repeats for each column. Adding a new column means adding a matching column
        ''' member on dt740_217 and copying this pair, keeping the False literal in the plain
        ''' getter.
        ''' </summary>
        Public Property E_LimSpeVet As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_LimSpeVetColumn), dt740_217.E_LimSpeVetColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_LimSpeVetColumn), value, dt740_217.E_LimSpeVetColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A caller that already has a Boolean can pass it straight through instead of branching
        ''' between the two property forms.
        ''' </summary>
        Public ReadOnly Property E_LimSpeVet(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_LimSpeVetColumn), dt740_217.E_LimSpeVetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and the setter both name E_ImpSpeVetColumn. Copying this block for another
        ''' column needs every reference changed together, or reads and writes would hit different
        ''' cells.
        ''' </summary>
        Public Property E_ImpSpeVet As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpSpeVetColumn), dt740_217.E_ImpSpeVetColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpSpeVetColumn), value, dt740_217.E_ImpSpeVetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpSpeVet(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpSpeVetColumn), dt740_217.E_ImpSpeVetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both the read and the write run through MyBase, so any handling of null or missing
        ''' values is decided by GetFieldDec and SetField, not here.
        ''' </summary>
        Public Property E_ImpMaxPas As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxPasColumn), dt740_217.E_ImpMaxPasColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpMaxPasColumn), value, dt740_217.E_ImpMaxPasColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload and the plain property can be mixed freely on the same row, since both
        ''' read the same cell with the same column name.
        ''' </summary>
        Public ReadOnly Property E_ImpMaxPas(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxPasColumn), dt740_217.E_ImpMaxPasColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter calls GetFieldDec with False, in the same way as the other plain getters.
        ''' </summary>
        Public Property E_ImpMaxAlt As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxAltColumn), dt740_217.E_ImpMaxAltColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpMaxAltColumn), value, dt740_217.E_ImpMaxAltColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpMaxAlt(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxAltColumn), dt740_217.E_ImpMaxAltColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The member name matches the column member E_ImpIntPasColumn, which is the only link
        ''' between this property and its cell.
        ''' </summary>
        Public Property E_ImpIntPas As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpIntPasColumn), dt740_217.E_ImpIntPasColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpIntPasColumn), value, dt740_217.E_ImpIntPasColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpIntPas(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpIntPasColumn), dt740_217.E_ImpIntPasColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter supplies three things to SetField: the current value read through
        ''' MyBase.Item, the new value and the column name.
        ''' </summary>
        Public Property E_ImpMaxCos As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxCosColumn), dt740_217.E_ImpMaxCosColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpMaxCosColumn), value, dt740_217.E_ImpMaxCosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpMaxCos(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxCosColumn), dt740_217.E_ImpMaxCosColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The same read/write pair and Boolean overload appear here as for the columns above.
        ''' </summary>
        Public Property E_LimErogLib As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_LimErogLibColumn), dt740_217.E_LimErogLibColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_LimErogLibColumn), value, dt740_217.E_LimErogLibColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_LimErogLib(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_LimErogLibColumn), dt740_217.E_LimErogLibColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading this property never changes the row, because the getter only indexes the cell
        ''' and forwards its value to GetFieldDec.
        ''' </summary>
        Public Property E_ImpErogLib As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpErogLibColumn), dt740_217.E_ImpErogLibColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpErogLibColumn), value, dt740_217.E_ImpErogLibColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpErogLib(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpErogLibColumn), dt740_217.E_ImpErogLibColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The generic argument of SetField is fixed to Decimal, so the call always uses the
        ''' Decimal form of the base method.
        ''' </summary>
        Public Property E_ImpMaxOnlus As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxOnlusColumn), dt740_217.E_ImpMaxOnlusColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpMaxOnlusColumn), value, dt740_217.E_ImpMaxOnlusColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpMaxOnlus(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxOnlusColumn), dt740_217.E_ImpMaxOnlusColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The overload below returns the same as this getter whenever its argument is False.
        ''' </summary>
        Public Property E_ImpAssSpo As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpAssSpoColumn), dt740_217.E_ImpAssSpoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpAssSpoColumn), value, dt740_217.E_ImpAssSpoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpAssSpo(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpAssSpoColumn), dt740_217.E_ImpAssSpoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Indexing the row with the column object needs that column to belong to the row's table.
        ''' dt740_217 is the source of the column object for every property here.
        ''' </summary>
        Public Property E_ImpMaxSocc As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxSoccColumn), dt740_217.E_ImpMaxSoccColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpMaxSoccColumn), value, dt740_217.E_ImpMaxSoccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpMaxSocc(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxSoccColumn), dt740_217.E_ImpMaxSoccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both accessors go through the same column member of dt740_217, so they always address
        ''' one cell.
        ''' </summary>
        Public Property E_ImpMaxFun As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxFunColumn), dt740_217.E_ImpMaxFunColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_ImpMaxFunColumn), value, dt740_217.E_ImpMaxFunColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_ImpMaxFun(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_ImpMaxFunColumn), dt740_217.E_ImpMaxFunColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The plain form passes False to GetFieldDec. Callers wanting the other setting must use
        ''' E_LimRat(True).
        ''' </summary>
        Public Property E_LimRat As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_LimRatColumn), dt740_217.E_LimRatColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_LimRatColumn), value, dt740_217.E_LimRatColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_LimRat(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_LimRatColumn), dt740_217.E_LimRatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The name does not start with E_ like most members here, but the property is built the
        ''' same way. The column member is AliPaeSviColumn.
        ''' </summary>
        Public Property AliPaeSvi As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.AliPaeSviColumn), dt740_217.AliPaeSviColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.AliPaeSviColumn), value, dt740_217.AliPaeSviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliPaeSvi(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.AliPaeSviColumn), dt740_217.AliPaeSviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each write replaces the whole cell value through SetField. Nothing here combines it with
        ''' the previous value.
        ''' </summary>
        Public Property E_MaxServDom As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_MaxServDomColumn), dt740_217.E_MaxServDomColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_MaxServDomColumn), value, dt740_217.E_MaxServDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_MaxServDom(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_MaxServDomColumn), dt740_217.E_MaxServDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter reaches the cell through MyBase.Item(dt740_217.E_MaxSSNColumn), in the same
        ''' way as the other properties.
        ''' </summary>
        Public Property E_MaxSSN As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_MaxSSNColumn), dt740_217.E_MaxSSNColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_MaxSSNColumn), value, dt740_217.E_MaxSSNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_MaxSSN(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_MaxSSNColumn), dt740_217.E_MaxSSNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The value is stored in and read from the row itself, so it follows whatever the dataset
        ''' does with the row afterwards.
        ''' </summary>
        Public Property E_MaxPrevCom As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_MaxPrevComColumn), dt740_217.E_MaxPrevComColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.E_MaxPrevComColumn), value, dt740_217.E_MaxPrevComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_MaxPrevCom(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.E_MaxPrevComColumn), dt740_217.E_MaxPrevComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column member here ends in digits, AliqDetr2000Column. The property name matches it
        ''' character for character.
        ''' </summary>
        Public Property AliqDetr2000 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.AliqDetr2000Column), dt740_217.AliqDetr2000Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.AliqDetr2000Column), value, dt740_217.AliqDetr2000Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliqDetr2000(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.AliqDetr2000Column), dt740_217.AliqDetr2000Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike every other column in this class, AliqDetr2013 has only the read/write property
        ''' and no read-only overload taking bolNegative. Calling AliqDetr2013(True) is therefore
        ''' not possible, and its reads always pass False to GetFieldDec.
        ''' </summary>
        Public Property AliqDetr2013 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_217.AliqDetr2013Column), dt740_217.AliqDetr2013Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' The setter follows the same shape as the others, passing the current cell value,
                ' the new value and the column name to SetField(Of Decimal).
                MyBase.SetField(Of Decimal)(MyBase.Item(dt740_217.AliqDetr2013Column), value, dt740_217.AliqDetr2013Column.ColumnName)
            End Set
        End Property

    End Class 'Fine classe parziale "_740_217Row"

End Class 'Fine classe parziale "ds740_217"

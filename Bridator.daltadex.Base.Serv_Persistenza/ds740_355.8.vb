Partial Public Class ds740_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each amount field has the same two members. One is a read-write property with no
        ''' arguments. The other is a read-only overload taking bolNegative. Both are bound to the
        ''' same column of the table.
        ''' </summary>
        Public Property Filler03() As Long
            Get
                ' The plain getter always passes False as the sign option. Reading it therefore
                ' gives the same result as calling the overload with bolNegative set to False.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.Filler03Column), Me.dt740_355.Filler03Column.ColumnName, False)
            End Get
            Set
                ' The cell and the column name must both come from the same column object. If this
                ' line is copied for a new field without renaming both references, the value is
                ' written to one column under another column's name.
                Me.SetField(Me.Item(Me.dt740_355.Filler03Column), value, Me.dt740_355.Filler03Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is read-only, so a value read with the sign option cannot be assigned back
        ''' through it. Writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged. How it affects the returned amount is
                ' decided inside GetFieldlong, not in this row class.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.Filler03Column), Me.dt740_355.Filler03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here on every field repeats the Filler03 pattern, and only the column differs. Each
        ''' property name matches its column name without the Column suffix, and new fields should
        ''' keep that match.
        ''' </summary>
        Public Property F36_UtiPar() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F36_UtiParColumn), Me.dt740_355.F36_UtiParColumn.ColumnName, False)
            End Get
            Set
                ' The value arrives typed Long, so only whole numbers are passed to SetField from
                ' this setter.
                Me.SetField(Me.Item(Me.dt740_355.F36_UtiParColumn), value, Me.dt740_355.F36_UtiParColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with every overload in this class, the sign option applies only when reading. The
        ''' stored value is the one written by the setter above.
        ''' </summary>
        Public ReadOnly Property F36_UtiPar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F36_UtiParColumn), Me.dt740_355.F36_UtiParColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor here, this pair reaches its column through dt740_355, so that member
        ''' must refer to the table that owns this row; if it is Nothing, both the getter and the
        ''' setter throw NullReferenceException before GetFieldlong or SetField is reached.
        ''' </summary>
        Public Property F38_UtiTraspUnico() As Long
            Get
                ' The cell can hold DBNull.Value when the column has no value, and this line
                ' passes it to GetFieldlong unchanged, so how a null cell is treated is decided
                ' there and not in the row class.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F38_UtiTraspUnicoColumn), Me.dt740_355.F38_UtiTraspUnicoColumn.ColumnName, False)
            End Get
            Set
                ' Arguments are evaluated left to right, so Me.Item reads the cell before SetField
                ' runs, and SetField receives the value held before this assignment together with
                ' the new one.
                Me.SetField(Me.Item(Me.dt740_355.F38_UtiTraspUnicoColumn), value, Me.dt740_355.F38_UtiTraspUnicoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Callers choose the sign option by writing the argument, as in
        ''' row.F38_UtiTraspUnico(True); writing the name alone, or with empty parentheses, selects
        ''' the parameterless property instead.
        ''' </summary>
        Public ReadOnly Property F38_UtiTraspUnico(ByVal bolNegative As Boolean) As Long
            Get
                ' Because the option is a Boolean, each field has exactly two ways to read it; a
                ' third mode would need either another parameter here or a change inside
                ' GetFieldlong, and a change there reaches every field of this class at once.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F38_UtiTraspUnicoColumn), Me.dt740_355.F38_UtiTraspUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' If the row has been deleted, the DataRow indexer throws DeletedRowInaccessibleException.
        ''' Both accessors of this field then fail, the setter included, because it reads the cell
        ''' before calling SetField.
        ''' </summary>
        Public Property F39_ProvImmNoStrum() As Long
            Get
                ' The result type is fixed at Long. A caller that needs an Integer must narrow it,
                ' and with the default overflow checks CInt throws OverflowException for amounts
                ' outside the Integer range.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F39_ProvImmNoStrumColumn), Me.dt740_355.F39_ProvImmNoStrumColumn.ColumnName, False)
            End Get
            Set
                ' An Integer such as 1500 widens to Long with no loss. A Decimal or Double needs
                ' an explicit conversion under Option Strict On, and CLng rounds halves to even,
                ' so 2.5 stores 2 and 3.5 stores 4.
                Me.SetField(Me.Item(Me.dt740_355.F39_ProvImmNoStrumColumn), value, Me.dt740_355.F39_ProvImmNoStrumColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB tells the two overloads apart only by their parameter lists, so a second overload
        ''' taking a single Boolean would not compile; any further way of reading this field needs a
        ''' different parameter list.
        ''' </summary>
        Public ReadOnly Property F39_ProvImmNoStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F39_ProvImmNoStrumColumn), Me.dt740_355.F39_ProvImmNoStrumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The getter, the setter and the overload of this field must all use F40_Util95c6Column,
        ''' with its digits and letter case exactly as the table declares it, and not a column with
        ''' a similar name.
        ''' </summary>
        Public Property F40_Util95c6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F40_Util95c6Column), Me.dt740_355.F40_Util95c6Column.ColumnName, False)
            End Get
            Set
                ' The setter does no range or sign check of its own, so a negative amount such as
                ' -250 is passed to SetField as -250, and any limit on the value must come from
                ' SetField or the column.
                Me.SetField(Me.Item(Me.dt740_355.F40_Util95c6Column), value, Me.dt740_355.F40_Util95c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F40_Util95c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F40_Util95c6Column), Me.dt740_355.F40_Util95c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning Nothing to a Long gives 0, so row.F43_SpRapprDedC1 = Nothing passes 0 to
        ''' SetField; this setter can never be used to clear the cell back to DBNull.
        ''' </summary>
        Public Property F43_SpRapprDedC1() As Long
            Get
                ' An exception thrown inside GetFieldlong passes out of this getter unchanged,
                ' since nothing in the row class catches it.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F43_SpRapprDedC1Column), Me.dt740_355.F43_SpRapprDedC1Column.ColumnName, False)
            End Get
            Set
                ' Writing the value the cell already holds still calls SetField, because nothing
                ' here compares the old value with the new one first.
                Me.SetField(Me.Item(Me.dt740_355.F43_SpRapprDedC1Column), value, Me.dt740_355.F43_SpRapprDedC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F43_SpRapprDedC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F43_SpRapprDedC1Column), Me.dt740_355.F43_SpRapprDedC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' C1, C2 and C4 are separate columns, each with its own pair of accessors. None of them is
        ''' computed from the others in this class.
        ''' </summary>
        Public Property F43_SpRapprDedC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F43_SpRapprDedC2Column), Me.dt740_355.F43_SpRapprDedC2Column.ColumnName, False)
            End Get
            Set
                ' Each setter call writes one cell only. Updating several fields takes several
                ' separate SetField calls, and nothing in this class groups them into a single
                ' edit.
                Me.SetField(Me.Item(Me.dt740_355.F43_SpRapprDedC2Column), value, Me.dt740_355.F43_SpRapprDedC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F43_SpRapprDedC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F43_SpRapprDedC2Column), Me.dt740_355.F43_SpRapprDedC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F43_SpRapprDedC4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F43_SpRapprDedC4Column), Me.dt740_355.F43_SpRapprDedC4Column.ColumnName, False)
            End Get
            Set
                ' The column name is read from the column object at call time, so renaming the
                ' column in the table's schema changes the string given to SetField without any
                ' edit to this line.
                Me.SetField(Me.Item(Me.dt740_355.F43_SpRapprDedC4Column), value, Me.dt740_355.F43_SpRapprDedC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F43_SpRapprDedC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F43_SpRapprDedC4Column), Me.dt740_355.F43_SpRapprDedC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F44_ProvNoCompUnico() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F44_ProvNoCompUnicoColumn), Me.dt740_355.F44_ProvNoCompUnicoColumn.ColumnName, False)
            End Get
            Set
                ' Any exception raised by SetField reaches the caller of this setter directly,
                ' because the class does no handling of its own.
                Me.SetField(Me.Item(Me.dt740_355.F44_ProvNoCompUnicoColumn), value, Me.dt740_355.F44_ProvNoCompUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F44_ProvNoCompUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F44_ProvNoCompUnicoColumn), Me.dt740_355.F44_ProvNoCompUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F45_DiffCambiDim() As Long
            Get
                ' Me.Item returns Object, so the amount reaches GetFieldlong boxed. The conversion
                ' to Long happens inside that method, not through a cast on this line.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F45_DiffCambiDimColumn), Me.dt740_355.F45_DiffCambiDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F45_DiffCambiDimColumn), value, Me.dt740_355.F45_DiffCambiDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F45_DiffCambiDim(ByVal bolNegative As Boolean) As Long
            Get
                ' The column is looked up twice per call, once for the cell and once for its name.
                ' Both lookups go through dt740_355 and must resolve to the same column object for
                ' the name to describe the cell.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F45_DiffCambiDimColumn), Me.dt740_355.F45_DiffCambiDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The _Blac and _Unic fields are two distinct columns. Changing one through its setter
        ''' leaves the other untouched.
        ''' </summary>
        Public Property F46_PlusvPartEs_Blac() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F46_PlusvPartEs_BlacColumn), Me.dt740_355.F46_PlusvPartEs_BlacColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F46_PlusvPartEs_BlacColumn), value, Me.dt740_355.F46_PlusvPartEs_BlacColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F46_PlusvPartEs_Blac(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F46_PlusvPartEs_BlacColumn), Me.dt740_355.F46_PlusvPartEs_BlacColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F46_PlusvPartEs_Unic() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F46_PlusvPartEs_UnicColumn), Me.dt740_355.F46_PlusvPartEs_UnicColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F46_PlusvPartEs_UnicColumn), value, Me.dt740_355.F46_PlusvPartEs_UnicColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload reads only F46_PlusvPartEs_UnicColumn; passing True here does not touch
        ''' the _Blac column or its value.
        ''' </summary>
        Public ReadOnly Property F46_PlusvPartEs_Unic(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F46_PlusvPartEs_UnicColumn), Me.dt740_355.F46_PlusvPartEs_UnicColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same rule as the F46 pair: the _Black and _Unico fields are stored and read
        ''' independently.
        ''' </summary>
        Public Property F47_DivEsclusi_Black() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F47_DivEsclusi_BlackColumn), Me.dt740_355.F47_DivEsclusi_BlackColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F47_DivEsclusi_BlackColumn), value, Me.dt740_355.F47_DivEsclusi_BlackColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F47_DivEsclusi_Black(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F47_DivEsclusi_BlackColumn), Me.dt740_355.F47_DivEsclusi_BlackColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F47_DivEsclusi_Unico() As Long
            Get
                ' The indexer without a version argument returns the default version of the cell,
                ' so while the row is inside BeginEdit this read returns the proposed value, not
                ' the last accepted one.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F47_DivEsclusi_UnicoColumn), Me.dt740_355.F47_DivEsclusi_UnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F47_DivEsclusi_UnicoColumn), value, Me.dt740_355.F47_DivEsclusi_UnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F47_DivEsclusi_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F47_DivEsclusi_UnicoColumn), Me.dt740_355.F47_DivEsclusi_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F48_UtiPrivUnico() As Long
            Get
                ' These accessors never pass a DataRowVersion, so the original value of a changed
                ' cell, as it was before AcceptChanges, cannot be read through them; it takes the
                ' DataRow indexer with DataRowVersion.Original.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F48_UtiPrivUnicoColumn), Me.dt740_355.F48_UtiPrivUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F48_UtiPrivUnicoColumn), value, Me.dt740_355.F48_UtiPrivUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F48_UtiPrivUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F48_UtiPrivUnicoColumn), Me.dt740_355.F48_UtiPrivUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' These are instance members of a single row. Each DataRow of the table has its own cells,
        ''' so setting this field on one row leaves the same field on every other row as it was.
        ''' </summary>
        Public Property F50_BonusCapEsente() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_BonusCapEsenteColumn), Me.dt740_355.F50_BonusCapEsenteColumn.ColumnName, False)
            End Get
            Set
                ' The setter returns no result showing whether the value was stored. A caller that
                ' needs to confirm a write can read the getter afterwards, which fetches the cell
                ' again.
                Me.SetField(Me.Item(Me.dt740_355.F50_BonusCapEsenteColumn), value, Me.dt740_355.F50_BonusCapEsenteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F50_BonusCapEsente(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_BonusCapEsenteColumn), Me.dt740_355.F50_BonusCapEsenteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Several fields share the F50 prefix, but each reads and writes only its own column.
        ''' Nothing here adds them together or checks them against one another.
        ''' </summary>
        Public Property F50_PatentBox_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_PatentBox_c2Column), Me.dt740_355.F50_PatentBox_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F50_PatentBox_c2Column), value, Me.dt740_355.F50_PatentBox_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F50_PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_PatentBox_c2Column), Me.dt740_355.F50_PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F50_Documentazione() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_DocumentazioneColumn), Me.dt740_355.F50_DocumentazioneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F50_DocumentazioneColumn), value, Me.dt740_355.F50_DocumentazioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F50_Documentazione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_DocumentazioneColumn), Me.dt740_355.F50_DocumentazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F50_EsNaviPescaC5() As Long
            Get
                ' Reading several fields calls GetFieldlong once per field, each time fetching a
                ' fresh cell, so values read one after another can differ if the row changes
                ' between the reads.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_EsNaviPescaC5Column), Me.dt740_355.F50_EsNaviPescaC5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F50_EsNaviPescaC5Column), value, Me.dt740_355.F50_EsNaviPescaC5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F50_EsNaviPescaC5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_EsNaviPescaC5Column), Me.dt740_355.F50_EsNaviPescaC5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F50_NaviRegistroInt() As Long
            Get
                ' Every getter of this kind passes False, so two callers reading this property
                ' always get the same result; only callers of the overload can ask for the other
                ' behaviour.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_NaviRegistroIntColumn), Me.dt740_355.F50_NaviRegistroIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F50_NaviRegistroIntColumn), value, Me.dt740_355.F50_NaviRegistroIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F50_NaviRegistroInt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_NaviRegistroIntColumn), Me.dt740_355.F50_NaviRegistroIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F50_NaviCrociera() As Long
            Get
                ' The members of this class can be declared in any order, since storage order
                ' follows the columns of the table and not the order of the properties in this
                ' file.
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_NaviCrocieraColumn), Me.dt740_355.F50_NaviCrocieraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_355.F50_NaviCrocieraColumn), value, Me.dt740_355.F50_NaviCrocieraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F50_NaviCrociera(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_355.F50_NaviCrocieraColumn), Me.dt740_355.F50_NaviCrocieraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

' Adds strongly typed properties to the nested _F24_088Row type of the dsTraVer_Dichiarazione data
' set, each bound to one column of the table that the row reaches through dtF24_088. Every getter
' reads the raw cell through the row's Item indexer, keyed by a column object, and passes that
' cell and the column's name to GetFieldString or GetFieldShort inherited from DataRowBase, which
' produce the returned value. Every setter passes the current cell, the new value and the column
' name to SetField, so conversion and writing are left entirely to the base class. No property
' keeps state of its own, and no call order between properties is required; the row's cells are
' the only storage.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_088Row
        Inherits DataRowBase


        ''' <summary>
        ''' Filler025 starts a run of String properties that all follow the same shape: the column
        ''' object from dtF24_088 picks the cell, and the same column's ColumnName goes along as a
        ''' separate argument. Adding a new column means copying this shape with a matching column
        ''' object on dtF24_088.
        ''' </summary>
        Public Property Filler025() As String
            Get
                ' Me.Item with a DataColumn is the standard DataRow indexer, so it throws if the
                ' column belongs to another table or if the row has been deleted. In those cases
                ' the getter fails before GetFieldString is reached.
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler025Column), Me.dtF24_088.Filler025Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The old cell value is read by Me.Item before SetField runs, so SetField receives
                ' the stored value and the new Value side by side, plus the column name, in that
                ' order.
                Me.SetField(Me.Item(dtF24_088.Filler025Column), Value, Me.dtF24_088.Filler025Column.ColumnName)
            End Set
        End Property
        Public Property Filler026() As String
            Get
                ' The name comes from the same column object that selects the cell, so renaming
                ' the column in the table changes the string passed here without any edit to this
                ' property.
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler026Column), Me.dtF24_088.Filler026Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler026Column), Value, Me.dtF24_088.Filler026Column.ColumnName)
            End Set
        End Property
        Public Property Filler027() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler027Column), Me.dtF24_088.Filler027Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler027Column), Value, Me.dtF24_088.Filler027Column.ColumnName)
            End Set
        End Property
        Public Property Filler028() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler028Column), Me.dtF24_088.Filler028Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler028Column), Value, Me.dtF24_088.Filler028Column.ColumnName)
            End Set
        End Property
        Public Property Filler029() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler029Column), Me.dtF24_088.Filler029Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler029Column), Value, Me.dtF24_088.Filler029Column.ColumnName)
            End Set
        End Property
        Public Property Filler030() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler030Column), Me.dtF24_088.Filler030Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler030Column), Value, Me.dtF24_088.Filler030Column.ColumnName)
            End Set
        End Property
        Public Property Filler031() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler031Column), Me.dtF24_088.Filler031Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler031Column), Value, Me.dtF24_088.Filler031Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Worked case: row.Filler032 = "X" first evaluates Me.Item(Filler032Column) to the stored
        ''' cell, then calls SetField(storedCell, "X", Filler032Column.ColumnName). Reading
        ''' row.Filler032 afterwards goes back through GetFieldString with the new cell.
        ''' </summary>
        Public Property Filler032() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler032Column), Me.dtF24_088.Filler032Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler032Column), Value, Me.dtF24_088.Filler032Column.ColumnName)
            End Set
        End Property

        Public Property Filler033() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler033Column), Me.dtF24_088.Filler033Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler033Column), Value, Me.dtF24_088.Filler033Column.ColumnName)
            End Set
        End Property

        Public Property Filler034() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler034Column), Me.dtF24_088.Filler034Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler034Column), Value, Me.dtF24_088.Filler034Column.ColumnName)
            End Set
        End Property

        Public Property Filler035() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler035Column), Me.dtF24_088.Filler035Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler035Column), Value, Me.dtF24_088.Filler035Column.ColumnName)
            End Set
        End Property
        Public Property Filler036() As String
            Get
                ' Each getter and setter pair must use the same column object in both places. A
                ' mismatch between the Item key and the ColumnName argument would make the helpers
                ' receive one column's value with another column's name.
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler036Column), Me.dtF24_088.Filler036Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler036Column), Value, Me.dtF24_088.Filler036Column.ColumnName)
            End Set
        End Property

        Public Property Filler037() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler037Column), Me.dtF24_088.Filler037Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler037Column), Value, Me.dtF24_088.Filler037Column.ColumnName)
            End Set
        End Property
        Public Property Filler038() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler038Column), Me.dtF24_088.Filler038Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler038Column), Value, Me.dtF24_088.Filler038Column.ColumnName)
            End Set
        End Property

        Public Property Filler039() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler039Column), Me.dtF24_088.Filler039Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler039Column), Value, Me.dtF24_088.Filler039Column.ColumnName)
            End Set
        End Property

        Public Property Filler040() As String
            Get
                ' Because the property type is String, callers always see a String from this
                ' getter. Whatever GetFieldString returns for an empty or null cell is passed on
                ' unchanged.
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler040Column), Me.dtF24_088.Filler040Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler040Column), Value, Me.dtF24_088.Filler040Column.ColumnName)
            End Set
        End Property

        Public Property Filler041() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler041Column), Me.dtF24_088.Filler041Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler041Column), Value, Me.dtF24_088.Filler041Column.ColumnName)
            End Set
        End Property
        Public Property Filler042() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler042Column), Me.dtF24_088.Filler042Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler042Column), Value, Me.dtF24_088.Filler042Column.ColumnName)
            End Set
        End Property

        Public Property Filler043() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler043Column), Me.dtF24_088.Filler043Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler043Column), Value, Me.dtF24_088.Filler043Column.ColumnName)
            End Set
        End Property

        Public Property Filler044() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler044Column), Me.dtF24_088.Filler044Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler044Column), Value, Me.dtF24_088.Filler044Column.ColumnName)
            End Set
        End Property

        Public Property Filler045() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler045Column), Me.dtF24_088.Filler045Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler045Column), Value, Me.dtF24_088.Filler045Column.ColumnName)
            End Set
        End Property
        Public Property Filler046() As String
            Get
                ' The Filler properties differ only in the column they target. Filler046 reads and
                ' writes Filler046Column and no other.
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler046Column), Me.dtF24_088.Filler046Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler046Column), Value, Me.dtF24_088.Filler046Column.ColumnName)
            End Set
        End Property
        Public Property Filler047() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler047Column), Me.dtF24_088.Filler047Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler047Column), Value, Me.dtF24_088.Filler047Column.ColumnName)
            End Set
        End Property

        Public Property Filler048() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler048Column), Me.dtF24_088.Filler048Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler048Column), Value, Me.dtF24_088.Filler048Column.ColumnName)
            End Set
        End Property
        Public Property Filler049() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler049Column), Me.dtF24_088.Filler049Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler049Column), Value, Me.dtF24_088.Filler049Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DataRifF24 is typed as String, so no date or number conversion happens in this property.
        ''' Both the get and the set pass the value through as text.
        ''' </summary>
        Public Property DataRifF24() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.DataRifF24Column), Me.dtF24_088.DataRifF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.DataRifF24Column), Value, Me.dtF24_088.DataRifF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TipoF24 is the first property here typed as Short, so its getter uses GetFieldShort
        ''' instead of GetFieldString. Its values are bounded by the Short range of -32768 to 32767.
        ''' </summary>
        Public Property TipoF24() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dtF24_088.TipoF24Column), Me.dtF24_088.TipoF24Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A caller assigning a wider integer is converted to Short before this setter
                ' runs. With implicit conversion, 40000 raises an OverflowException at the call
                ' site, while 12 arrives as 12S and reaches SetField unchanged.
                Me.SetField(Me.Item(dtF24_088.TipoF24Column), Value, Me.dtF24_088.TipoF24Column.ColumnName)
            End Set
        End Property
        Public Property FlagVarRav() As Short
            Get
                ' FlagVarRav follows the same Short pattern as TipoF24. Only GetFieldShort shapes
                ' the value read, and the setter always passes a Short.
                Return Me.GetFieldShort(Me.Item(dtF24_088.FlagVarRavColumn), Me.dtF24_088.FlagVarRavColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dtF24_088.FlagVarRavColumn), Value, Me.dtF24_088.FlagVarRavColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' BloccaRateUni is exposed as a String rather than a Boolean or Short. Callers therefore
        ''' compare its text, and this property does no interpretation of the value.
        ''' </summary>
        Public Property BloccaRateUni() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.BloccaRateUniColumn), Me.dtF24_088.BloccaRateUniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.BloccaRateUniColumn), Value, Me.dtF24_088.BloccaRateUniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' BloccaRateUni2001 and BloccaRateUni use separate columns on dtF24_088. Writing one
        ''' leaves the other cell untouched.
        ''' </summary>
        Public Property BloccaRateUni2001() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.BloccaRateUni2001Column), Me.dtF24_088.BloccaRateUni2001Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.BloccaRateUni2001Column), Value, Me.dtF24_088.BloccaRateUni2001Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' BloccaRateIvaNoUni is a further String column with its own cell. It is read and written
        ''' independently of the two preceding properties.
        ''' </summary>
        Public Property BloccaRateIvaNoUni() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.BloccaRateIvaNoUniColumn), Me.dtF24_088.BloccaRateIvaNoUniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.BloccaRateIvaNoUniColumn), Value, Me.dtF24_088.BloccaRateIvaNoUniColumn.ColumnName)
            End Set
        End Property
        Public Property PerVersDaRic() As String
            Get
                ' Like every getter here, PerVersDaRic reads the current cell value each time it
                ' is called. Nothing is cached, so edits made through the DataRow indexer
                ' elsewhere are visible at once.
                Return Me.GetFieldString(Me.Item(dtF24_088.PerVersDaRicColumn), Me.dtF24_088.PerVersDaRicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.PerVersDaRicColumn), Value, Me.dtF24_088.PerVersDaRicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Filler050 through Filler055 follow the declarations of the named columns but use the
        ''' same String pattern as the earlier Filler properties. Property order in this class has
        ''' no effect on column order in the table.
        ''' </summary>
        Public Property Filler050() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler050Column), Me.dtF24_088.Filler050Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler050Column), Value, Me.dtF24_088.Filler050Column.ColumnName)
            End Set
        End Property
        Public Property Filler051() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler051Column), Me.dtF24_088.Filler051Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler051Column), Value, Me.dtF24_088.Filler051Column.ColumnName)
            End Set
        End Property
        Public Property Filler052() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler052Column), Me.dtF24_088.Filler052Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler052Column), Value, Me.dtF24_088.Filler052Column.ColumnName)
            End Set
        End Property
        Public Property Filler053() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler053Column), Me.dtF24_088.Filler053Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler053Column), Value, Me.dtF24_088.Filler053Column.ColumnName)
            End Set
        End Property
        Public Property Filler054() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler054Column), Me.dtF24_088.Filler054Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dtF24_088.Filler054Column), Value, Me.dtF24_088.Filler054Column.ColumnName)
            End Set
        End Property
        Public Property Filler055() As String
            Get
                Return Me.GetFieldString(Me.Item(dtF24_088.Filler055Column), Me.dtF24_088.Filler055Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Filler055 is the last property in this class. Like the others, its setter hands
                ' the stored cell, the new value and the column name to SetField, and any
                ' validation or change tracking happens there.
                Me.SetField(Me.Item(dtF24_088.Filler055Column), Value, Me.dtF24_088.Filler055Column.ColumnName)
            End Set
        End Property

    End Class
End Class

Partial Public Class ds740_009
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_009Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Variabili "
#End Region

#Region " Properties "
        ''' <summary>
        ''' P12 shows the shape every property in this region repeats. The getter passes the current
        ''' cell and the column's name to GetFieldString and returns that helper's result unchanged.
        ''' The setter passes the old cell, the new value and the same name to SetField. No
        ''' trimming, padding or format check is done in the accessor itself.
        ''' </summary>
        Public Property P12 As String
            Get
                ' The indexer Me(column) reads the current version of the cell. On a row in the
                ' Deleted state it throws DeletedRowInaccessibleException, and a column belonging
                ' to another table raises ArgumentException. This holds for every getter in this
                ' region.
                Return GetFieldString(Me(dt740_009.P12Column), dt740_009.P12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter also reads the current cell through Me(column) before handing it to
                ' SetField, so the same Deleted-row exception applies when writing. The cell and
                ' the name passed alongside it must come from the same column object. Every
                ' accessor keeps this pairing, and a copied property that mixes two columns would
                ' hand the helper a value and a name that disagree.
                SetField(Me(dt740_009.P12Column), Value, dt740_009.P12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column is fetched from dt740_009 on every access instead of being cached in a field,
        ''' so each get or set evaluates PA14Column twice, once for the cell and once for its name.
        ''' </summary>
        Public Property PA14 As String
            Get
                ' The name handed over is the DataColumn's ColumnName, not the property name, so
                ' renaming this property does not change the name the helper receives.
                Return GetFieldString(Me(dt740_009.PA14Column), dt740_009.PA14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.PA14Column), Value, dt740_009.PA14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String columns here have no read-only overload taking bolNegative, unlike the Int64 and
        ''' Decimal columns of this row, so there is no sign-adjusted way to read them.
        ''' </summary>
        Public Property P16 As String
            Get
                Return GetFieldString(Me(dt740_009.P16Column), dt740_009.P16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P16Column), Value, dt740_009.P16Column.ColumnName)
            End Set
        End Property
        Public Property PA18 As String
            Get
                Return GetFieldString(Me(dt740_009.PA18Column), dt740_009.PA18Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No check runs before SetField, so any String, including an empty one, is passed
                ' on. The only setter in this row that filters its input is P59_NRata, which tests
                ' against a fixed list.
                SetField(Me(dt740_009.PA18Column), Value, dt740_009.PA18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The _Hand suffix adds no conversion here: this column is read and written exactly like
        ''' P12, through the string helpers.
        ''' </summary>
        Public Property PA25_Hand As String
            Get
                Return GetFieldString(Me(dt740_009.PA25_HandColumn), dt740_009.PA25_HandColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.PA25_HandColumn), Value, dt740_009.PA25_HandColumn.ColumnName)
            End Set
        End Property
        Public Property P29 As String
            Get
                ' Nothing is held in the row object between calls. Each get reads the cell afresh,
                ' so a value written directly through the row's indexer or the table is seen by
                ' the next read of this property.
                Return GetFieldString(Me(dt740_009.P29Column), dt740_009.P29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P29Column), Value, dt740_009.P29Column.ColumnName)
            End Set
        End Property
        Public Property P33 As String
            Get
                Return GetFieldString(Me(dt740_009.P33Column), dt740_009.P33Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P33Column), Value, dt740_009.P33Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This column and the *Bar columns are held as String, so the stored text is kept exactly
        ''' as given, including any leading zeros. No numeric parsing happens in this accessor.
        ''' </summary>
        Public Property PA_BarDocumenta As String
            Get
                Return GetFieldString(Me(dt740_009.PA_BarDocumentaColumn), dt740_009.PA_BarDocumentaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.PA_BarDocumentaColumn), Value, dt740_009.PA_BarDocumentaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the only numeric column in the row, so it is read through GetFieldShort rather
        ''' than GetFieldString. Its range is that of Short, -32768 to 32767, so a value such as
        ''' 40000 cannot be held, and converting it from Integer throws OverflowException before the
        ''' setter runs.
        ''' </summary>
        Public Property PA_NumAuto As Short
            Get
                ' PA_NumAuto's getter and setter both work on Short. Unlike P59_NRata, which is
                ' also a Short, its setter has no allowed-value list, so any Short goes straight
                ' to SetField. GetFieldShort is called without a sign flag, and there is no
                ' bolNegative overload for this column.
                Return GetFieldShort(Me(dt740_009.PA_NumAutoColumn), dt740_009.PA_NumAutoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is already a Short when it arrives here, so any narrowing happens at the
                ' caller and not inside this setter.
                SetField(Me(dt740_009.PA_NumAutoColumn), Value, dt740_009.PA_NumAutoColumn.ColumnName)
            End Set
        End Property
        Public Property PA38 As String
            Get
                Return GetFieldString(Me(dt740_009.PA38Column), dt740_009.PA38Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.PA38Column), Value, dt740_009.PA38Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' PA38 and PA39 are two distinct columns with neighbouring names, and each accessor pairs
        ''' only with its own column object. Making one from a copy of the other means changing all
        ''' four references to the column, two in the getter and two in the setter.
        ''' </summary>
        Public Property PA39 As String
            Get
                Return GetFieldString(Me(dt740_009.PA39Column), dt740_009.PA39Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.PA39Column), Value, dt740_009.PA39Column.ColumnName)
            End Set
        End Property
        Public Property P40 As String
            Get
                Return GetFieldString(Me(dt740_009.P40Column), dt740_009.P40Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P40Column), Value, dt740_009.P40Column.ColumnName)
            End Set
        End Property
        Public Property P44 As String
            Get
                Return GetFieldString(Me(dt740_009.P44Column), dt740_009.P44Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P44Column), Value, dt740_009.P44Column.ColumnName)
            End Set
        End Property
        Public Property P45 As String
            Get
                Return GetFieldString(Me(dt740_009.P45Column), dt740_009.P45Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P45Column), Value, dt740_009.P45Column.ColumnName)
            End Set
        End Property
        Public Property P46 As String
            Get
                Return GetFieldString(Me(dt740_009.P46Column), dt740_009.P46Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P46Column), Value, dt740_009.P46Column.ColumnName)
            End Set
        End Property
        Public Property P47 As String
            Get
                Return GetFieldString(Me(dt740_009.P47Column), dt740_009.P47Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P47Column), Value, dt740_009.P47Column.ColumnName)
            End Set
        End Property
        Public Property P48 As String
            Get
                Return GetFieldString(Me(dt740_009.P48Column), dt740_009.P48Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P48Column), Value, dt740_009.P48Column.ColumnName)
            End Set
        End Property
        Public Property P81Bar As String
            Get
                Return GetFieldString(Me(dt740_009.P81BarColumn), dt740_009.P81BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P81BarColumn), Value, dt740_009.P81BarColumn.ColumnName)
            End Set
        End Property
        Public Property P14Bar As String
            Get
                Return GetFieldString(Me(dt740_009.P14BarColumn), dt740_009.P14BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P14BarColumn), Value, dt740_009.P14BarColumn.ColumnName)
            End Set
        End Property
        Public Property PA43 As String
            Get
                Return GetFieldString(Me(dt740_009.PA43Column), dt740_009.PA43Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.PA43Column), Value, dt740_009.PA43Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' P41Rist, P41Anni and P41Verde are independent String columns. Setting one never touches
        ''' the others, so any consistency between them has to be kept by the caller.
        ''' </summary>
        Public Property P41Rist As String
            Get
                Return GetFieldString(Me(dt740_009.P41RistColumn), dt740_009.P41RistColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P41RistColumn), Value, dt740_009.P41RistColumn.ColumnName)
            End Set
        End Property
        Public Property P41Anni As String
            Get
                ' Like P58_35Anni in the other part of this class, this column is held as text, so
                ' no numeric range applies. The value reaches SetField as a String, so any
                ' conversion from a number happens before the setter runs.
                Return GetFieldString(Me(dt740_009.P41AnniColumn), dt740_009.P41AnniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P41AnniColumn), Value, dt740_009.P41AnniColumn.ColumnName)
            End Set
        End Property
        Public Property P23Bar As String
            Get
                Return GetFieldString(Me(dt740_009.P23BarColumn), dt740_009.P23BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P23BarColumn), Value, dt740_009.P23BarColumn.ColumnName)
            End Set
        End Property
        Public Property P32Bar As String
            Get
                Return GetFieldString(Me(dt740_009.P32BarColumn), dt740_009.P32BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P32BarColumn), Value, dt740_009.P32BarColumn.ColumnName)
            End Set
        End Property
        Public Property P41Verde As String
            Get
                Return GetFieldString(Me(dt740_009.P41VerdeColumn), dt740_009.P41VerdeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P41VerdeColumn), Value, dt740_009.P41VerdeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' P61Tipo1 through P61Tipo13 are thirteen separate columns, each reached through its own
        ''' column property on the table. There is no indexed access, so adding or removing one
        ''' means changing both the table's column properties and this list.
        ''' </summary>
        Public Property P61Tipo1 As String
            Get
                ' Each P61Tipo property names the column with its own number in both getter and
                ' setter. For example, P61Tipo1 uses P61Tipo1Column twice in each, and the numbers
                ' run from 1 to 13 without gaps.
                Return GetFieldString(Me(dt740_009.P61Tipo1Column), dt740_009.P61Tipo1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo1Column), Value, dt740_009.P61Tipo1Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo2 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo2Column), dt740_009.P61Tipo2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo2Column), Value, dt740_009.P61Tipo2Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo3 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo3Column), dt740_009.P61Tipo3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo3Column), Value, dt740_009.P61Tipo3Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo4 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo4Column), dt740_009.P61Tipo4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo4Column), Value, dt740_009.P61Tipo4Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo5 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo5Column), dt740_009.P61Tipo5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo5Column), Value, dt740_009.P61Tipo5Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo6 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo6Column), dt740_009.P61Tipo6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo6Column), Value, dt740_009.P61Tipo6Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo7 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo7Column), dt740_009.P61Tipo7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo7Column), Value, dt740_009.P61Tipo7Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo8 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo8Column), dt740_009.P61Tipo8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo8Column), Value, dt740_009.P61Tipo8Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo9 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo9Column), dt740_009.P61Tipo9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo9Column), Value, dt740_009.P61Tipo9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The two-digit suffix is part of the column property name, so P61Tipo1Column and
        ''' P61Tipo10Column are unrelated members despite the shared prefix. A search or replace on
        ''' P61Tipo1 would also hit P61Tipo10 to P61Tipo13.
        ''' </summary>
        Public Property P61Tipo10 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo10Column), dt740_009.P61Tipo10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo10Column), Value, dt740_009.P61Tipo10Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo11 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo11Column), dt740_009.P61Tipo11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo11Column), Value, dt740_009.P61Tipo11Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo12 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo12Column), dt740_009.P61Tipo12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_009.P61Tipo12Column), Value, dt740_009.P61Tipo12Column.ColumnName)
            End Set
        End Property
        Public Property P61Tipo13 As String
            Get
                Return GetFieldString(Me(dt740_009.P61Tipo13Column), dt740_009.P61Tipo13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is the last property in the region. A new String column is added by copying
                ' one of these blocks and replacing the column property in all four places it
                ' appears.
                SetField(Me(dt740_009.P61Tipo13Column), Value, dt740_009.P61Tipo13Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class

' Adds typed accessors to the row class of one table. Each accessor takes its DataColumn from
' dt740_088, reads the row's current cell through the DataRow indexer, and passes that cell and
' the column name to a base-class helper. Reads go through GetFieldlong, GetFieldShort or
' GetFieldString, chosen by the property's type. Every write goes through SetField with the
' current cell, the new value and the column name. Each Long column also has a read-only overload
' that passes its Boolean argument to GetFieldlong, whereas the plain getter passes False. No
' state is kept here beyond the row itself, and the properties can be called in any order.
Partial Public Class dsAnagrafica740
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The getter and the setter each look up NumIns_RP32Column on dt740_088 on their own, so
        ''' both must name the same column object; if they differ, reads and writes would go to
        ''' different cells.
        ''' </summary>
        Public Property NumIns_RP32 As Long
            Get
                ' Me(column) is the DataRow indexer, so GetFieldlong gets the stored cell as
                ' Object along with the column's name; the literal False makes this getter give
                ' the same result as NumIns_RP32(False).
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP32Column), Me.dt740_088.NumIns_RP32Column.ColumnName, False)
            End Get
            Set
                ' SetField gets the current cell value first, then the incoming Long (the implicit
                ' Set parameter value), then the column name, so both the old and the new value
                ' reach the helper.
                Me.SetField(Me(Me.dt740_088.NumIns_RP32Column), value, Me.dt740_088.NumIns_RP32Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB accepts this overload because only its parameter list differs from the plain
        ''' property; callers reach it as row.NumIns_RP32(True), and being ReadOnly it cannot be
        ''' assigned to.
        ''' </summary>
        Public ReadOnly Property NumIns_RP32(ByVal bolNegative As Boolean) As Long
            Get
                ' This differs from the plain getter only in passing bolNegative instead of False;
                ' with the same cell, NumIns_RP32(False) and NumIns_RP32 therefore return the same
                ' Long.
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP32Column), Me.dt740_088.NumIns_RP32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same shape as NumIns_RP32: a read-write Long property plus a read-only overload, both
        ''' bound to NumIns_RP34Column.
        ''' </summary>
        Public Property NumIns_RP34 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP34Column), Me.dt740_088.NumIns_RP34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RP34Column), value, Me.dt740_088.NumIns_RP34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP34(ByVal bolNegative As Boolean) As Long
            Get
                ' Any change to how a column is read must be made in both getters of the pair;
                ' otherwise NumIns_RP34 and NumIns_RP34(False) would stop agreeing.
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP34Column), Me.dt740_088.NumIns_RP34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_Oneri_III and NumIns_Oneri_IIIB below use two different columns whose names
        ''' differ by one letter, so edits here must leave the other pair's column references alone.
        ''' </summary>
        Public Property NumIns_Oneri_III As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_Oneri_IIIColumn), Me.dt740_088.NumIns_Oneri_IIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_Oneri_IIIColumn), value, Me.dt740_088.NumIns_Oneri_IIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_Oneri_III(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_Oneri_IIIColumn), Me.dt740_088.NumIns_Oneri_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Bound to NumIns_Oneri_IIIBColumn in all three accessors; the overload follows the same
        ''' False-by-default rule as the other Long columns.
        ''' </summary>
        Public Property NumIns_Oneri_IIIB As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_Oneri_IIIBColumn), Me.dt740_088.NumIns_Oneri_IIIBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_Oneri_IIIBColumn), value, Me.dt740_088.NumIns_Oneri_IIIBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_Oneri_IIIB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_Oneri_IIIBColumn), Me.dt740_088.NumIns_Oneri_IIIBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_RP56 and NumIns_RP56C form another pair of separate columns with near-identical
        ''' names, each with its own getter, setter and overload.
        ''' </summary>
        Public Property NumIns_RP56 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP56Column), Me.dt740_088.NumIns_RP56Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RP56Column), value, Me.dt740_088.NumIns_RP56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP56(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP56Column), Me.dt740_088.NumIns_RP56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RP56C As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP56CColumn), Me.dt740_088.NumIns_RP56CColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RP56CColumn), value, Me.dt740_088.NumIns_RP56CColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP56C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP56CColumn), Me.dt740_088.NumIns_RP56CColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Another Long column with the usual trio of plain getter, setter and bolNegative
        ''' overload.
        ''' </summary>
        Public Property NumIns_RP57 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP57Column), Me.dt740_088.NumIns_RP57Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RP57Column), value, Me.dt740_088.NumIns_RP57Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP57(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP57Column), Me.dt740_088.NumIns_RP57Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the last Long column with a bolNegative overload; the columns after it are Short
        ''' or String and offer only the plain getter.
        ''' </summary>
        Public Property NumIns_RP59 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP59Column), Me.dt740_088.NumIns_RP59Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RP59Column), value, Me.dt740_088.NumIns_RP59Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A caller passing True here and False to NumIns_RP57(…) sends different third arguments
        ''' to GetFieldlong for different cells; only the flag value and the column vary between
        ''' overloads.
        ''' </summary>
        Public ReadOnly Property NumIns_RP59(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_088.NumIns_RP59Column), Me.dt740_088.NumIns_RP59Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here GetFieldShort is used, which takes no Boolean, so Short columns have no
        ''' overload; a number outside -32768 to 32767 cannot reach SetField, because VB's
        ''' conversion to Short rejects it first, either at compile time or with an
        ''' OverflowException.
        ''' </summary>
        Public Property NumIns_Oneri_IV As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumIns_Oneri_IVColumn), Me.dt740_088.NumIns_Oneri_IVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_Oneri_IVColumn), value, Me.dt740_088.NumIns_Oneri_IVColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short pattern, bound to NumIns_RP71Column for both reading and writing.
        ''' </summary>
        Public Property NumIns_RP71 As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumIns_RP71Column), Me.dt740_088.NumIns_RP71Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RP71Column), value, Me.dt740_088.NumIns_RP71Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP72 As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumIns_RP72Column), Me.dt740_088.NumIns_RP72Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RP72Column), value, Me.dt740_088.NumIns_RP72Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The getter and the setter both index the row with NumIns_RP80Column; the Short passed in
        ''' reaches SetField unchanged.
        ''' </summary>
        Public Property NumIns_RP80 As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumIns_RP80Column), Me.dt740_088.NumIns_RP80Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RP80Column), value, Me.dt740_088.NumIns_RP80Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP83 As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumIns_RP83Column), Me.dt740_088.NumIns_RP83Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumIns_RP83Column), value, Me.dt740_088.NumIns_RP83Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The four NumCP_ properties from here on are Short columns with the plain read-write
        ''' shape, each tied to its own column on dt740_088.
        ''' </summary>
        Public Property NumCP_RE As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumCP_REColumn), Me.dt740_088.NumCP_REColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumCP_REColumn), value, Me.dt740_088.NumCP_REColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCP_RF As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumCP_RFColumn), Me.dt740_088.NumCP_RFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumCP_RFColumn), value, Me.dt740_088.NumCP_RFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCP_RG As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumCP_RGColumn), Me.dt740_088.NumCP_RGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumCP_RGColumn), value, Me.dt740_088.NumCP_RGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last Short column; the String columns follow.
        ''' </summary>
        Public Property NumCP_RH As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumCP_RHColumn), Me.dt740_088.NumCP_RHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumCP_RHColumn), value, Me.dt740_088.NumCP_RHColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' String columns start here; GetFieldString receives the raw cell as Object, so how an
        ''' empty or DBNull cell becomes a String is decided by that helper, not by this property.
        ''' </summary>
        Public Property LasBase As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasBaseColumn), Me.dt740_088.LasBaseColumn.ColumnName)
            End Get
            Set
                ' The String is handed to SetField without any trimming or length check in this
                ' setter.
                Me.SetField(Me(Me.dt740_088.LasBaseColumn), value, Me.dt740_088.LasBaseColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasAFam As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasAFamColumn), Me.dt740_088.LasAFamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasAFamColumn), value, Me.dt740_088.LasAFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasB As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasBColumn), Me.dt740_088.LasBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasBColumn), value, Me.dt740_088.LasBColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern; the column object is fetched again on every access rather than
        ''' cached in the row.
        ''' </summary>
        Public Property LasN As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasNColumn), Me.dt740_088.LasNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasNColumn), value, Me.dt740_088.LasNColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasDI As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasDIColumn), Me.dt740_088.LasDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasDIColumn), value, Me.dt740_088.LasDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasP As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasPColumn), Me.dt740_088.LasPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasPColumn), value, Me.dt740_088.LasPColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' LasCCR, like LasF and LasFC further down, is a separate column even where the names
        ''' overlap, so match each accessor's column reference to its own property name when
        ''' editing.
        ''' </summary>
        Public Property LasCCR As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasCCRColumn), Me.dt740_088.LasCCRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasCCRColumn), value, Me.dt740_088.LasCCRColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasX As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasXColumn), Me.dt740_088.LasXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasXColumn), value, Me.dt740_088.LasXColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasD As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasDColumn), Me.dt740_088.LasDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasDColumn), value, Me.dt740_088.LasDColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasE As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasEColumn), Me.dt740_088.LasEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasEColumn), value, Me.dt740_088.LasEColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasF As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasFColumn), Me.dt740_088.LasFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasFColumn), value, Me.dt740_088.LasFColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' LasFC reads and writes LasFCColumn, not LasFColumn; a mix-up would not fail to compile,
        ''' because both columns exist on dt740_088.
        ''' </summary>
        Public Property LasFC As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasFCColumn), Me.dt740_088.LasFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasFCColumn), value, Me.dt740_088.LasFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasG As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasGColumn), Me.dt740_088.LasGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasGColumn), value, Me.dt740_088.LasGColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasH As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.LasHColumn), Me.dt740_088.LasHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.LasHColumn), value, Me.dt740_088.LasHColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last accessor of the row class; a new column needs its column property on
        ''' dt740_088, then a getter and setter built in this same shape.
        ''' </summary>
        Public Property LasL As String
            Get
                ' Reads LasLColumn through the two-argument GetFieldString, like every String
                ' property in this class.
                Return Me.GetFieldString(Me(Me.dt740_088.LasLColumn), Me.dt740_088.LasLColumn.ColumnName)
            End Get
            Set
                ' SetField here takes the same three arguments as for the Long and Short columns;
                ' only the type of value differs.
                Me.SetField(Me(Me.dt740_088.LasLColumn), value, Me.dt740_088.LasLColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

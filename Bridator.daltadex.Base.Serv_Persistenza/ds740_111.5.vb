' Adds typed accessors to the _740_111Row row class, one for each column of the dt740_111 table.
' Each getter looks up the column object on dt740_111, reads the cell through Me.Item and passes
' that value and the column name to a base-class helper picked by type: GetFieldString,
' GetFieldDec, GetFieldShort or GetFieldlong. Each setter passes the current cell value, the new
' value and the column name to SetField. Decimal and Long columns also get a read-only overload
' that forwards a Boolean to the helper, where the plain getter forwards False. Nothing is stored
' here; the values live in the row's cells.
Partial Public Class ds740_111
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_111Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' String column accessor. Every String property below has the same get and set shape, so a
        ''' change to how strings are read or written belongs in the base helpers, not in each
        ''' property.
        ''' </summary>
        Public Property N1_IndRes() As String
            Get
                ' Me.Item(column) yields the raw cell value. Turning it into a String, including
                ' what an empty cell gives back, is left to GetFieldString, not done by this
                ' getter.
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N1_IndResColumn), Me.dt740_111.N1_IndResColumn.ColumnName)
            End Get
            Set
                ' SetField gets the current cell value first and the new value second, so any
                ' comparison between old and new happens inside the helper. The column name is
                ' passed as well.
                Me.SetField(Me.Item(Me.dt740_111.N1_IndResColumn), value, Me.dt740_111.N1_IndResColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with N1_IndRes, the column object is looked up on dt740_111 on every access rather
        ''' than cached. Each call therefore uses whatever column instance the table exposes at that
        ''' moment.
        ''' </summary>
        Public Property N1_CapRes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N1_CapResColumn), Me.dt740_111.N1_CapResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_CapResColumn), value, Me.dt740_111.N1_CapResColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each property names its column four times, twice in the getter and twice in the setter.
        ''' When adding or renaming a column, all four must refer to the same ...Column member, or
        ''' the name passed to the helper will not match the cell being read or written.
        ''' </summary>
        Public Property N1_CodComD() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N1_CodComDColumn), Me.dt740_111.N1_CodComDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_CodComDColumn), value, Me.dt740_111.N1_CodComDColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_ComDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N1_ComDomColumn), Me.dt740_111.N1_ComDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_ComDomColumn), value, Me.dt740_111.N1_ComDomColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern. A setter that pointed at the wrong column would write into another
        ''' field without any error at this level, so copy-edits here need care.
        ''' </summary>
        Public Property N1_ProDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N1_ProDomColumn), Me.dt740_111.N1_ProDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_ProDomColumn), value, Me.dt740_111.N1_ProDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_IndDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N1_IndDomColumn), Me.dt740_111.N1_IndDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_IndDomColumn), value, Me.dt740_111.N1_IndDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_CapDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N1_CapDomColumn), Me.dt740_111.N1_CapDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_CapDomColumn), value, Me.dt740_111.N1_CapDomColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. The getter forwards False as the third helper argument, so a plain read
        ''' gives the same result as N1_Quota(False) on the overload below.
        ''' </summary>
        Public Property N1_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_111.N1_QuotaColumn), Me.dt740_111.N1_QuotaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_QuotaColumn), value, Me.dt740_111.N1_QuotaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB lets a property be overloaded on its arguments, so row.N1_Quota reads through the
        ''' property above and row.N1_Quota(True) reads through this one. It has no setter, so
        ''' writes always go through the parameterless form. Only the Boolean differs between the
        ''' two reads, and its effect is defined in GetFieldDec.
        ''' </summary>
        Public ReadOnly Property N1_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_111.N1_QuotaColumn), Me.dt740_111.N1_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern as N1_Quota, paired with the read-only N1_QuotaPer(bolNegative)
        ''' overload below.
        ''' </summary>
        Public Property N1_QuotaPer() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_111.N1_QuotaPerColumn), Me.dt740_111.N1_QuotaPerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_QuotaPerColumn), value, Me.dt740_111.N1_QuotaPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_111.N1_QuotaPerColumn), Me.dt740_111.N1_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column. GetFieldShort takes no Boolean, so unlike the Decimal and Long properties
        ''' there is no overload here.
        ''' </summary>
        Public Property N1_GGPer() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_111.N1_GGPerColumn), Me.dt740_111.N1_GGPerColumn.ColumnName)
            End Get
            Set
                ' The setter has the same shape for every type; only the getter helper changes
                ' with the type.
                Me.SetField(Me.Item(Me.dt740_111.N1_GGPerColumn), value, Me.dt740_111.N1_GGPerColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long column, read through GetFieldlong with False. VB matches names without regard to
        ''' case, so the lowercase l binds to the base method of that name in any casing.
        ''' </summary>
        Public Property N1_QuoImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoImpColumn), Me.dt740_111.N1_QuoImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_QuoImpColumn), value, Me.dt740_111.N1_QuoImpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Example: row.N1_QuoImp and row.N1_QuoImp(False) make the same GetFieldlong call. Only
        ''' row.N1_QuoImp(True) differs, and only in its third argument.
        ''' </summary>
        Public ReadOnly Property N1_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoImpColumn), Me.dt740_111.N1_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_ReddEseZFU() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_ReddEseZFUColumn), Me.dt740_111.N1_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_ReddEseZFUColumn), value, Me.dt740_111.N1_ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_ReddEseZFUColumn), Me.dt740_111.N1_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here through N1_ImpContrEst, every Long column follows the N1_QuoImp pair: a
        ''' read/write property that forwards False and a read-only overload that forwards the
        ''' caller's flag.
        ''' </summary>
        Public Property N1_QuoRit() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoRitColumn), Me.dt740_111.N1_QuoRitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_QuoRitColumn), value, Me.dt740_111.N1_QuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoRitColumn), Me.dt740_111.N1_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuoCre() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoCreColumn), Me.dt740_111.N1_QuoCreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_QuoCreColumn), value, Me.dt740_111.N1_QuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoCreColumn), Me.dt740_111.N1_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_UtiCreLim() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_UtiCreLimColumn), Me.dt740_111.N1_UtiCreLimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_UtiCreLimColumn), value, Me.dt740_111.N1_UtiCreLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_UtiCreLimColumn), Me.dt740_111.N1_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_EccImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_EccImpColumn), Me.dt740_111.N1_EccImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_EccImpColumn), value, Me.dt740_111.N1_EccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_EccImpColumn), Me.dt740_111.N1_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_AccVers() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_AccVersColumn), Me.dt740_111.N1_AccVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_AccVersColumn), value, Me.dt740_111.N1_AccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_AccVersColumn), Me.dt740_111.N1_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' N1_QuoImp_Ires is a separate column from N1_QuoImp. The two pairs differ only in the
        ''' ...Column member they reference, so each must keep naming its own column.
        ''' </summary>
        Public Property N1_QuoImp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoImp_IresColumn), Me.dt740_111.N1_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_QuoImp_IresColumn), value, Me.dt740_111.N1_QuoImp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoImp_IresColumn), Me.dt740_111.N1_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuoMin() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoMinColumn), Me.dt740_111.N1_QuoMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_QuoMinColumn), value, Me.dt740_111.N1_QuoMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoMinColumn), Me.dt740_111.N1_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors N1_QuoMin but targets its own N1_QuoMin_IresColumn in all five places the column
        ''' appears across the pair.
        ''' </summary>
        Public Property N1_QuoMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoMin_IresColumn), Me.dt740_111.N1_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_QuoMin_IresColumn), value, Me.dt740_111.N1_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_QuoMin_IresColumn), Me.dt740_111.N1_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_DiCuiNoUti() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_DiCuiNoUtiColumn), Me.dt740_111.N1_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_DiCuiNoUtiColumn), value, Me.dt740_111.N1_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_DiCuiNoUtiColumn), Me.dt740_111.N1_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_ACE() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_ACEColumn), Me.dt740_111.N1_ACEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_ACEColumn), value, Me.dt740_111.N1_ACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_ACEColumn), Me.dt740_111.N1_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the N1 Long pairs; the N2 String columns follow.
        ''' </summary>
        Public Property N1_ImpContrEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_ImpContrEstColumn), Me.dt740_111.N1_ImpContrEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N1_ImpContrEstColumn), value, Me.dt740_111.N1_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_111.N1_ImpContrEstColumn), Me.dt740_111.N1_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' All N2 columns are String with no overload, because GetFieldString takes no Boolean.
        ''' </summary>
        Public Property N2_CodAna() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N2_CodAnaColumn), Me.dt740_111.N2_CodAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N2_CodAnaColumn), value, Me.dt740_111.N2_CodAnaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as String, so this row class does no parsing or format check. Any text assigned is
        ''' passed to SetField as given.
        ''' </summary>
        Public Property N2_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N2_DatVarAnaColumn), Me.dt740_111.N2_DatVarAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_111.N2_DatVarAnaColumn), value, Me.dt740_111.N2_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same String handling as N2_DatVarAna. Any pairing or ordering between the two values is
        ''' up to the callers, not this class.
        ''' </summary>
        Public Property N2_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_111.N2_OraVarAnaColumn), Me.dt740_111.N2_OraVarAnaColumn.ColumnName)
            End Get
            Set
                ' Last setter of the row class. A new column needs a matching ...Column member on
                ' dt740_111 and a property here that follows the same pattern.
                Me.SetField(Me.Item(Me.dt740_111.N2_OraVarAnaColumn), value, Me.dt740_111.N2_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

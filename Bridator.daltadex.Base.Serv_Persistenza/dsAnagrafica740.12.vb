' Exposes each column of one row of the dt740_088 table as a typed property: a run of String
' columns, then Short counters with three String columns mixed in. Every getter reads the cell
' through the row's column indexer and passes that raw value, plus the column name, to a
' base-class helper (GetFieldString or GetFieldShort), which produces the typed result. Every
' setter passes the cell's current value, the incoming value and the column name to the base
' SetField helper. All reads and writes therefore go through the same few base routines. Under
' Option Strict Off, implicit narrowing at these property boundaries compiles and is checked only
' at run time.
Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each property is bound to one column object of dt740_088, and each accessor names that
        ''' column twice: once to index the cell and once for its ColumnName. A rename or removal of
        ''' a column must therefore be carried through both accessors.
        ''' </summary>
        Public Property CompFam_F() As String
            Get
                ' Me(column) yields the cell as Object, so the base helper receives it untyped
                ' together with the column name. The conversion to String happens inside
                ' GetFieldString, not in this getter.
                Return Me.GetFieldString(Me(Me.dt740_088.CompFam_FColumn), Me.dt740_088.CompFam_FColumn.ColumnName)
            End Get
            Set
                ' Arguments are evaluated before the call, so Me(column) still returns the value
                ' held before this assignment. SetField thus receives the old value, the new value
                ' and the column name, in that order.
                Me.SetField(Of String)(Me(Me.dt740_088.CompFam_FColumn), Value, Me.dt740_088.CompFam_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same accessor pattern as CompFam_F, bound to the CompG_F column. The getter and setter
        ''' must reference the same column object, or the property would read one cell and write
        ''' another.
        ''' </summary>
        Public Property CompG_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompG_FColumn), Me.dt740_088.CompG_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompG_FColumn), Value, Me.dt740_088.CompG_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompH_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompH_FColumn), Me.dt740_088.CompH_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompH_FColumn), Value, Me.dt740_088.CompH_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompL_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompL_FColumn), Me.dt740_088.CompL_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompL_FColumn), Value, Me.dt740_088.CompL_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CompLC_F is bound to its own column, CompLC_F, not to the CompL_F column above it. When
        ''' editing, check that each accessor uses the column named like the property, because
        ''' neighbouring names differ by a single letter.
        ''' </summary>
        Public Property CompLC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompLC_FColumn), Me.dt740_088.CompLC_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompLC_FColumn), Value, Me.dt740_088.CompLC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompM_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompM_FColumn), Me.dt740_088.CompM_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompM_FColumn), Value, Me.dt740_088.CompM_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompN_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompN_FColumn), Me.dt740_088.CompN_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompN_FColumn), Value, Me.dt740_088.CompN_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompNR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompNR_FColumn), Me.dt740_088.CompNR_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompNR_FColumn), Value, Me.dt740_088.CompNR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompP_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompP_FColumn), Me.dt740_088.CompP_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompP_FColumn), Value, Me.dt740_088.CompP_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompQ_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompQ_FColumn), Me.dt740_088.CompQ_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompQ_FColumn), Value, Me.dt740_088.CompQ_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompR_FColumn), Me.dt740_088.CompR_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompR_FColumn), Value, Me.dt740_088.CompR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompS_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompS_FColumn), Me.dt740_088.CompS_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompS_FColumn), Value, Me.dt740_088.CompS_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompT_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompT_FColumn), Me.dt740_088.CompT_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompT_FColumn), Value, Me.dt740_088.CompT_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompU_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompU_FColumn), Me.dt740_088.CompU_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompU_FColumn), Value, Me.dt740_088.CompU_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompV_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompV_FColumn), Me.dt740_088.CompV_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompV_FColumn), Value, Me.dt740_088.CompV_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompW_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompW_FColumn), Me.dt740_088.CompW_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompW_FColumn), Value, Me.dt740_088.CompW_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompX_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompX_FColumn), Me.dt740_088.CompX_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompX_FColumn), Value, Me.dt740_088.CompX_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From here the String columns use two-letter suffixes (CE, TR, LM, DI). The accessors are
        ''' otherwise identical to the single-letter ones, so the same get and set rules apply.
        ''' </summary>
        Public Property CompCE_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompCE_FColumn), Me.dt740_088.CompCE_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompCE_FColumn), Value, Me.dt740_088.CompCE_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompTR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompTR_FColumn), Me.dt740_088.CompTR_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompTR_FColumn), Value, Me.dt740_088.CompTR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompLM_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompLM_FColumn), Me.dt740_088.CompLM_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompLM_FColumn), Value, Me.dt740_088.CompLM_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last String property before the numeric block. Like the others, it relies on
        ''' GetFieldString for the read and on SetField(Of String) for the write.
        ''' </summary>
        Public Property CompDI_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompDI_FColumn), Me.dt740_088.CompDI_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompDI_FColumn), Value, Me.dt740_088.CompDI_FColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' First Short-typed property. Its getter uses GetFieldShort and its setter SetField(Of
        ''' String) becomes SetField(Of Short), so SetField receives a value already narrowed to a
        ''' 16-bit integer.
        ''' </summary>
        Public Property NumIntSTS() As Short
            Get
                ' The result is typed Short, so a caller always gets a value in -32768..32767.
                ' Whatever conversion is needed from the stored cell value is left to
                ' GetFieldShort.
                Return Me.GetFieldShort(Me(Me.dt740_088.NumIntSTSColumn), Me.dt740_088.NumIntSTSColumn.ColumnName)
            End Get
            Set
                ' With Option Strict Off a caller may assign an Integer or a Double here. VB
                ' converts it to Short before the setter body runs: 40000 raises
                ' OverflowException, and 2.5 rounds to 2 by banker's rounding (3.5 would give 4)
                ' before SetField sees it.
                Me.SetField(Of Short)(Me(Me.dt740_088.NumIntSTSColumn), Value, Me.dt740_088.NumIntSTSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' String and Short properties are not strictly grouped by type: TipoStampa, DisplaySt and
        ''' M740Impegno are Strings placed among the Short counters. When adding a column, copy the
        ''' accessor pair whose helper and type argument match that column's type.
        ''' </summary>
        Public Property TipoStampa() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.TipoStampaColumn), Me.dt740_088.TipoStampaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.TipoStampaColumn), Value, Me.dt740_088.TipoStampaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the String pattern: GetFieldString on read and SetField(Of String) on write,
        ''' each passed this column's own object and name.
        ''' </summary>
        Public Property DisplaySt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DisplayStColumn), Me.dt740_088.DisplayStColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.DisplayStColumn), Value, Me.dt740_088.DisplayStColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Also String-typed. Assigning a number to it compiles under Option Strict Off because VB
        ''' converts the number to its string form before SetField receives it.
        ''' </summary>
        Public Property M740Impegno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.M740ImpegnoColumn), Me.dt740_088.M740ImpegnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.M740ImpegnoColumn), Value, Me.dt740_088.M740ImpegnoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Back to the Short pattern. This getter and setter, and those of the numeric properties
        ''' below, all use GetFieldShort and SetField(Of Short) with the matching column.
        ''' </summary>
        Public Property NumBase() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumBaseColumn), Me.dt740_088.NumBaseColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumBaseColumn), Value, Me.dt740_088.NumBaseColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumTer() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumTerColumn), Me.dt740_088.NumTerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumTerColumn), Value, Me.dt740_088.NumTerColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumFab() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumFabColumn), Me.dt740_088.NumFabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumFabColumn), Value, Me.dt740_088.NumFabColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumC is bound to NumCColumn, while NumCR further down is bound to NumCRColumn. The names
        ''' share a prefix, but the two properties read and write different cells.
        ''' </summary>
        Public Property NumC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumCColumn), Me.dt740_088.NumCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumCColumn), Value, Me.dt740_088.NumCColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short pattern. Arithmetic on the returned value in callers, such as 32767 + 1
        ''' computed as Short, raises OverflowException rather than wrapping when VB's integer
        ''' overflow checks are enabled, as they are by default.
        ''' </summary>
        Public Property NumeroRighiC4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumeroRighiC4Column), Me.dt740_088.NumeroRighiC4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumeroRighiC4Column), Value, Me.dt740_088.NumeroRighiC4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Another Short counter; the accessors follow the pattern used by NumIntSTS.
        ''' </summary>
        Public Property NumFam() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumFamColumn), Me.dt740_088.NumFamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumFamColumn), Value, Me.dt740_088.NumFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumPColumn), Me.dt740_088.NumPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumPColumn), Value, Me.dt740_088.NumPColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short accessor shape as its neighbours, tied to NumVColumn for both the read and
        ''' the write.
        ''' </summary>
        Public Property NumV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumVColumn), Me.dt740_088.NumVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumVColumn), Value, Me.dt740_088.NumVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumCRColumn), Me.dt740_088.NumCRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumCRColumn), Value, Me.dt740_088.NumCRColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the NumDI column, separate from the CompDI_F String column above, even
        ''' though the suffixes match.
        ''' </summary>
        Public Property NumDI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumDIColumn), Me.dt740_088.NumDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumDIColumn), Value, Me.dt740_088.NumDIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This property and the next split one name into two columns: NumCR_IV_Ab and
        ''' NumCR_IV_Altri. Each has its own column object, so they are read and written
        ''' independently and neither is derived from the other.
        ''' </summary>
        Public Property NumCR_IV_Ab() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumCR_IV_AbColumn), Me.dt740_088.NumCR_IV_AbColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumCR_IV_AbColumn), Value, Me.dt740_088.NumCR_IV_AbColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Last property of the row type. It follows the Short pattern exactly, so any change to
        ''' how Short columns are read or written belongs in the base helpers rather than here.
        ''' </summary>
        Public Property NumCR_IV_Altri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumCR_IV_AltriColumn), Me.dt740_088.NumCR_IV_AltriColumn.ColumnName)
            End Get
            Set
                ' As in every setter, the cell's current value is fetched before SetField is
                ' called, so the base helper can compare or record it together with the new one.
                Me.SetField(Of Short)(Me(Me.dt740_088.NumCR_IV_AltriColumn), Value, Me.dt740_088.NumCR_IV_AltriColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

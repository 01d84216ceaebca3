' Exposes each column of a dt740_059 row as a typed property, so callers read and write fields by
' name instead of through an indexer and a cast. Every getter fetches the raw cell through the
' row's default indexer, keyed by the column object, and hands it with that column's name to a
' typed reader inherited from DataRowBase. Every setter hands the current cell, the new value and
' the column name to SetField. Decimal and Long columns each get a pair of properties: a
' read-write one that passes False as the reader's last argument, and a read-only overload that
' passes the caller's flag unchanged. No property keeps state of its own; every value lives in the
' row.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_059

    Inherits DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_059Row
        Inherits DataRowBase

        ''' <summary>
        ''' String columns are read with GetFieldString, which takes no flag, so unlike the Decimal
        ''' and Long columns below they have no read-only overload.
        ''' </summary>
        Public Property N6_ProDom() As String
            Get
                ' The column object is looked up through dt740_059 on each call, so the cell
                ' passed to the reader and the name passed with it always belong to the same
                ' column.
                Return GetFieldString(Me(dt740_059.N6_ProDomColumn), dt740_059.N6_ProDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField is given the cell's current content alongside the new value and the
                ' column name, and what it does with them is decided by SetField. The setter here
                ' adds no checks of its own.
                SetField(Me(dt740_059.N6_ProDomColumn), value, dt740_059.N6_ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property N6_IndDom() As String
            Get
                Return GetFieldString(Me(dt740_059.N6_IndDomColumn), dt740_059.N6_IndDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_059.N6_IndDomColumn), value, dt740_059.N6_IndDomColumn.ColumnName)
            End Set
        End Property

        Public Property N6_CapDom() As String
            Get
                Return GetFieldString(Me(dt740_059.N6_CapDomColumn), dt740_059.N6_CapDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_059.N6_CapDomColumn), value, dt740_059.N6_CapDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain access such as row.N6_Quota binds to this parameterless property, whose getter
        ''' fixes GetFieldDec's third argument at False.
        ''' </summary>
        Public Property N6_Quota() As Decimal
            Get
                Return GetFieldDec(Me(dt740_059.N6_QuotaColumn), dt740_059.N6_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Only the parameterless overload has a setter, because the flagged overload below
                ' is declared ReadOnly. Assigning through N6_Quota(True) therefore does not
                ' compile.
                SetField(Me(dt740_059.N6_QuotaColumn), value, dt740_059.N6_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the property above only by its parameter. row.N6_Quota(True)
        ''' routes True into GetFieldDec, while row.N6_Quota and row.N6_Quota(False) both make the
        ''' same call, GetFieldDec(cell, name, False), and so return the same value.
        ''' </summary>
        Public ReadOnly Property N6_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_059.N6_QuotaColumn), dt740_059.N6_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This has the same read-write plus flagged read-only pair as N6_Quota, bound to
        ''' N6_QuotaPerColumn, and both getters go through GetFieldDec.
        ''' </summary>
        Public Property N6_QuotaPer() As Decimal
            Get
                Return GetFieldDec(Me(dt740_059.N6_QuotaPerColumn), dt740_059.N6_QuotaPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_059.N6_QuotaPerColumn), value, dt740_059.N6_QuotaPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_059.N6_QuotaPerColumn), dt740_059.N6_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Short column is read with GetFieldShort, which takes no flag, so the property has a
        ''' single getter and no flagged overload.
        ''' </summary>
        Public Property N6_GGPer() As Short
            Get
                Return GetFieldShort(Me(dt740_059.N6_GGPerColumn), dt740_059.N6_GGPerColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_059.N6_GGPerColumn), value, dt740_059.N6_GGPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here on most numeric columns are Long and are read with GetFieldlong in the same
        ''' pair layout: plain access passes False, and the read-only overload forwards the caller's
        ''' flag.
        ''' </summary>
        Public Property N6_QuoImp() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoImpColumn), dt740_059.N6_QuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_QuoImpColumn), value, dt740_059.N6_QuoImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag's effect is defined entirely by GetFieldlong, since bolNegative is passed
        ''' straight through. row.N6_QuoImp(False) and row.N6_QuoImp make identical calls.
        ''' </summary>
        Public ReadOnly Property N6_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoImpColumn), dt740_059.N6_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_ReddEseZFU and the ReddEseZFU property further down are bound to separate column
        ''' objects, N6_ReddEseZFUColumn and ReddEseZFUColumn. Writing one through this class leaves
        ''' the other untouched.
        ''' </summary>
        Public Property N6_ReddEseZFU() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_ReddEseZFUColumn), dt740_059.N6_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_ReddEseZFUColumn), value, dt740_059.N6_ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_ReddEseZFUColumn), dt740_059.N6_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_QuoRit() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoRitColumn), dt740_059.N6_QuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_QuoRitColumn), value, dt740_059.N6_QuoRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoRitColumn), dt740_059.N6_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_QuoCre() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoCreColumn), dt740_059.N6_QuoCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_QuoCreColumn), value, dt740_059.N6_QuoCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoCreColumn), dt740_059.N6_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_UtiCreLim() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_UtiCreLimColumn), dt740_059.N6_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_UtiCreLimColumn), value, dt740_059.N6_UtiCreLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_UtiCreLimColumn), dt740_059.N6_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_EccImp() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_EccImpColumn), dt740_059.N6_EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_EccImpColumn), value, dt740_059.N6_EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_EccImpColumn), dt740_059.N6_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_AccVers() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_AccVersColumn), dt740_059.N6_AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_AccVersColumn), value, dt740_059.N6_AccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_AccVersColumn), dt740_059.N6_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Ires variants have their own column objects, and nothing here copies values between
        ''' N6_QuoImp and N6_QuoImp_Ires, so callers must set each one explicitly.
        ''' </summary>
        Public Property N6_QuoImp_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoImp_IresColumn), dt740_059.N6_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_QuoImp_IresColumn), value, dt740_059.N6_QuoImp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoImp_IresColumn), dt740_059.N6_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_QuoMin and N6_QuoMin_Ires repeat the N6_QuoImp layout, where each base column has an
        ''' _Ires sibling with its own column and its own pair of properties.
        ''' </summary>
        Public Property N6_QuoMin() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoMinColumn), dt740_059.N6_QuoMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_QuoMinColumn), value, dt740_059.N6_QuoMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoMinColumn), dt740_059.N6_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_QuoMin_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoMin_IresColumn), dt740_059.N6_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_QuoMin_IresColumn), value, dt740_059.N6_QuoMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_QuoMin_IresColumn), dt740_059.N6_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_DiCuiNoUti() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_DiCuiNoUtiColumn), dt740_059.N6_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_DiCuiNoUtiColumn), value, dt740_059.N6_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_DiCuiNoUtiColumn), dt740_059.N6_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N6_ACE reads N6_ACEColumn, while the ACE property below reads ACEColumn, so the two are
        ''' independent values on the same row.
        ''' </summary>
        Public Property N6_ACE() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_ACEColumn), dt740_059.N6_ACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_ACEColumn), value, dt740_059.N6_ACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_ACEColumn), dt740_059.N6_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_ImpContrEst() As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_ImpContrEstColumn), dt740_059.N6_ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.N6_ImpContrEstColumn), value, dt740_059.N6_ImpContrEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.N6_ImpContrEstColumn), dt740_059.N6_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerPart goes back to Decimal and GetFieldDec, so it keeps fractional digits that the
        ''' Long columns around it cannot hold.
        ''' </summary>
        Public Property PerPart() As Decimal
            Get
                Return GetFieldDec(Me(dt740_059.PerPartColumn), dt740_059.PerPartColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_059.PerPartColumn), value, dt740_059.PerPartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerPart(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_059.PerPartColumn), dt740_059.PerPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ACE follows the Long pair layout. Its flagged overload forwards bolNegative to
        ''' GetFieldlong exactly as the N6_ variants do.
        ''' </summary>
        Public Property ACE() As Long
            Get
                Return GetFieldlong(Me(dt740_059.ACEColumn), dt740_059.ACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.ACEColumn), value, dt740_059.ACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.ACEColumn), dt740_059.ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This reads ReddEseZFUColumn rather than the N6_ReddEseZFUColumn used earlier. Keep the
        ''' two column references distinct when editing either property.
        ''' </summary>
        Public Property ReddEseZFU() As Long
            Get
                Return GetFieldlong(Me(dt740_059.ReddEseZFUColumn), dt740_059.ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_059.ReddEseZFUColumn), value, dt740_059.ReddEseZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_059.ReddEseZFUColumn), dt740_059.ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Sys_ columns come after the data columns, and like the other String and Integer
        ''' columns each has a single read-write property with no flag.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_059.Sys_NumArcColumn), dt740_059.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_059.Sys_NumArcColumn), value, dt740_059.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is read with GetFieldInt and is a plain read-write Integer property. This
        ''' class places no guard on assigning it, so any restriction would have to come from
        ''' SetField.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_059.Sys_IdentityColumn), dt740_059.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt740_059.Sys_IdentityColumn), value, dt740_059.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' To add a column, add its column object reachable through dt740_059, then add a property
        ''' here that uses the matching typed reader. For a Decimal or Long column, also add the
        ''' flagged read-only overload that forwards bolNegative.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_059.Sys_NumDicColumn), dt740_059.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt740_059.Sys_NumDicColumn), value, dt740_059.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

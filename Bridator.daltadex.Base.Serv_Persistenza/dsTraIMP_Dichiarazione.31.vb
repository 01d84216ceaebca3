Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' This class declares IntPassFin only in the flagged, read-only form. An assignment such
        ''' as IntPassFin(True) = x does not compile, because the property is ReadOnly.
        ''' </summary>
        Public ReadOnly Property IntPassFin(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Me(column) uses the DataRow indexer, which reads the default version of the
                ' cell. On a deleted row, ADO.NET throws DeletedRowInaccessibleException before
                ' GetFieldDec is reached.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassFinColumn), Me.dtIMP_072.IntPassFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each field below comes as a pair: a parameterless read/write property and a ReadOnly
        ''' overload that takes bolNegative. VB picks the overload by argument count, so
        ''' row.IntPassFinCont reads and writes, while row.IntPassFinCont(True) can only read.
        ''' </summary>
        Public Property IntPassFinCont() As Decimal
            Get
                ' Passing False here makes the plain getter return exactly what
                ' IntPassFinCont(False) returns. The two stay equivalent only while this literal
                ' and the overload's forwarding both stay as they are.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassFinContColumn), Me.dtIMP_072.IntPassFinContColumn.ColumnName, False)
            End Get
            Set
                ' The cell and the column name both come from IntPassFinContColumn, so they always
                ' name the same column. When copying this line for another field, change both
                ' references together.
                MyBase.SetField(Me(Me.dtIMP_072.IntPassFinContColumn), Value, Me.dtIMP_072.IntPassFinContColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A value read with bolNegative True cannot be written back through this overload. Amounts
        ''' are stored only through the parameterless property.
        ''' </summary>
        Public ReadOnly Property IntPassFinCont(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag goes to GetFieldDec unchanged, so its effect is decided by the base
                ' class rather than here. IntPassFinCont(False) and the parameterless getter
                ' therefore make the same call on the same cell.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassFinContColumn), Me.dtIMP_072.IntPassFinContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' IntPassFinColl repeats the IntPassFinCont pattern against its own column. Each property
        ''' looks its column up through dtIMP_072 on every access instead of holding it in a field
        ''' of the row.
        ''' </summary>
        Public Property IntPassFinColl() As Decimal
            Get
                ' GetFieldDec gets the raw cell object read by the indexer plus the column's name
                ' as a string. It never receives the DataColumn itself.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassFinCollColumn), Me.dtIMP_072.IntPassFinCollColumn.ColumnName, False)
            End Get
            Set
                ' The setter also reads the current cell through the indexer before SetField runs.
                ' On a deleted row, the assignment therefore throws
                ' DeletedRowInaccessibleException just as the getter does, and SetField is never
                ' called.
                MyBase.SetField(Me(Me.dtIMP_072.IntPassFinCollColumn), Value, Me.dtIMP_072.IntPassFinCollColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The argument can be any Boolean expression, such as IntPassFinColl(someCondition). The
        ''' caller can then choose the flag at run time without switching between property names.
        ''' </summary>
        Public ReadOnly Property IntPassFinColl(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassFinCollColumn), Me.dtIMP_072.IntPassFinCollColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' IntPassFinControl and IntPassFinCont share a prefix but are bound to different columns.
        ''' Mixing the two names when editing one pair would read one column and write the other.
        ''' </summary>
        Public Property IntPassFinControl() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassFinControlColumn), Me.dtIMP_072.IntPassFinControlColumn.ColumnName, False)
            End Get
            Set
                ' If IntPassFinControlColumn is not a column of the table this row belongs to, the
                ' DataRow indexer throws ArgumentException before SetField is reached.
                MyBase.SetField(Me(Me.dtIMP_072.IntPassFinControlColumn), Value, Me.dtIMP_072.IntPassFinControlColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassFinControl(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassFinControlColumn), Me.dtIMP_072.IntPassFinControlColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassFinSott() As Decimal
            Get
                ' The getter and setter together name IntPassFinSottColumn four times. Keeping all
                ' four on the same column is what makes a value written by row.IntPassFinSott = x
                ' the one read back by row.IntPassFinSott.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassFinSottColumn), Me.dtIMP_072.IntPassFinSottColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.IntPassFinSottColumn), Value, Me.dtIMP_072.IntPassFinSottColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overloads differ only by parameter list. If the parameterless property were removed,
        ''' row.IntPassFinSott with no argument would stop resolving, because this overload requires
        ''' bolNegative.
        ''' </summary>
        Public ReadOnly Property IntPassFinSott(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassFinSottColumn), Me.dtIMP_072.IntPassFinSottColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A new amount field needs both members of the pair and a matching column accessor on
        ''' dtIMP_072. This class only reads that accessor; it does not create the column.
        ''' </summary>
        Public Property IntPassCanLeasing() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassCanLeasingColumn), Me.dtIMP_072.IntPassCanLeasingColumn.ColumnName, False)
            End Get
            Set
                ' Option Strict Off is set at the top of the file, so assigning a Double or a
                ' String to this Decimal property is converted implicitly at run time. A string
                ' that cannot be converted throws InvalidCastException before SetField runs.
                MyBase.SetField(Me(Me.dtIMP_072.IntPassCanLeasingColumn), Value, Me.dtIMP_072.IntPassCanLeasingColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassCanLeasing(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassCanLeasingColumn), Me.dtIMP_072.IntPassCanLeasingColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassImm() As Decimal
            Get
                ' Each call re-reads the cell through the indexer, and nothing is cached on the
                ' row object. A change made to the same cell through the DataTable or another
                ' reference to this row is seen on the next read.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassImmColumn), Me.dtIMP_072.IntPassImmColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.IntPassImmColumn), Value, Me.dtIMP_072.IntPassImmColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassImm(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntPassImmColumn), Me.dtIMP_072.IntPassImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' IntMoraPassSocBen and IntMoraPassSocSci have separate columns, differing only in their
        ''' suffix. Setting one leaves the other unchanged.
        ''' </summary>
        Public Property IntMoraPassSocBen() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntMoraPassSocBenColumn), Me.dtIMP_072.IntMoraPassSocBenColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.IntMoraPassSocBenColumn), Value, Me.dtIMP_072.IntMoraPassSocBenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntMoraPassSocBen(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Between BeginEdit and EndEdit, the indexer's default version is the proposed
                ' one. This getter then reflects the pending edit rather than the last committed
                ' value.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntMoraPassSocBenColumn), Me.dtIMP_072.IntMoraPassSocBenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntMoraPassSocSci() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntMoraPassSocSciColumn), Me.dtIMP_072.IntMoraPassSocSciColumn.ColumnName, False)
            End Get
            Set
                ' Assigning the same value twice still goes through SetField each time, because
                ' the setter does not compare Value with the current cell first.
                MyBase.SetField(Me(Me.dtIMP_072.IntMoraPassSocSciColumn), Value, Me.dtIMP_072.IntMoraPassSocSciColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntMoraPassSocSci(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Every getter in this class passes the column name as a plain string. Renaming a
                ' column on the table changes the text that GetFieldDec receives, with no change
                ' needed here.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntMoraPassSocSciColumn), Me.dtIMP_072.IntMoraPassSocSciColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' No code in this class derives this total from the other amounts. Callers assign it like
        ''' any other field, so it holds whatever was last set.
        ''' </summary>
        Public Property TotaleDetFinPass() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.TotaleDetFinPassColumn), Me.dtIMP_072.TotaleDetFinPassColumn.ColumnName, False)
            End Get
            Set
                ' The setter touches only TotaleDetFinPassColumn. After a detail amount such as
                ' IntPassImm changes from 100 to 150, this total keeps its previous value until a
                ' caller assigns it again.
                MyBase.SetField(Me(Me.dtIMP_072.TotaleDetFinPassColumn), Value, Me.dtIMP_072.TotaleDetFinPassColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotaleDetFinPass(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flagged read of the total follows the same rule as the detail amounts. If a
                ' caller compares it with a sum of detail fields, all of them should be read with
                ' the same bolNegative value.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.TotaleDetFinPassColumn), Me.dtIMP_072.TotaleDetFinPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like TotaleDetFinPass, this total is stored rather than computed anywhere in this row.
        ''' </summary>
        Public Property TotOneriPass() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.TotOneriPassColumn), Me.dtIMP_072.TotOneriPassColumn.ColumnName, False)
            End Get
            Set
                ' TotOneriPass is a column separate from Oneri and OneriAttivi. Writing any one of
                ' the three changes nothing in the other two.
                MyBase.SetField(Me(Me.dtIMP_072.TotOneriPassColumn), Value, Me.dtIMP_072.TotOneriPassColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotOneriPass(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.TotOneriPassColumn), Me.dtIMP_072.TotOneriPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OneriAttivi() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.OneriAttiviColumn), Me.dtIMP_072.OneriAttiviColumn.ColumnName, False)
            End Get
            Set
                ' SetField takes the value before the column name, while GetFieldDec takes the
                ' name second and the flag third. The argument order is not the same in the two
                ' base calls, so keep it in mind when copying lines between getter and setter.
                MyBase.SetField(Me(Me.dtIMP_072.OneriAttiviColumn), Value, Me.dtIMP_072.OneriAttiviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OneriAttivi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.OneriAttiviColumn), Me.dtIMP_072.OneriAttiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvAttiviPrec() As Decimal
            Get
                ' As with every getter here, the literal False passed to GetFieldDec is fixed.
                ' Only the overload below lets a caller choose the flag.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.ProvAttiviPrecColumn), Me.dtIMP_072.ProvAttiviPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.ProvAttiviPrecColumn), Value, Me.dtIMP_072.ProvAttiviPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvAttiviPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.ProvAttiviPrecColumn), Me.dtIMP_072.ProvAttiviPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntDed() As Decimal
            Get
                ' IntDed reads through the same GetFieldDec path as every other field. Any rule
                ' that base method applies to the raw cell holds for this column too, with no
                ' field-specific handling in this row class.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntDedColumn), Me.dtIMP_072.IntDedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.IntDedColumn), Value, Me.dtIMP_072.IntDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntDedColumn), Me.dtIMP_072.IntDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccIndedPrec() As Decimal
            Get
                ' If dtIMP_072 is not set when this getter runs, evaluating EccIndedPrecColumn on
                ' it throws NullReferenceException before the indexer or GetFieldDec is reached.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.EccIndedPrecColumn), Me.dtIMP_072.EccIndedPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.EccIndedPrecColumn), Value, Me.dtIMP_072.EccIndedPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccIndedPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.EccIndedPrecColumn), Me.dtIMP_072.EccIndedPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntOnePassSocBen() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntOnePassSocBenColumn), Me.dtIMP_072.IntOnePassSocBenColumn.ColumnName, False)
            End Get
            Set
                ' IntOnePassSocBen mirrors IntMoraPassSocBen above but is bound to
                ' IntOnePassSocBenColumn. Only the column accessor distinguishes the two.
                MyBase.SetField(Me(Me.dtIMP_072.IntOnePassSocBenColumn), Value, Me.dtIMP_072.IntOnePassSocBenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntOnePassSocBen(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntOnePassSocBenColumn), Me.dtIMP_072.IntOnePassSocBenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntOnePassSocSci() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntOnePassSocSciColumn), Me.dtIMP_072.IntOnePassSocSciColumn.ColumnName, False)
            End Get
            Set
                ' IntOnePassSocSci is written to its own column only. Setting it does not update
                ' any total such as TotOneriPass, which a caller must assign separately.
                MyBase.SetField(Me(Me.dtIMP_072.IntOnePassSocSciColumn), Value, Me.dtIMP_072.IntOnePassSocSciColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntOnePassSocSci(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.IntOnePassSocSciColumn), Me.dtIMP_072.IntOnePassSocSciColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriIntPassivi() As Decimal
            Get
                ' AltriIntPassivi is read with the fixed False flag, so two callers reading it
                ' through the parameterless property always go through the same GetFieldDec call.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.AltriIntPassiviColumn), Me.dtIMP_072.AltriIntPassiviColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AltriIntPassiviColumn), Value, Me.dtIMP_072.AltriIntPassiviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriIntPassivi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.AltriIntPassiviColumn), Me.dtIMP_072.AltriIntPassiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Oneri() As Decimal
            Get
                ' Oneri, OneriAttivi and TotOneriPass share a stem, but each getter names its own
                ' column accessor. Copying this line for a new field must replace both occurrences
                ' of OneriColumn.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.OneriColumn), Me.dtIMP_072.OneriColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.OneriColumn), Value, Me.dtIMP_072.OneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Oneri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.OneriColumn), Me.dtIMP_072.OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccRolEsPrec() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.EccRolEsPrecColumn), Me.dtIMP_072.EccRolEsPrecColumn.ColumnName, False)
            End Get
            Set
                ' The setter result depends only on Value and the column. No other property of
                ' this row is read or written while EccRolEsPrec is assigned.
                MyBase.SetField(Me(Me.dtIMP_072.EccRolEsPrecColumn), Value, Me.dtIMP_072.EccRolEsPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccRolEsPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.EccRolEsPrecColumn), Me.dtIMP_072.EccRolEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DiffValCostProd() As Decimal
            Get
                ' A Decimal holds this amount exactly within its range. With Option Strict Off,
                ' any conversion from another numeric type happens when the caller assigns the
                ' property, before this line runs.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.DiffValCostProdColumn), Me.dtIMP_072.DiffValCostProdColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.DiffValCostProdColumn), Value, Me.dtIMP_072.DiffValCostProdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiffValCostProd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.DiffValCostProdColumn), Me.dtIMP_072.DiffValCostProdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AmmImmobImm() As Decimal
            Get
                ' Like the other getters, this reads through Me(column). On a deleted row it
                ' throws before AmmImmobImm can return any value.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.AmmImmobImmColumn), Me.dtIMP_072.AmmImmobImmColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AmmImmobImmColumn), Value, Me.dtIMP_072.AmmImmobImmColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmImmobImm(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last flagged overload in the class. Each field shown here has both
                ' the parameterless read/write form and this read-only form that takes
                ' bolNegative.
                Return MyBase.GetFieldDec(Me(Me.dtIMP_072.AmmImmobImmColumn), Me.dtIMP_072.AmmImmobImmColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class

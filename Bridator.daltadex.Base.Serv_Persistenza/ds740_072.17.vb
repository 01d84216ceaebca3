Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Amounts are stored and returned as Int64. Each amount in this row has the same pair of
        ''' members: a read/write property and a read-only overload that takes bolNegative.
        ''' </summary>
        Public Property TotAccontoCeduto() As Int64


            Get
                ' The base class decides what an unset cell returns here; this property adds no
                ' default of its own.
                Return MyBase.GetFieldlong(dt740_072.TotAccontoCedutoColumn)
            End Get
            Set(ByVal value As Int64)
                ' SetField takes the value first and the column second, which is the reverse of
                ' the getter's argument order.
                MyBase.SetField(value, dt740_072.TotAccontoCedutoColumn)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload shares the column of the property above. It only adds the
        ''' bolNegative argument for the base getter, which decides how the sign is applied. It has
        ''' no setter, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property TotAccontoCeduto(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.TotAccontoCedutoColumn, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' The getter, the setter and the bolNegative overload below all name
        ''' SpNewCostEsPrecColumn. If one of the three pointed at another column, a value written
        ''' here would be read back from a different cell, so keep the three together when editing
        ''' or copying this block.
        ''' </summary>
        Public Property SpNewCostEsPrec() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.SpNewCostEsPrecColumn)
            End Get
            Set(ByVal value As Int64)
                ' No range check happens here. Any Int64, including zero and negative numbers,
                ' reaches SetField as given, so any limit on this amount has to be enforced by the
                ' caller or the base class.
                MyBase.SetField(value, dt740_072.SpNewCostEsPrecColumn)
            End Set
        End Property
        ''' <summary>
        ''' Both members are named SpNewCostEsPrec, and VB picks between them by argument count.
        ''' SpNewCostEsPrec() binds to the read/write property above, and SpNewCostEsPrec(True)
        ''' binds to this read-only one.
        ''' </summary>
        Public ReadOnly Property SpNewCostEsPrec(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.SpNewCostEsPrecColumn, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' SpNewCostEsCorr uses the same three-member layout as SpNewCostEsPrec but has its own
        ''' column, so writing one of the two never changes the other.
        ''' </summary>
        Public Property SpNewCostEsCorr() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.SpNewCostEsCorrColumn)
            End Get
            Set(ByVal value As Int64)
                ' The row keeps no field of its own. After this write, the next read of
                ' SpNewCostEsCorr goes back to the base class and sees whatever SetField stored.
                MyBase.SetField(value, dt740_072.SpNewCostEsCorrColumn)
            End Set
        End Property
        Public ReadOnly Property SpNewCostEsCorr(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.SpNewCostEsCorrColumn, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' SpNewCostImpDed is an independent column. Nothing in this row derives it from the other
        ''' SpNewCost amounts or checks it against them, so any sum rule among them has to be
        ''' applied by the code that fills the row.
        ''' </summary>
        Public Property SpNewCostImpDed() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.SpNewCostImpDedColumn)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.SpNewCostImpDedColumn)
            End Set
        End Property
        Public ReadOnly Property SpNewCostImpDed(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.SpNewCostImpDedColumn, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' SpNewCostResiduo is stored, not computed. Setting SpNewCostEsPrec, SpNewCostEsCorr or
        ''' SpNewCostImpDed leaves it as it was, because this row does no recalculation.
        ''' </summary>
        Public Property SpNewCostResiduo() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.SpNewCostResiduoColumn)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.SpNewCostResiduoColumn)
            End Set
        End Property
        Public ReadOnly Property SpNewCostResiduo(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.SpNewCostResiduoColumn, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Each C1/C2 pair is two independent columns. Nothing in this row adds, compares or copies
        ''' one into the other, so the code that sets them has to keep any relation between them.
        ''' </summary>
        Public Property CR_AmmCompC1() As Int64

            Get
                ' The value comes straight from its column with no arithmetic in this row. An
                ' Int64 holds up to 9,223,372,036,854,775,807, so large amounts fit without
                ' overflow here.
                Return MyBase.GetFieldlong(dt740_072.CR_AmmCompC1Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_AmmCompC1Column)
            End Set
        End Property
        Public ReadOnly Property CR_AmmCompC1(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_AmmCompC1Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' CR_AmmCompC2 has no _Flag member, unlike CR_PerditeC2, CR_SvalC2, CR_RisFinC2 and
        ''' CR_ValoreC2. Code that walks the C2 amounts cannot assume each one has a flag beside it.
        ''' </summary>
        Public Property CR_AmmCompC2() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_AmmCompC2Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_AmmCompC2Column)
            End Set
        End Property
        Public ReadOnly Property CR_AmmCompC2(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_AmmCompC2Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Flag fields are Int16 and are read with GetFieldShort, not GetFieldlong. Each flag comes
        ''' just before the amount of the same name but has its own column, so setting the amount
        ''' never changes the flag, and setting the flag never changes the amount.
        ''' </summary>
        Public Property CR_PerditeC1_Flag() As Int16

            Get
                ' The row gives the flag no meaning of its own. Any Int16 from -32768 to 32767 is
                ' read back as stored, and no member here tests it.
                Return MyBase.GetFieldShort(dt740_072.CR_PerditeC1_FlagColumn)
            End Get
            Set(ByVal value As Int16)
                ' The setter takes Int16. A caller compiled with Option Strict Off that assigns an
                ' Integer such as 40000 gets an OverflowException during the implicit conversion,
                ' before SetField is reached.
                MyBase.SetField(value, dt740_072.CR_PerditeC1_FlagColumn)
            End Set
        End Property

        ''' <summary>
        ''' Both readers of CR_PerditeC1 ignore CR_PerditeC1_Flag, so the amount is returned
        ''' whatever the flag holds, zero included.
        ''' </summary>
        Public Property CR_PerditeC1() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_PerditeC1Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_PerditeC1Column)
            End Set
        End Property
        Public ReadOnly Property CR_PerditeC1(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_PerditeC1Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' CR_PerditeC2_Flag is separate from CR_PerditeC1_Flag. Setting the C1 flag leaves this
        ''' one as it was, and the reverse also holds.
        ''' </summary>
        Public Property CR_PerditeC2_Flag() As Int16

            Get
                Return MyBase.GetFieldShort(dt740_072.CR_PerditeC2_FlagColumn)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(value, dt740_072.CR_PerditeC2_FlagColumn)
            End Set
        End Property

        Public Property CR_PerditeC2() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_PerditeC2Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_PerditeC2Column)
            End Set
        End Property
        Public ReadOnly Property CR_PerditeC2(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_PerditeC2Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' CR_DifferC1 and CR_DifferC2 have no flag columns, so their two amounts are the only
        ''' state this row keeps for them.
        ''' </summary>
        Public Property CR_DifferC1() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_DifferC1Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_DifferC1Column)
            End Set
        End Property
        Public ReadOnly Property CR_DifferC1(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_DifferC1Column, bolNegative)
            End Get

        End Property

        Public Property CR_DifferC2() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_DifferC2Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_DifferC2Column)
            End Set
        End Property
        Public ReadOnly Property CR_DifferC2(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_DifferC2Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' In the CR_Sval pair only C2 has a flag. CR_SvalC1 is a plain amount with just its two
        ''' readers and one setter.
        ''' </summary>
        Public Property CR_SvalC1() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_SvalC1Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_SvalC1Column)
            End Set
        End Property
        Public ReadOnly Property CR_SvalC1(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_SvalC1Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' This name ends in lowercase _flag, unlike CR_PerditeC1_Flag. VB identifiers are
        ''' case-insensitive, so callers may write either case, and a second property differing only
        ''' in that case would clash with this one.
        ''' </summary>
        Public Property CR_SvalC2_flag() As Int16

            Get
                Return MyBase.GetFieldShort(dt740_072.CR_SvalC2_flagColumn)
            End Get
            Set(ByVal value As Int16)
                ' The same Int16 conversion rule as the other flag setters applies here. A value
                ' outside -32768 to 32767 fails before the column is touched.
                MyBase.SetField(value, dt740_072.CR_SvalC2_flagColumn)
            End Set
        End Property

        Public Property CR_SvalC2() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_SvalC2Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_SvalC2Column)
            End Set
        End Property
        Public ReadOnly Property CR_SvalC2(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_SvalC2Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' CR_RivCreC1 has no C2 counterpart, so it is the only C1 amount in this row without a
        ''' matching C2 member.
        ''' </summary>
        Public Property CR_RivCreC1() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_RivCreC1Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_RivCreC1Column)
            End Set
        End Property
        Public ReadOnly Property CR_RivCreC1(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_RivCreC1Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' CR_RisFinC1 has no flag. The flag that follows belongs to CR_RisFinC2 only.
        ''' </summary>
        Public Property CR_RisFinC1() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_RisFinC1Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_RisFinC1Column)
            End Set
        End Property
        Public ReadOnly Property CR_RisFinC1(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_RisFinC1Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' This flag also uses the lowercase _flag suffix, and it is stored in its own column apart
        ''' from CR_RisFinC1 and CR_RisFinC2.
        ''' </summary>
        Public Property CR_RisFinC2_flag() As Int16

            Get
                Return MyBase.GetFieldShort(dt740_072.CR_RisFinC2_flagColumn)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(value, dt740_072.CR_RisFinC2_flagColumn)
            End Set
        End Property

        ''' <summary>
        ''' Writing CR_RisFinC2 leaves CR_RisFinC2_flag as it was. A caller that changes the amount
        ''' and wants the flag to match has to set both.
        ''' </summary>
        Public Property CR_RisFinC2() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_RisFinC2Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_RisFinC2Column)
            End Set
        End Property
        Public ReadOnly Property CR_RisFinC2(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_RisFinC2Column, bolNegative)
            End Get

        End Property

        Public Property CR_ValoreC1() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_ValoreC1Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_ValoreC1Column)
            End Set
        End Property
        Public ReadOnly Property CR_ValoreC1(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_ValoreC1Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' CR_ValoreC2_Flag is written independently of CR_ValoreC1 and CR_ValoreC2. Nothing here
        ''' sets it when either amount changes.
        ''' </summary>
        Public Property CR_ValoreC2_Flag() As Int16

            Get
                Return MyBase.GetFieldShort(dt740_072.CR_ValoreC2_FlagColumn)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(value, dt740_072.CR_ValoreC2_FlagColumn)
            End Set
        End Property

        ''' <summary>
        ''' CR_ValoreC2 is the last amount with both a flag and a bolNegative reader. After it, the
        ''' layout changes for PerditaCrediti_Bil.
        ''' </summary>
        Public Property CR_ValoreC2() As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_ValoreC2Column)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(value, dt740_072.CR_ValoreC2Column)
            End Set
        End Property
        Public ReadOnly Property CR_ValoreC2(ByVal bolNegative As Boolean) As Int64

            Get
                Return MyBase.GetFieldlong(dt740_072.CR_ValoreC2Column, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' This amount has only the parameterless property. No bolNegative overload is defined for
        ''' it in this row.
        ''' </summary>
        Public Property PerditaCrediti_Bil() As Int64

            Get
                ' A call such as PerditaCrediti_Bil(True) has no matching overload here. Code that
                ' uses the bolNegative form across every amount has to treat this one separately.
                Return MyBase.GetFieldlong(dt740_072.PerditaCrediti_BilColumn)
            End Get
            Set(ByVal value As Int64)
                ' It is written through the same SetField path as the other amounts, so the
                ' base-class storage rules apply to it even without the bolNegative reader.
                MyBase.SetField(value, dt740_072.PerditaCrediti_BilColumn)
            End Set
        End Property

    End Class


End Class

' Typed properties over one data-row class let callers read and write the columns of the dt740_620
' table by name instead of through the row indexer. Each getter takes the column object from the
' row's dt740_620 reference, reads the cell through the DataRow indexer, and hands that value and
' the column's name to a typed read helper of DataRowBase. Each setter hands the cell's present
' value, the new value and the name to SetField. Each Long column also has a read-only overload
' taking bolNegative, which calls the same helper with the caller's flag, while the plain getter
' always passes False.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_620
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_620Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Text column read through GetFieldString. Unlike the Long properties, the String, Short
        ''' and Integer properties have no bolNegative overload, so each of them has only one way to
        ''' be read.
        ''' </summary>
        Public Property C16_BarTasssost As String
            Get
                ' The column comes from dt740_620, so the row must belong to the table that owns
                ' that column. The DataRow indexer throws ArgumentException for a column of
                ' another table, and reading a deleted row's current value throws
                ' DeletedRowInaccessibleException.
                Dim column As DataColumn = Me.dt740_620.C16_BarTasssostColumn
                ' Me(column) is evaluated before GetFieldString runs, so the helper gets the raw
                ' cell value, which may be DBNull, rather than the column itself. The name is
                ' passed separately, and both arguments refer to the same column.
                Return MyBase.GetFieldString(Me(column), Me.dt740_620.C16_BarTasssostColumn.ColumnName)
            End Get
            Set
                ' The setter looks up the column the same way as the getter, so get and set on one
                ' property always address the same cell.
                Dim column As DataColumn = Me.dt740_620.C16_BarTasssostColumn
                ' SetField receives three arguments in this order: the present cell value, the new
                ' Value and the column name. This property adds no conversion or null handling of
                ' its own, so whatever happens to the stored value is decided inside SetField.
                MyBase.SetField(Me(column), Value, Me.dt740_620.C16_BarTasssostColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as C16_BarTasssost, but on its own column, so writing one of these two text
        ''' properties never changes the other.
        ''' </summary>
        Public Property C16_BarAssReq As String
            Get
                Dim column As DataColumn = Me.dt740_620.C16_BarAssReqColumn
                ' As with every getter here, the column is named twice, once through the local and
                ' once through the table reference. If the column is renamed, both references must
                ' be changed together.
                Return MyBase.GetFieldString(Me(column), Me.dt740_620.C16_BarAssReqColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C16_BarAssReqColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C16_BarAssReqColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The plain property and the indexed C16SommeAssTO(bolNegative) below read the same cell,
        ''' and VB chooses between them by argument count. So row.C16SommeAssTO and
        ''' row.C16SommeAssTO(False) give the same result by construction.
        ''' </summary>
        Public Property C16SommeAssTO As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16SommeAssTOColumn
                ' The literal False fixes the flag that callers can set freely through the
                ' overload. Changing it here would change the value every plain read of this
                ' column returns.
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16SommeAssTOColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C16SommeAssTOColumn
                ' Writes to this column go only through this setter, because the bolNegative
                ' overload is read-only. Value is passed on as given, and this class does no sign
                ' handling on writes.
                MyBase.SetField(Me(column), Value, Me.dt740_620.C16SommeAssTOColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload for callers who need GetFieldlong's other flag setting, for example
        ''' row.C16SommeAssTO(True). It has no setter, so assigning through it does not compile.
        ''' </summary>
        Public ReadOnly Property C16SommeAssTO(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16SommeAssTOColumn
                ' Identical to the plain getter except that bolNegative replaces the fixed False.
                ' Any difference between the two results therefore comes only from GetFieldlong.
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16SommeAssTOColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same plain-plus-overload pair as C16SommeAssTO. Code written against either form of a
        ''' Long column expects both members to exist.
        ''' </summary>
        Public Property C16ImpSosDeb As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16ImpSosDebColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16ImpSosDebColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C16ImpSosDebColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C16ImpSosDebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C16ImpSosDeb(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16ImpSosDebColumn
                ' Reads the same cell as C16ImpSosDeb, differing only in the flag passed to
                ' GetFieldlong.
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16ImpSosDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Another Long pair built the same way. Its getter and setter both go through
        ''' C16EccImpColumn, so they can never drift to different cells.
        ''' </summary>
        Public Property C16EccImp As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16EccImpColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16EccImpColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C16EccImpColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C16EccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C16EccImp(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16EccImpColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no flag, so this column has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property NumInsUltRighiC16 As Short
            Get
                Dim column As DataColumn = Me.dt740_620.NumInsUltRighiC16Column
                Return MyBase.GetFieldShort(Me(column), Me.dt740_620.NumInsUltRighiC16Column.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.NumInsUltRighiC16Column
                ' Value is Short, so assigning from an Integer or Long needs a narrowing
                ' conversion. That conversion throws OverflowException for numbers outside -32768
                ' to 32767.
                MyBase.SetField(Me(column), Value, Me.dt740_620.NumInsUltRighiC16Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ReddLavSport further down uses its own column, ReddLavSportColumn. These two properties
        ''' never share a cell, and writing one leaves the other unchanged.
        ''' </summary>
        Public Property C5_LavSport As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C5_LavSportColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C5_LavSportColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C5_LavSportColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C5_LavSportColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C5_LavSport(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C5_LavSportColumn
                ' Same flag pass-through as the other overloads: bolNegative goes unchanged to
                ' GetFieldlong along with the raw C5_LavSport cell.
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C5_LavSportColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C16TotReddSettTurColumn. It behaves exactly like C16SommeAssTO, with False
        ''' fixed in the plain getter.
        ''' </summary>
        Public Property C16TotReddSettTur As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16TotReddSettTurColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16TotReddSettTurColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C16TotReddSettTurColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C16TotReddSettTurColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C16TotReddSettTur(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16TotReddSettTurColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16TotReddSettTurColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C16TotTassOrdColumn. Reads go through GetFieldlong and writes through
        ''' SetField, as for every Long column in this class.
        ''' </summary>
        Public Property C16TotTassOrd As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16TotTassOrdColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16TotTassOrdColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C16TotTassOrdColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C16TotTassOrdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C16TotTassOrd(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16TotTassOrdColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16TotTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C16TotImpSostColumn. The setter stores Value as given, so reading it back
        ''' through the overload may differ only by what GetFieldlong does with the flag.
        ''' </summary>
        Public Property C16TotImpSost As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16TotImpSostColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16TotImpSostColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C16TotImpSostColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C16TotImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C16TotImpSost(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16TotImpSostColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16TotImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C16TotRitImpSostColumn, built the same way as the C16 totals above it.
        ''' </summary>
        Public Property C16TotRitImpSost As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16TotRitImpSostColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16TotRitImpSostColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C16TotRitImpSostColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C16TotRitImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C16TotRitImpSost(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C16TotRitImpSostColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C16TotRitImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second Short column, separate from NumInsUltRighiC16, with the same GetFieldShort read
        ''' and the same Short range on writes.
        ''' </summary>
        Public Property NumInsUltRighiC17 As Short
            Get
                Dim column As DataColumn = Me.dt740_620.NumInsUltRighiC17Column
                Return MyBase.GetFieldShort(Me(column), Me.dt740_620.NumInsUltRighiC17Column.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.NumInsUltRighiC17Column
                MyBase.SetField(Me(column), Value, Me.dt740_620.NumInsUltRighiC17Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' First of the C17 Long pairs. From here to BaseImpSost every Long property keeps the
        ''' plain-getter-passes-False rule and has a read-only bolNegative twin.
        ''' </summary>
        Public Property C17MaggReddImp As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17MaggReddImpColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17MaggReddImpColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C17MaggReddImpColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C17MaggReddImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C17MaggReddImp(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17MaggReddImpColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17MaggReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C17RiduzReddImpColumn. It is independent of C17MaggReddImp, since each
        ''' reads and writes only its own column.
        ''' </summary>
        Public Property C17RiduzReddImp As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17RiduzReddImpColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17RiduzReddImpColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C17RiduzReddImpColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C17RiduzReddImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C17RiduzReddImp(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17RiduzReddImpColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17RiduzReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C17TotBenefBaseColumn, following the same read and write path as the other
        ''' C17 columns.
        ''' </summary>
        Public Property C17TotBenefBase As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotBenefBaseColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotBenefBaseColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C17TotBenefBaseColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C17TotBenefBaseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C17TotBenefBase(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotBenefBaseColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotBenefBaseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C17TotBenefInfMilColumn. It is kept apart from C17TotBenefSupMil below, and
        ''' nothing in this class keeps the two in step.
        ''' </summary>
        Public Property C17TotBenefInfMil As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotBenefInfMilColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotBenefInfMilColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C17TotBenefInfMilColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C17TotBenefInfMilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C17TotBenefInfMil(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotBenefInfMilColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotBenefInfMilColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C17TotBenefSupMilColumn. Any rule linking it to other columns would have to
        ''' be enforced by callers, because these accessors only move single values.
        ''' </summary>
        Public Property C17TotBenefSupMil As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotBenefSupMilColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotBenefSupMilColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C17TotBenefSupMilColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C17TotBenefSupMilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C17TotBenefSupMil(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotBenefSupMilColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotBenefSupMilColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C17TotFiglCarColumn. It does not read or update C17TotFiglCarInf2Mil.
        ''' </summary>
        Public Property C17TotFiglCar As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotFiglCarColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotFiglCarColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C17TotFiglCarColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C17TotFiglCarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C17TotFiglCar(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotFiglCarColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotFiglCarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on C17TotFiglCarInf2MilColumn. Setting it leaves C17TotFiglCar unchanged, and
        ''' the reverse is also true.
        ''' </summary>
        Public Property C17TotFiglCarInf2Mil As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotFiglCarInf2MilColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotFiglCarInf2MilColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.C17TotFiglCarInf2MilColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.C17TotFiglCarInf2MilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C17TotFiglCarInf2Mil(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.C17TotFiglCarInf2MilColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.C17TotFiglCarInf2MilColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair on ReddLavSportColumn, distinct from C5_LavSport, which reads
        ''' C5_LavSportColumn.
        ''' </summary>
        Public Property ReddLavSport As Long
            Get
                Dim column As DataColumn = Me.dt740_620.ReddLavSportColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.ReddLavSportColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.ReddLavSportColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.ReddLavSportColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddLavSport(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.ReddLavSportColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.ReddLavSportColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last Long pair in the class. BaseImpSost and BaseImpSost(bolNegative) read one cell, and
        ''' only the plain form can be assigned.
        ''' </summary>
        Public Property BaseImpSost As Long
            Get
                Dim column As DataColumn = Me.dt740_620.BaseImpSostColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.BaseImpSostColumn.ColumnName, False)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.BaseImpSostColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.BaseImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BaseImpSost(bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = Me.dt740_620.BaseImpSostColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_620.BaseImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Text column read through GetFieldString like the two C16 text columns, with no overload.
        ''' </summary>
        Public Property Sys_NumArc As String
            Get
                Dim column As DataColumn = Me.dt740_620.Sys_NumArcColumn
                Return MyBase.GetFieldString(Me(column), Me.dt740_620.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.Sys_NumArcColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column read through GetFieldInt, which takes no flag. Nothing in this property
        ''' stops a caller from assigning it, since the setter passes any Integer straight to
        ''' SetField.
        ''' </summary>
        Public Property Sys_Identity As Integer
            Get
                Dim column As DataColumn = Me.dt740_620.Sys_IdentityColumn
                Return MyBase.GetFieldInt(Me(column), Me.dt740_620.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.Sys_IdentityColumn
                MyBase.SetField(Me(column), Value, Me.dt740_620.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column with the same GetFieldInt and SetField path as Sys_Identity, but on its
        ''' own column.
        ''' </summary>
        Public Property Sys_NumDic As Integer
            Get
                Dim column As DataColumn = Me.dt740_620.Sys_NumDicColumn
                Return MyBase.GetFieldInt(Me(column), Me.dt740_620.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Dim column As DataColumn = Me.dt740_620.Sys_NumDicColumn
                ' This is the last setter in the row class. Like all the others, it relies on the
                ' row belonging to the table that owns Sys_NumDicColumn.
                MyBase.SetField(Me(column), Value, Me.dt740_620.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

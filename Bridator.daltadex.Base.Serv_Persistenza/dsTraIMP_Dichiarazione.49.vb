Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_088Row
        Inherits DataRowBase

        Public Property C_Terreni() As String
            Get
                ' The column name passed alongside the value is taken from the column object
                ' rather than written as a literal. Renaming the column in the table therefore
                ' keeps the name handed to the base helper in step. A hard-coded string in a
                ' copied accessor would not follow the rename.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_TerreniColumn), dtIMP_088.C_TerreniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The arguments are evaluated left to right, so MyBase.Item reads the cell before
                ' SetField is entered. SetField therefore receives the cell's value from before
                ' this assignment, next to the new value and the column name.
                MyBase.SetField(MyBase.Item(dtIMP_088.C_TerreniColumn), value, dtIMP_088.C_TerreniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_Fabbricati follows the same steps as C_Terreni and differs only in the column object
        ''' it passes. A change to how one of the pair reads or writes is not carried over to the
        ''' other by anything in this class.
        ''' </summary>
        Public Property C_Fabbricati() As String
            Get
                ' A call through MyBase always binds to the base class member. If another partial
                ' file of this row declared its own GetFieldString or Item, these accessors would
                ' still use the inherited ones, unlike accessors that call through Me.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_FabbricatiColumn), dtIMP_088.C_FabbricatiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter passes the caller's string along unchanged. An empty string, Nothing
                ' and text with leading or trailing spaces all reach SetField as given, and this
                ' property never trims or rejects any of them.
                MyBase.SetField(MyBase.Item(dtIMP_088.C_FabbricatiColumn), value, dtIMP_088.C_FabbricatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_OldTerreni and C_OldFabbricati are separate columns from C_Terreni and C_Fabbricati.
        ''' Writing a current value never updates its Old counterpart, and the reverse is also true.
        ''' </summary>
        Public Property C_OldTerreni() As String
            Get
                ' The getter reads only the C_OldTerreni column object. The result is whatever is
                ' stored in that column, not an earlier version of C_Terreni, because MyBase.Item
                ' with a column and no version argument returns the Current value.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldTerreniColumn), dtIMP_088.C_OldTerreniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The same cell is read twice on a write: once here as the old value, and again by
                ' whatever SetField does with it. Only the column named in this call is involved.
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldTerreniColumn), value, dtIMP_088.C_OldTerreniColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldFabbricati() As String
            Get
                ' This getter has the same shape as C_OldTerreni. It reads the Current value of
                ' its own column and hands the column's name to GetFieldString as the second
                ' argument.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldFabbricatiColumn), dtIMP_088.C_OldFabbricatiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldFabbricatiColumn), value, dtIMP_088.C_OldFabbricatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Yes, No and UnNec answers are three independent string columns. Nothing in this row
        ''' keeps them mutually exclusive, so setting one leaves the other two exactly as they were.
        ''' </summary>
        Public Property ChkLst_GetImmoYes() As String
            Get
                ' Nothing here combines the three checklist answers. A caller that needs one
                ' answer has to read all three properties and decide which one wins when more than
                ' one is filled in.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_GetImmoYesColumn), dtIMP_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.ChkLst_GetImmoYesColumn), value, dtIMP_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_GetImmoNo() As String
            Get
                ' The No answer is read from its own column. Its result does not depend on what
                ' ChkLst_GetImmoYes or ChkLst_GetImmoUnNec currently hold.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_GetImmoNoColumn), dtIMP_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.ChkLst_GetImmoNoColumn), value, dtIMP_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_GetImmoUnNec() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_GetImmoUnNecColumn), dtIMP_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing UnNec leaves the Yes and No columns untouched. To record a single
                ' answer, a caller has to set all three properties, and each write is a separate
                ' SetField call on a separate column.
                MyBase.SetField(MyBase.Item(dtIMP_088.ChkLst_GetImmoUnNecColumn), value, dtIMP_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler14, Filler15 and Filler24 to Filler26 go through GetFieldShort, while the other
        ''' fillers go through GetFieldString. The helper, the property type and the column's data
        ''' type have to change together. With Option Strict Off, a mismatch still compiles and only
        ''' shows up at run time, when a stored value cannot be narrowed to a Short.
        ''' </summary>
        Public Property Filler14() As Short
            Get
                ' With Option Strict Off, any narrowing from the helper's return type to Short
                ' happens implicitly on return. A value that does not fit fails here, in the
                ' getter, and not when it was stored.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_088.Filler14Column), dtIMP_088.Filler14Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Here value is already a Short, so its range was checked at the caller's
                ' assignment. Passing it to SetField only widens it, and widening loses nothing.
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler14Column), value, dtIMP_088.Filler14Column.ColumnName)
            End Set
        End Property

        Public Property Filler15() As Short
            Get
                ' Filler15 reads its column through GetFieldShort, like Filler14. A column of a
                ' different data type would surface only at run time, because Option Strict Off
                ' lets the mismatch compile.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_088.Filler15Column), dtIMP_088.Filler15Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler15Column), value, dtIMP_088.Filler15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler16 and Filler17 switch to string columns right after two Short ones, so a filler's
        ''' number says nothing about its type. Check which getter it uses before assigning a value.
        ''' </summary>
        Public Property Filler16() As String
            Get
                ' Under Option Strict Off, assigning a number to this String property compiles and
                ' converts the number to its text first. For example, the Integer 7 arrives at
                ' SetField as the string "7".
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler16Column), dtIMP_088.Filler16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string goes to SetField without any length check. Any limit on the column's
                ' size is left to the table or to SetField, not to this property.
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler16Column), value, dtIMP_088.Filler16Column.ColumnName)
            End Set
        End Property

        Public Property Filler17() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler17Column), dtIMP_088.Filler17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler17Column), value, dtIMP_088.Filler17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The eight R_Qua properties each map to a separate string column. Like the other string
        ''' accessors, they pass text through unparsed, so any numeric use must parse the value
        ''' outside this row.
        ''' </summary>
        Public Property R_QuaTR() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_QuaTRColumn), dtIMP_088.R_QuaTRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.R_QuaTRColumn), value, dtIMP_088.R_QuaTRColumn.ColumnName)
            End Set
        End Property

        Public Property R_QuaRK() As String
            Get
                ' R_QuaRK reads its own column only. No R_Qua value is derived from another R_Qua
                ' value or from a C_Qua value in this class.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_QuaRKColumn), dtIMP_088.R_QuaRKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.R_QuaRKColumn), value, dtIMP_088.R_QuaRKColumn.ColumnName)
            End Set
        End Property

        Public Property R_QuaRU() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_QuaRUColumn), dtIMP_088.R_QuaRUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.R_QuaRUColumn), value, dtIMP_088.R_QuaRUColumn.ColumnName)
            End Set
        End Property

        Public Property R_QuaCE() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_QuaCEColumn), dtIMP_088.R_QuaCEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter writes only R_QuaCE. When a caller changes several R_Qua values, each
                ' assignment makes its own SetField call, so a failure partway leaves the earlier
                ' columns already written.
                MyBase.SetField(MyBase.Item(dtIMP_088.R_QuaCEColumn), value, dtIMP_088.R_QuaCEColumn.ColumnName)
            End Set
        End Property

        Public Property R_QuaRH() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_QuaRHColumn), dtIMP_088.R_QuaRHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.R_QuaRHColumn), value, dtIMP_088.R_QuaRHColumn.ColumnName)
            End Set
        End Property

        Public Property R_QuaRL() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_QuaRLColumn), dtIMP_088.R_QuaRLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.R_QuaRLColumn), value, dtIMP_088.R_QuaRLColumn.ColumnName)
            End Set
        End Property

        Public Property R_QuaRT() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_QuaRTColumn), dtIMP_088.R_QuaRTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.R_QuaRTColumn), value, dtIMP_088.R_QuaRTColumn.ColumnName)
            End Set
        End Property

        Public Property R_QuaRJ() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_QuaRJColumn), dtIMP_088.R_QuaRJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' R_QuaRJ is the last of the R_Qua group, and C_QuaRJ ends the matching C_Qua
                ' group further down.
                MyBase.SetField(MyBase.Item(dtIMP_088.R_QuaRJColumn), value, dtIMP_088.R_QuaRJColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The C_Qua properties repeat the R_Qua suffixes TR, RK, RU, CE, RH, RL, RT and RJ in the
        ''' same order. A suffix added to or dropped from one set but not the other leaves a column
        ''' with no counterpart.
        ''' </summary>
        Public Property C_QuaTR() As String
            Get
                ' C_QuaTR is tied to R_QuaTR only by its suffix. Neither setter copies, checks or
                ' compares the other column.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_QuaTRColumn), dtIMP_088.C_QuaTRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.C_QuaTRColumn), value, dtIMP_088.C_QuaTRColumn.ColumnName)
            End Set
        End Property

        Public Property C_QuaRK() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_QuaRKColumn), dtIMP_088.C_QuaRKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.C_QuaRKColumn), value, dtIMP_088.C_QuaRKColumn.ColumnName)
            End Set
        End Property

        Public Property C_QuaRU() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_QuaRUColumn), dtIMP_088.C_QuaRUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.C_QuaRUColumn), value, dtIMP_088.C_QuaRUColumn.ColumnName)
            End Set
        End Property

        Public Property C_QuaCE() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_QuaCEColumn), dtIMP_088.C_QuaCEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Reading C_QuaCE and then writing it back unchanged still goes through SetField.
                ' SetField receives equal old and new values in that case, and what it does then
                ' is decided there.
                MyBase.SetField(MyBase.Item(dtIMP_088.C_QuaCEColumn), value, dtIMP_088.C_QuaCEColumn.ColumnName)
            End Set
        End Property

        Public Property C_QuaRH() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_QuaRHColumn), dtIMP_088.C_QuaRHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.C_QuaRHColumn), value, dtIMP_088.C_QuaRHColumn.ColumnName)
            End Set
        End Property

        Public Property C_QuaRL() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_QuaRLColumn), dtIMP_088.C_QuaRLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.C_QuaRLColumn), value, dtIMP_088.C_QuaRLColumn.ColumnName)
            End Set
        End Property

        Public Property C_QuaRT() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_QuaRTColumn), dtIMP_088.C_QuaRTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.C_QuaRTColumn), value, dtIMP_088.C_QuaRTColumn.ColumnName)
            End Set
        End Property

        Public Property C_QuaRJ() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_QuaRJColumn), dtIMP_088.C_QuaRJColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' C_QuaRJ is the last of the C_Qua group. Adding a ninth suffix means adding both
                ' an R_Qua and a C_Qua property, each pointing at its own column object.
                MyBase.SetField(MyBase.Item(dtIMP_088.C_QuaRJColumn), value, dtIMP_088.C_QuaRJColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler18 to Filler23 are all strings, read and written through the same helpers as the
        ''' other string columns.
        ''' </summary>
        Public Property Filler18() As String
            Get
                ' Filler18 is read through GetFieldString, so its property type is String even
                ' though the numbered fillers around it change type.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler18Column), dtIMP_088.Filler18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler18Column), value, dtIMP_088.Filler18Column.ColumnName)
            End Set
        End Property

        Public Property Filler19() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler19Column), dtIMP_088.Filler19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler19Column), value, dtIMP_088.Filler19Column.ColumnName)
            End Set
        End Property

        Public Property Filler20() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler20Column), dtIMP_088.Filler20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter names the column by its ColumnName at call time. A renamed Filler20
                ' column therefore still reaches SetField under its current name.
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler20Column), value, dtIMP_088.Filler20Column.ColumnName)
            End Set
        End Property

        Public Property Filler21() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler21Column), dtIMP_088.Filler21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler21Column), value, dtIMP_088.Filler21Column.ColumnName)
            End Set
        End Property

        Public Property Filler22() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler22Column), dtIMP_088.Filler22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler22Column), value, dtIMP_088.Filler22Column.ColumnName)
            End Set
        End Property

        Public Property Filler23() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler23Column), dtIMP_088.Filler23Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Filler23 is the last string filler. The next three go back to GetFieldShort, so
                ' code copied from here to Filler24 needs its property type and helper changed as
                ' well.
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler23Column), value, dtIMP_088.Filler23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last three fillers are Short again. Under Option Strict Off, assigning a String here
        ''' compiles and is converted at run time. Text that is not a whole number throws
        ''' InvalidCastException, and a number outside -32768 to 32767, such as 40000, throws
        ''' OverflowException.
        ''' </summary>
        Public Property Filler24() As Short
            Get
                ' A value read through GetFieldShort has to fit in a Short by the time it is
                ' returned. A stored value that cannot be narrowed fails in this getter, whatever
                ' path wrote it into the column.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_088.Filler24Column), dtIMP_088.Filler24Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler24Column), value, dtIMP_088.Filler24Column.ColumnName)
            End Set
        End Property

        Public Property Filler25() As Short
            Get
                ' Filler25 uses the same Short getter as Filler24. Nothing in this row treats a
                ' stored zero differently from any other value.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_088.Filler25Column), dtIMP_088.Filler25Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler25Column), value, dtIMP_088.Filler25Column.ColumnName)
            End Set
        End Property

        Public Property Filler26() As Short
            Get
                ' Filler26 is the last accessor in this part of the row. Like every getter in this
                ' file, it reads the Current value through MyBase.Item and passes that value,
                ' together with the column name, to a base helper.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_088.Filler26Column), dtIMP_088.Filler26Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' As in the other Short setters, the range check happens when the caller's value
                ' is converted to Short, before this line runs. SetField then receives the old
                ' cell value, the new Short and the column name, in that order.
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler26Column), value, dtIMP_088.Filler26Column.ColumnName)
            End Set
        End Property
    End Class

End Class

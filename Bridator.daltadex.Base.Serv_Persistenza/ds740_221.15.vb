' Exposes the Decimal columns of one data table row as typed properties, so callers read and write
' fields by property name instead of indexing the row with strings. Each column's read/write
' property looks up its column object on dt740_221 in both getter and setter, takes that column's
' ColumnName, and hands the work to DataRowBase: GetFieldDec turns the stored cell into a Decimal,
' SetField stores a new value. Most columns also get a read-only overload taking a Boolean
' bolNegative, which reads the same cell and passes the flag on to GetFieldDec. No property here
' reads another, so they can be set and read in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
    Inherits DataSetBase


    Partial Public Class _740_221Row
        Inherits DataRowBase
        
        
        ''' <summary>
        ''' Getter and setter resolve the same column object, TD890_RetrMedColumn, so a value
        ''' written here is read back from the very cell it was stored in, and renaming the column
        ''' in the table definition carries over without touching this code.
        ''' </summary>
        Public Property TD890_RetrMed() As Decimal
            Get
                ' The With block evaluates dt740_221.TD890_RetrMedColumn once, and both uses of
                ' .ColumnName below refer to that single column object.
                With dt740_221.TD890_RetrMedColumn
                    ' Me(.ColumnName) is the DataRow indexer by column name, which yields an
                    ' Object and gives DBNull.Value for an empty cell; this line does no null
                    ' check or cast, so both the conversion to Decimal and the empty-cell case are
                    ' left entirely to GetFieldDec.
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                ' Because Value is typed Decimal, a caller cannot pass Nothing as a null marker:
                ' in Visual Basic, row.TD890_RetrMed = Nothing converts to 0D before the setter
                ' runs, so SetField receives 0D.
                With dt740_221.TD890_RetrMedColumn
                    ' The row is never assigned through the indexer directly here; SetField gets
                    ' the current cell content, the new Decimal and the column name, and the store
                    ' itself happens inside SetField.
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        ''' <summary>
        ''' With Just My Code enabled, the debugger steps over code marked with this attribute. Only
        ''' the bolNegative overloads carry it, so stepping into row.TD890_RetrMed enters the plain
        ''' getter, while stepping into row.TD890_RetrMed(True) does not stop inside this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD890_RetrMed(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This reads the same cell as the parameterless property and differs only in
                ' passing bolNegative as a third argument. row.TD890_RetrMed and
                ' row.TD890_RetrMed(False) read the same stored value, so any difference in their
                ' results comes from GetFieldDec, not from this class.
                With dt740_221.TD890_RetrMedColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Each column follows the same two-member pattern: a read/write property and a same-named
        ''' read-only overload. Visual Basic tells them apart by argument list, so
        ''' row.TD892_ErogCess = x can only bind to this parameterless form.
        ''' </summary>
        Public Property TD892_ErogCess() As Decimal
            Get
                With dt740_221.TD892_ErogCessColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD892_ErogCessColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        ''' <summary>
        ''' There is no setter on the flagged form, so every write to this column goes through the
        ''' parameterless TD892_ErogCess.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD892_ErogCess(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD892_ErogCessColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' TD893_TotImpon and TD899_TotImpon share a suffix but are bound to different column
        ''' objects, TD893_TotImponColumn and TD899_TotImponColumn, so writing one never changes the
        ''' other.
        ''' </summary>
        Public Property TD893_TotImpon() As Decimal
            Get
                With dt740_221.TD893_TotImponColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD893_TotImponColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is passed through exactly as received; nothing here checks the sign of the
        ''' stored value or changes it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD893_TotImpon(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD893_TotImponColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Like every getter in this class, it returns the result of GetFieldDec without rounding
        ''' or range checks, so whatever scale the cell holds reaches the caller unchanged.
        ''' </summary>
        Public Property TD894_RedRif() As Decimal
            Get
                With dt740_221.TD894_RedRifColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD894_RedRifColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        ''' <summary>
        ''' Calling row.TD894_RedRif(True) twice in a row gives the same result unless the cell is
        ''' changed in between, because this getter only reads the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD894_RedRif(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD894_RedRifColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' The numeric parts of the column names jump (894, then 898, then 899), but nothing in the
        ''' code depends on that sequence; each property is bound to its column only through its own
        ''' column object.
        ''' </summary>
        Public Property TD898_Rid() As Decimal
            Get
                With dt740_221.TD898_RidColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD898_RidColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD898_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD898_RidColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' The setter's value goes straight to SetField; no total is recalculated from other
        ''' columns here, so any relation between this field and the others must be kept by the
        ''' caller.
        ''' </summary>
        Public Property TD899_TotImpon() As Decimal
            Get
                With dt740_221.TD899_TotImponColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD899_TotImponColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        ''' <summary>
        ''' The getter's return type is Decimal, so the result of GetFieldDec reaches the caller as
        ''' a Decimal value, never as DBNull or Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD899_TotImpon(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD899_TotImponColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Setting row.TD900_ImpCompl = 1250.50D passes the current cell, 1250.50D and the
        ''' TD900_ImpCompl column's name to SetField. A later read of row.TD900_ImpCompl then goes
        ''' back through GetFieldDec on that same cell.
        ''' </summary>
        Public Property TD900_ImpCompl() As Decimal
            Get
                With dt740_221.TD900_ImpComplColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD900_ImpComplColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD900_ImpCompl(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD900_ImpComplColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Reading and writing use two different base helpers, GetFieldDec and SetField, so any
        ''' conversion or check on the way in is separate from the one on the way out.
        ''' </summary>
        Public Property TD901_DetrImp() As Decimal
            Get
                With dt740_221.TD901_DetrImpColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD901_DetrImpColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD901_DetrImp(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD901_DetrImpColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other columns here, it is exposed only as Decimal. To store a different kind of
        ''' value in this cell, a caller would have to bypass the property and use the row's own
        ''' indexer.
        ''' </summary>
        Public Property TD902_Decreto() As Decimal
            Get
                With dt740_221.TD902_DecretoColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD902_DecretoColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD902_Decreto(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD902_DecretoColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Each With block is scoped to a single accessor, so changing the column object referenced
        ''' in the getter does not affect the setter; both must be edited together to keep them on
        ''' the same cell.
        ''' </summary>
        Public Property TD903_RitOperPrec() As Decimal
            Get
                With dt740_221.TD903_RitOperPrecColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD903_RitOperPrecColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD903_RitOperPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD903_RitOperPrecColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Adding a column means copying this pair and replacing the column object in all three
        ''' With statements, the getter, the setter and the flagged getter; if one is missed, that
        ''' accessor reads or writes a different cell.
        ''' </summary>
        Public Property TD904_RitPrecSosp() As Decimal
            Get
                With dt740_221.TD904_RitPrecSospColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD904_RitPrecSospColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD904_RitPrecSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD904_RitPrecSospColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' No property in this class caches a value, so every read reflects the row's current
        ''' content, including changes made through the indexer or by other code that uses the same
        ''' row.
        ''' </summary>
        Public Property TD905_RitOper() As Decimal
            Get
                With dt740_221.TD905_RitOperColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD905_RitOperColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD905_RitOper(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD905_RitOperColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' The setter returns nothing to the caller; if SetField fails for a value, that is
        ''' reported from inside SetField, not from this property.
        ''' </summary>
        Public Property TD906_RitSosp() As Decimal
            Get
                With dt740_221.TD906_RitSospColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD906_RitSospColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD906_RitSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD906_RitSospColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' The value is held as Decimal like every other field here, even though its name suggests
        ''' a count or a year; no integer check or rounding is applied on read or write.
        ''' </summary>
        Public Property TD907_AnnoCorr() As Decimal
            Get
                With dt740_221.TD907_AnnoCorrColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD907_AnnoCorrColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD907_AnnoCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD907_AnnoCorrColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Getter and setter both use the unqualified dt740_221 member to find the column, so they
        ''' depend on that member being available whenever the row is used.
        ''' </summary>
        Public Property TD908_AnniPrec() As Decimal
            Get
                With dt740_221.TD908_AnniPrecColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD908_AnniPrecColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD908_AnniPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD908_AnniPrecColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' The read/write form carries no DebuggerNonUserCode attribute, so breakpoints and
        ''' stepping inside this getter and setter work as usual while debugging.
        ''' </summary>
        Public Property TD909_Comp() As Decimal
            Get
                With dt740_221.TD909_CompColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD909_CompColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD909_Comp(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD909_CompColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Only the read side has a bolNegative form, so a flag that affects reading has no
        ''' counterpart when writing through this property.
        ''' </summary>
        Public Property TD910_RitPost() As Decimal
            Get
                With dt740_221.TD910_RitPostColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD910_RitPostColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD910_RitPost(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD910_RitPostColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' TD911_RivTFR and TD920_ImpSostRivTFR share part of their names but are bound to separate
        ''' column objects; nothing here keeps the two values related.
        ''' </summary>
        Public Property TD911_RivTFR() As Decimal
            Get
                With dt740_221.TD911_RivTFRColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD911_RivTFRColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD911_RivTFR(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD911_RivTFRColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' The column number jumps from 911 to 913 here, and the property order follows those
        ''' numbers. The order of declaration has no effect at run time.
        ''' </summary>
        Public Property TD913_DetrAnno() As Decimal
            Get
                With dt740_221.TD913_DetrAnnoColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD913_DetrAnnoColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD913_DetrAnno(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD913_DetrAnnoColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as the properties above. The value is read and written only through this
        ''' property's own column object, TD920_ImpSostRivTFRColumn.
        ''' </summary>
        Public Property TD920_ImpSostRivTFR() As Decimal
            Get
                With dt740_221.TD920_ImpSostRivTFRColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TD920_ImpSostRivTFRColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TD920_ImpSostRivTFR(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TD920_ImpSostRivTFRColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' The prefix changes from TD to TI here, but the accessors are built exactly like the ones
        ''' above, with the same base helpers and the same way of finding the column.
        ''' </summary>
        Public Property TI4_ImpPrev() As Decimal
            Get
                With dt740_221.TI4_ImpPrevColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TI4_ImpPrevColumn
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last flagged overload in the class; the column below has only the read/write
        ''' property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TI4_ImpPrev(ByVal bolNegative As Boolean) As Decimal
            Get
                With dt740_221.TI4_ImpPrevColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        ''' <summary>
        ''' Overloads is allowed here even though this class gives the name only one signature; if
        ''' DataRowBase declares a member with the same name, this one overloads it instead of
        ''' hiding it by name. There is no bolNegative form for this column, so
        ''' row.TI6_ConLavTrat(True) does not compile.
        ''' </summary>
        Public Overloads Property TI6_ConLavTrat() As Decimal
            Get
                With dt740_221.TI6_ConLavTratColumn
                    Return MyBase.GetFieldDec(Me(.ColumnName), .ColumnName)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With dt740_221.TI6_ConLavTratColumn
                    ' The setter works like the ones above: current cell, new value and column
                    ' name go to SetField, which performs the store.
                    MyBase.SetField(Me(.ColumnName), Value, .ColumnName)
                End With
            End Set
        End Property
        
    End Class
    
     
End Class

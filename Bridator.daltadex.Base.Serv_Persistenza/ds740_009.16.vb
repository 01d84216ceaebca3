Option Strict Off
Option Explicit On

Partial Public Class ds740_009
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_009Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each Long amount comes as a pair: this read-write property and a read-only overload of
        ''' the same name that takes bolNegative. Adding or renaming a column means updating both
        ''' forms and the table's column property together, so that both keep reading the same
        ''' column.
        ''' </summary>
        Public Overloads Property P80AmmDetrCod4() As Long
            Get
                ' Passes False as the sign flag, so reading the plain property gives the same
                ' result as calling the flagged overload with False.
                Return Me.GetFieldlong(Me(Me.dt740_009.P80AmmDetrCod4Column), Me.dt740_009.P80AmmDetrCod4Column.ColumnName, False)
            End Get
            Set
                ' The column object and the column name passed here must belong to the same
                ' column. Copying this line for a new field without changing both would pair one
                ' column's value with another's name.
                Me.SetField(Me(Me.dt740_009.P80AmmDetrCod4Column), value, Me.dt740_009.P80AmmDetrCod4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag only affects how the stored amount is read back, and the setter above stores
        ''' the value exactly as given. That is why this overload has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property P80AmmDetrCod4(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same column as the plain getter, so for one row the two forms differ
                ' only in the flag handed to GetFieldlong. For example, row.P80AmmDetrCod4(True)
                ' and row.P80AmmDetrCod4 both start from the one stored value.
                Return Me.GetFieldlong(Me(Me.dt740_009.P80AmmDetrCod4Column), Me.dt740_009.P80AmmDetrCod4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Writing P80AmmDetrTOT with no argument resolves to this read-write form, and supplying a
        ''' Boolean resolves to the read-only overload below. Assigning through the flagged form, as
        ''' in P80AmmDetrTOT(True) = 5, does not compile.
        ''' </summary>
        Public Overloads Property P80AmmDetrTOT() As Long
            Get
                ' Me(column) is the row's indexer, so the value currently stored in the column,
                ' which may be DBNull, is passed to GetFieldlong along with the column name. The
                ' result here is whatever GetFieldlong returns for that pair.
                Return Me.GetFieldlong(Me(Me.dt740_009.P80AmmDetrTOTColumn), Me.dt740_009.P80AmmDetrTOTColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives the value stored now, then the new value, then the column
                ' name. Every setter in this class keeps that order, so a new column's setter
                ' should match it.
                Me.SetField(Me(Me.dt740_009.P80AmmDetrTOTColumn), value, Me.dt740_009.P80AmmDetrTOTColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is only forwarded. Nothing in this class reads bolNegative in any other way or
        ''' keeps it between calls.
        ''' </summary>
        Public Overloads ReadOnly Property P80AmmDetrTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' Nothing is cached on the row: the column value is looked up again on every read,
                ' so a change made through the setter or straight through the indexer shows on the
                ' next read.
                Return Me.GetFieldlong(Me(Me.dt740_009.P80AmmDetrTOTColumn), Me.dt740_009.P80AmmDetrTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P80TotAmmInv_Ult and P80TotAmmInv below are separate columns with separate column
        ''' properties on dt740_009. Editing one pair of properties leaves the other pair untouched.
        ''' </summary>
        Public Overloads Property P80TotAmmInv_Ult() As Long
            Get
                ' The _Ult suffix has to appear in both the column object and the column name, or
                ' the value of one column would travel with the name of the other.
                Return Me.GetFieldlong(Me(Me.dt740_009.P80TotAmmInv_UltColumn), Me.dt740_009.P80TotAmmInv_UltColumn.ColumnName, False)
            End Get
            Set
                ' The property type is Long, so an Integer from a caller widens without loss. For
                ' example, an assigned 250 reaches SetField as 250L.
                Me.SetField(Me(Me.dt740_009.P80TotAmmInv_UltColumn), value, Me.dt740_009.P80TotAmmInv_UltColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as the other flagged overloads: it is read-only and its getter differs from
        ''' the plain getter's only by passing the caller's flag instead of False.
        ''' </summary>
        Public Overloads ReadOnly Property P80TotAmmInv_Ult(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative set to False this returns the same as P80TotAmmInv_Ult read
                ' without an argument.
                Return Me.GetFieldlong(Me(Me.dt740_009.P80TotAmmInv_UltColumn), Me.dt740_009.P80TotAmmInv_UltColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike P80TotAmmInv_Ult above, this column name has no suffix. Look up the column
        ''' property by its full name when copying either pair.
        ''' </summary>
        Public Overloads Property P80TotAmmInv() As Long
            Get
                ' The column is looked up twice on each read, once for its value and once for its
                ' ColumnName. Both lookups go through P80TotAmmInvColumn.
                Return Me.GetFieldlong(Me(Me.dt740_009.P80TotAmmInvColumn), Me.dt740_009.P80TotAmmInvColumn.ColumnName, False)
            End Get
            Set
                ' Under Option Strict Off a Double assigned here is converted to Long implicitly
                ' before SetField sees it, and the conversion rounds, so 10.5 arrives as 10.
                Me.SetField(Me(Me.dt740_009.P80TotAmmInvColumn), value, Me.dt740_009.P80TotAmmInvColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing True or False picks this overload; the plain P80TotAmmInv stays the only way to
        ''' write the column.
        ''' </summary>
        Public Overloads ReadOnly Property P80TotAmmInv(ByVal bolNegative As Boolean) As Long
            Get
                ' GetFieldlong receives the flag exactly as the caller passed it.
                Return Me.GetFieldlong(Me(Me.dt740_009.P80TotAmmInvColumn), Me.dt740_009.P80TotAmmInvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The String fields have no sign-flag overload and are not declared Overloads, because
        ''' GetFieldString takes no flag.
        ''' </summary>
        Public Property PresSuperBonus_IIIA() As String
            Get
                ' GetFieldString receives only the stored value and the column name. With no third
                ' argument there is one way to read these columns, so no Overloads pair is needed.
                Return Me.GetFieldString(Me(Me.dt740_009.PresSuperBonus_IIIAColumn), Me.dt740_009.PresSuperBonus_IIIAColumn.ColumnName)
            End Get
            Set
                ' Under Option Strict Off a number assigned to this String property is converted
                ' implicitly. For example, 7 reaches SetField as "7". An assigned Nothing reaches
                ' it as Nothing.
                Me.SetField(Me(Me.dt740_009.PresSuperBonus_IIIAColumn), value, Me.dt740_009.PresSuperBonus_IIIAColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each suffix (IIIA, IV, IIIC) names its own pair of a Pres column and a Prec column. The
        ''' two members of a pair are separate columns and share no storage.
        ''' </summary>
        Public Property SuperBonusPrec_IIIA() As String
            Get
                ' Reads SuperBonusPrec_IIIAColumn, not the Pres column of the same suffix. Keep
                ' the prefix right when copying between the two.
                Return Me.GetFieldString(Me(Me.dt740_009.SuperBonusPrec_IIIAColumn), Me.dt740_009.SuperBonusPrec_IIIAColumn.ColumnName)
            End Get
            Set
                ' A write here changes only the Prec column, and PresSuperBonus_IIIA keeps its
                ' value.
                Me.SetField(Me(Me.dt740_009.SuperBonusPrec_IIIAColumn), value, Me.dt740_009.SuperBonusPrec_IIIAColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The IV pair repeats the IIIA layout with its own two columns.
        ''' </summary>
        Public Property PresSuperBonus_IV() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.PresSuperBonus_IVColumn), Me.dt740_009.PresSuperBonus_IVColumn.ColumnName)
            End Get
            Set
                ' The new value goes to SetField as given, with no conversion in this class beyond
                ' what Option Strict Off applies to the assignment.
                Me.SetField(Me(Me.dt740_009.PresSuperBonus_IVColumn), value, Me.dt740_009.PresSuperBonus_IVColumn.ColumnName)
            End Set
        End Property
        
        Public Property SuperBonusPrec_IV() As String
            Get
                ' Reads SuperBonusPrec_IVColumn for both the value and the name passed to
                ' GetFieldString.
                Return Me.GetFieldString(Me(Me.dt740_009.SuperBonusPrec_IVColumn), Me.dt740_009.SuperBonusPrec_IVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.SuperBonusPrec_IVColumn), value, Me.dt740_009.SuperBonusPrec_IVColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The IIIC pair follows the same layout, one Pres and one Prec String column.
        ''' </summary>
        Public Property PresSuperBonus_IIIC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.PresSuperBonus_IIICColumn), Me.dt740_009.PresSuperBonus_IIICColumn.ColumnName)
            End Get
            Set
                ' The column object and the column name must both be the IIIC Pres column.
                Me.SetField(Me(Me.dt740_009.PresSuperBonus_IIICColumn), value, Me.dt740_009.PresSuperBonus_IIICColumn.ColumnName)
            End Set
        End Property
        
        Public Property SuperBonusPrec_IIIC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.SuperBonusPrec_IIICColumn), Me.dt740_009.SuperBonusPrec_IIICColumn.ColumnName)
            End Get
            Set
                ' Writes only SuperBonusPrec_IIIC; the IIIC Pres column is unaffected.
                Me.SetField(Me(Me.dt740_009.SuperBonusPrec_IIICColumn), value, Me.dt740_009.SuperBonusPrec_IIICColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P166 and P167 each have a Pres property but no matching Prec property in this class.
        ''' </summary>
        Public Property PresSuperBonus_P166() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.PresSuperBonus_P166Column), Me.dt740_009.PresSuperBonus_P166Column.ColumnName)
            End Get
            Set
                ' Same setter pattern as the other String columns: old value, new value, name.
                Me.SetField(Me(Me.dt740_009.PresSuperBonus_P166Column), value, Me.dt740_009.PresSuperBonus_P166Column.ColumnName)
            End Set
        End Property
        
        Public Property PresSuperBonus_P167() As String
            Get
                ' Reads PresSuperBonus_P167Column. The name differs from P166 by a single digit,
                ' so check both references when editing.
                Return Me.GetFieldString(Me(Me.dt740_009.PresSuperBonus_P167Column), Me.dt740_009.PresSuperBonus_P167Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.PresSuperBonus_P167Column), value, Me.dt740_009.PresSuperBonus_P167Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The P56 amounts go back to the Long pattern with a flagged read-only overload, unlike
        ''' the String columns just above.
        ''' </summary>
        Public Overloads Property P56_TotRataSp50c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSp50c2Column), Me.dt740_009.P56_TotRataSp50c2Column.ColumnName, False)
            End Get
            Set
                ' Writes only P56_TotRataSp50c2. Longer names that begin the same way, such as
                ' P56_TotRataSp50c256 and P56_TotRataSp50c256C, are separate columns.
                Me.SetField(Me(Me.dt740_009.P56_TotRataSp50c2Column), value, Me.dt740_009.P56_TotRataSp50c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property P56_TotRataSp50c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSp50c2Column), Me.dt740_009.P56_TotRataSp50c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P56_TotRataSp50c256C and P56_TotRataSp50c256 further down differ only by the trailing C,
        ''' and each has its own column property.
        ''' </summary>
        Public Overloads Property P56_TotRataSp50c256C() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSp50c256CColumn), Me.dt740_009.P56_TotRataSp50c256CColumn.ColumnName, False)
            End Get
            Set
                ' Both references in this call must carry the C suffix, or this setter would pass
                ' one column's value with the other column's name.
                Me.SetField(Me(Me.dt740_009.P56_TotRataSp50c256CColumn), value, Me.dt740_009.P56_TotRataSp50c256CColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property P56_TotRataSp50c256C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSp50c256CColumn), Me.dt740_009.P56_TotRataSp50c256CColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P56_TotRataSpett345 and the P56_TotRataSpett345C that follows are separate columns
        ''' again, told apart only by the final C.
        ''' </summary>
        Public Overloads Property P56_TotRataSpett345() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpett345Column), Me.dt740_009.P56_TotRataSpett345Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P56_TotRataSpett345Column), value, Me.dt740_009.P56_TotRataSpett345Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards the caller's flag for the Spett345 column, the one without the C.
        ''' </summary>
        Public Overloads ReadOnly Property P56_TotRataSpett345(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpett345Column), Me.dt740_009.P56_TotRataSpett345Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property P56_TotRataSpett345C() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpett345CColumn), Me.dt740_009.P56_TotRataSpett345CColumn.ColumnName, False)
            End Get
            Set
                ' Writes the C variant only, and the plain Spett345 column keeps its value.
                Me.SetField(Me(Me.dt740_009.P56_TotRataSpett345CColumn), value, Me.dt740_009.P56_TotRataSpett345CColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property P56_TotRataSpett345C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSpett345CColumn), Me.dt740_009.P56_TotRataSpett345CColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The P57 amounts c3N and c6N use the same Long read-write and flagged read-only pair.
        ''' </summary>
        Public Overloads Property P57_TotRP57c3N() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P57_TotRP57c3NColumn), Me.dt740_009.P57_TotRP57c3NColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P57_TotRP57c3NColumn), value, Me.dt740_009.P57_TotRP57c3NColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' row.P57_TotRP57c3N(False) gives the same result as reading row.P57_TotRP57c3N without an
        ''' argument.
        ''' </summary>
        Public Overloads ReadOnly Property P57_TotRP57c3N(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P57_TotRP57c3NColumn), Me.dt740_009.P57_TotRP57c3NColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property P57_TotRP57c6N() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P57_TotRP57c6NColumn), Me.dt740_009.P57_TotRP57c6NColumn.ColumnName, False)
            End Get
            Set
                ' Writes P57_TotRP57c6N only; the c3N column above is not touched.
                Me.SetField(Me(Me.dt740_009.P57_TotRP57c6NColumn), value, Me.dt740_009.P57_TotRP57c6NColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property P57_TotRP57c6N(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P57_TotRP57c6NColumn), Me.dt740_009.P57_TotRP57c6NColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This non-C column is declared after its C variant at 177. Declaration order has no
        ''' effect on which column each property reads.
        ''' </summary>
        Public Overloads Property P56_TotRataSp50c256() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSp50c256Column), Me.dt740_009.P56_TotRataSp50c256Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P56_TotRataSp50c256Column), value, Me.dt740_009.P56_TotRataSp50c256Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property P56_TotRataSp50c256(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the column without the C suffix, matching the read-write property just
                ' above.
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_TotRataSp50c256Column), Me.dt740_009.P56_TotRataSp50c256Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Held as a String and read through GetFieldString, unlike the P08 amounts that follow,
        ''' which are Long and accept a sign flag.
        ''' </summary>
        Public Property PA7_MutuoAbPrinc() As String
            Get
                ' Returns the stored value as text through GetFieldString, so it accepts no sign
                ' flag even though it sits among Long amounts.
                Return Me.GetFieldString(Me(Me.dt740_009.PA7_MutuoAbPrincColumn), Me.dt740_009.PA7_MutuoAbPrincColumn.ColumnName)
            End Get
            Set
                ' The String setter passes the same three arguments as the Long setters, so
                ' SetField is called the same way for both types.
                Me.SetField(Me(Me.dt740_009.PA7_MutuoAbPrincColumn), value, Me.dt740_009.PA7_MutuoAbPrincColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The P08 amounts return to the Long pair pattern.
        ''' </summary>
        Public Overloads Property P08_SpesaDetraibile() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P08_SpesaDetraibileColumn), Me.dt740_009.P08_SpesaDetraibileColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P08_SpesaDetraibileColumn), value, Me.dt740_009.P08_SpesaDetraibileColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As elsewhere, the flagged overload has no setter, so P08_SpesaDetraibile(True) can only
        ''' be read.
        ''' </summary>
        Public Overloads ReadOnly Property P08_SpesaDetraibile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P08_SpesaDetraibileColumn), Me.dt740_009.P08_SpesaDetraibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property P08_TotIntMutuiAgr() As Long
            Get
                ' Reads P08_TotIntMutuiAgrColumn for both the value and the name.
                Return Me.GetFieldlong(Me(Me.dt740_009.P08_TotIntMutuiAgrColumn), Me.dt740_009.P08_TotIntMutuiAgrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P08_TotIntMutuiAgrColumn), value, Me.dt740_009.P08_TotIntMutuiAgrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property P08_TotIntMutuiAgr(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes to GetFieldlong unchanged, as with every other Long column here.
                Return Me.GetFieldlong(Me(Me.dt740_009.P08_TotIntMutuiAgrColumn), Me.dt740_009.P08_TotIntMutuiAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Record identifiers start here. Sys_NumArc is a String, while Sys_Identity and Sys_NumDic
        ''' are Integer and are read through GetFieldInt without a sign flag.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.Sys_NumArcColumn), Me.dt740_009.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                ' A write replaces the whole string held in the column.
                Me.SetField(Me(Me.dt740_009.Sys_NumArcColumn), value, Me.dt740_009.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Integer rather than Long like the amounts above. Under Option Strict Off a Long outside
        ''' the Integer range can still be assigned here without a cast, but the implicit conversion
        ''' throws an OverflowException at run time.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' GetFieldInt takes no flag, so Sys_Identity has only this one read-write form and
                ' no read-only overload.
                Return Me.GetFieldInt(Me(Me.dt740_009.Sys_IdentityColumn), Me.dt740_009.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                ' The value reaching SetField is an Integer. A Long from a caller must fit the
                ' Integer range, as noted above.
                Me.SetField(Me(Me.dt740_009.Sys_IdentityColumn), value, Me.dt740_009.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                ' Reads Sys_NumDicColumn the same way Sys_Identity reads its own column: stored
                ' value and name, no flag.
                Return Me.GetFieldInt(Me(Me.dt740_009.Sys_NumDicColumn), Me.dt740_009.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                ' The last setter in the row class. A new column added after it still needs a
                ' matching column property on dt740_009.
                Me.SetField(Me(Me.dt740_009.Sys_NumDicColumn), value, Me.dt740_009.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

' Gives typed read and write access to the columns of one row of the ds740_097 data set by
' wrapping each column in a property of the nested row class. Every getter fetches the stored
' object through the row's default indexer, using the column object exposed by dt740_097, then
' passes it with the column's name to a type-specific helper inherited from DataRowBase. Every
' setter hands SetField the stored object, the new value and the column name. Decimal and Long
' columns also get a read-only overload that takes bolNegative; the parameterless getter calls the
' same helper with False.
Option Strict Off
Option Explicit On

Partial Public Class ds740_097
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_097Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Text column read through GetFieldString, which receives only the stored object and the
        ''' column name, so how a null or non-text stored value comes back is decided by that
        ''' helper, not here.
        ''' </summary>
        Public Property AnnoN9() As String
            Get
                ' Me(...) is the row's default indexed property. With Option Strict Off, the
                ' Object it returns is passed without casts, and the helper's result is converted
                ' implicitly to the property type where needed.
                Return Me.GetFieldString(Me(Me.dt740_097.AnnoN9Column), Me.dt740_097.AnnoN9Column.ColumnName)
            End Get
            Set
                ' SetField receives the currently stored object first, then the new value, then
                ' the name. The actual write happens inside SetField, so any change tracking or
                ' validation belongs there, not in this setter.
                Me.SetField(Me(Me.dt740_097.AnnoN9Column), value, Me.dt740_097.AnnoN9Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column; reading the parameterless form gives the same result as reading
        ''' RataIF6(False).
        ''' </summary>
        Public Property RataIF6() As Decimal
            Get
                ' The third argument is the bolNegative flag, fixed to False for the default read;
                ' callers that need the other setting must use the indexed overload below.
                Return Me.GetFieldDec(Me(Me.dt740_097.RataIF6Column), Me.dt740_097.RataIF6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.RataIF6Column), value, Me.dt740_097.RataIF6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic lets a property be overloaded by its parameter list, so row.RataIF6(True)
        ''' selects this read-only form. It cannot be assigned to; writes always go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property RataIF6(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same helper and column as the parameterless getter; only the flag is passed on
                ' from the caller, so both forms agree whenever bolNegative is False.
                Return Me.GetFieldDec(Me(Me.dt740_097.RataIF6Column), Me.dt740_097.RataIF6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second column of the same series, built exactly like RataIF6: a default read with False
        ''' plus a read-only flagged overload.
        ''' </summary>
        Public Property RataIIF6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.RataIIF6Column), Me.dt740_097.RataIIF6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.RataIIF6Column), value, Me.dt740_097.RataIIF6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIF6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.RataIIF6Column), Me.dt740_097.RataIIF6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Third column of the series; its pair of accessors mirrors RataIF6 and RataIIF6.
        ''' </summary>
        Public Property RataIIIF6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.RataIIIF6Column), Me.dt740_097.RataIIIF6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.RataIIIF6Column), value, Me.dt740_097.RataIIIF6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIIF6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.RataIIIF6Column), Me.dt740_097.RataIIIF6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column. GetFieldShort takes no bolNegative argument, so the three flag columns
        ''' have no indexed overload.
        ''' </summary>
        Public Property FlagRataIF6() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.FlagRataIF6Column), Me.dt740_097.FlagRataIF6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.FlagRataIF6Column), value, Me.dt740_097.FlagRataIF6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for the second column of the series. It is stored separately, and nothing in this
        ''' class keeps it consistent with RataIIF6.
        ''' </summary>
        Public Property FlagRataIIF6() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.FlagRataIIF6Column), Me.dt740_097.FlagRataIIF6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.FlagRataIIF6Column), value, Me.dt740_097.FlagRataIIF6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for the third column of the series, with the same independent read and write as the
        ''' other two flags.
        ''' </summary>
        Public Property FlagRataIIIF6() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.FlagRataIIIF6Column), Me.dt740_097.FlagRataIIIF6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.FlagRataIIIF6Column), value, Me.dt740_097.FlagRataIIIF6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long column read through GetFieldlong, which, like GetFieldDec, takes the bolNegative
        ''' flag as its third argument.
        ''' </summary>
        Public Property Filler01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_097.Filler01Column), Me.dt740_097.Filler01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.Filler01Column), value, Me.dt740_097.Filler01Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only Long overload; for example row.Filler01(True) reads the same column as
        ''' row.Filler01 but hands True to the helper instead of False.
        ''' </summary>
        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_097.Filler01Column), Me.dt740_097.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second Long column, with the same pair of default and flagged accessors as Filler01.
        ''' </summary>
        Public Property Filler02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_097.Filler02Column), Me.dt740_097.Filler02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.Filler02Column), value, Me.dt740_097.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_097.Filler02Column), Me.dt740_097.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Held and returned as a String. This class does no date parsing or format check on it.
        ''' </summary>
        Public Property DatRicCom78() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.DatRicCom78Column), Me.dt740_097.DatRicCom78Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.DatRicCom78Column), value, Me.dt740_097.DatRicCom78Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Text column; like every String property here, it has no flagged overload, because
        ''' GetFieldString takes only the value and the name.
        ''' </summary>
        Public Property AnnoN8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.AnnoN8Column), Me.dt740_097.AnnoN8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.AnnoN8Column), value, Me.dt740_097.AnnoN8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Text column with a default read and write only; it is stored separately from
        ''' AnnoEffEroLibG5.
        ''' </summary>
        Public Property AnnoEffEroLib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.AnnoEffEroLibColumn), Me.dt740_097.AnnoEffEroLibColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.AnnoEffEroLibColumn), value, Me.dt740_097.AnnoEffEroLibColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Text column paired by name with PerIniUtCredT6; the two are read and written
        ''' independently.
        ''' </summary>
        Public Property AnnoT6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.AnnoT6Column), Me.dt740_097.AnnoT6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.AnnoT6Column), value, Me.dt740_097.AnnoT6Column.ColumnName)
            End Set
        End Property
        
        Public Property PerIniUtCredT6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.PerIniUtCredT6Column), Me.dt740_097.PerIniUtCredT6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.PerIniUtCredT6Column), value, Me.dt740_097.PerIniUtCredT6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Text column following the same pattern as AnnoT6, with its own separate period column
        ''' below.
        ''' </summary>
        Public Property AnnoT8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.AnnoT8Column), Me.dt740_097.AnnoT8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.AnnoT8Column), value, Me.dt740_097.AnnoT8Column.ColumnName)
            End Set
        End Property
        
        Public Property PerIniUtCredT8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.PerIniUtCredT8Column), Me.dt740_097.PerIniUtCredT8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.PerIniUtCredT8Column), value, Me.dt740_097.PerIniUtCredT8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Text column with plain get and set through the shared string helpers.
        ''' </summary>
        Public Property AnnoU2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.AnnoU2Column), Me.dt740_097.AnnoU2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.AnnoU2Column), value, Me.dt740_097.AnnoU2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Text column; the setter passes whatever String it receives on to SetField unchanged.
        ''' </summary>
        Public Property AnnoSosU5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.AnnoSosU5Column), Me.dt740_097.AnnoSosU5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.AnnoSosU5Column), value, Me.dt740_097.AnnoSosU5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Text column kept apart from AnnoEffEroLib; setting one never touches the other.
        ''' </summary>
        Public Property AnnoEffEroLibG5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.AnnoEffEroLibG5Column), Me.dt740_097.AnnoEffEroLibG5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.AnnoEffEroLibG5Column), value, Me.dt740_097.AnnoEffEroLibG5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Short column next to the Decimal CreG5I. The two are set separately, so a caller
        ''' changing the amount must also set this column if both are meant to match.
        ''' </summary>
        Public Property CalCreG5I() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.CalCreG5IColumn), Me.dt740_097.CalCreG5IColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.CalCreG5IColumn), value, Me.dt740_097.CalCreG5IColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column read with bolNegative False by default; the flagged overload follows.
        ''' </summary>
        Public Property CreG5I() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.CreG5IColumn), Me.dt740_097.CreG5IColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.CreG5IColumn), value, Me.dt740_097.CreG5IColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read-only form of CreG5I, routed to the same column and helper.
        ''' </summary>
        Public ReadOnly Property CreG5I(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.CreG5IColumn), Me.dt740_097.CreG5IColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short companion of CreG5II, independent of it on both read and write.
        ''' </summary>
        Public Property CalCreG5II() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.CalCreG5IIColumn), Me.dt740_097.CalCreG5IIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.CalCreG5IIColumn), value, Me.dt740_097.CalCreG5IIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column, default read with bolNegative False.
        ''' </summary>
        Public Property CreG5II() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.CreG5IIColumn), Me.dt740_097.CreG5IIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.CreG5IIColumn), value, Me.dt740_097.CreG5IIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged overload of CreG5II; as with the others, it cannot be assigned to.
        ''' </summary>
        Public ReadOnly Property CreG5II(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.CreG5IIColumn), Me.dt740_097.CreG5IIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short companion of CreG5III, read through GetFieldShort without a flag.
        ''' </summary>
        Public Property CalCreG5III() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_097.CalCreG5IIIColumn), Me.dt740_097.CalCreG5IIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.CalCreG5IIIColumn), value, Me.dt740_097.CalCreG5IIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column, last of the three-part series, with the same default read as CreG5I.
        ''' </summary>
        Public Property CreG5III() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.CreG5IIIColumn), Me.dt740_097.CreG5IIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.CreG5IIIColumn), value, Me.dt740_097.CreG5IIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged overload of CreG5III, built like those of CreG5I and CreG5II.
        ''' </summary>
        Public ReadOnly Property CreG5III(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_097.CreG5IIIColumn), Me.dt740_097.CreG5IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Text column with plain get and set.
        ''' </summary>
        Public Property AnnoT1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.AnnoT1Column), Me.dt740_097.AnnoT1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.AnnoT1Column), value, Me.dt740_097.AnnoT1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long column, unlike the Decimal amounts above, so it goes through GetFieldlong; a
        ''' flagged overload follows.
        ''' </summary>
        Public Property TrasfF24_13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_097.TrasfF24_13Column), Me.dt740_097.TrasfF24_13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.TrasfF24_13Column), value, Me.dt740_097.TrasfF24_13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read-only form of TrasfF24_13, which passes the caller's bolNegative to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TrasfF24_13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_097.TrasfF24_13Column), Me.dt740_097.TrasfF24_13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Text column. Although the name suggests a number, it is exposed and written as a String.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_097.Sys_NumArcColumn), Me.dt740_097.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.Sys_NumArcColumn), value, Me.dt740_097.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read through GetFieldInt and exposed as a 32-bit Integer rather than a Long. Its setter
        ''' is public like every other one here, so nothing in this class prevents callers from
        ''' overwriting it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_097.Sys_IdentityColumn), Me.dt740_097.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.Sys_IdentityColumn), value, Me.dt740_097.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column read through GetFieldInt, the same as Sys_Identity, with a public setter.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_097.Sys_NumDicColumn), Me.dt740_097.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_097.Sys_NumDicColumn), value, Me.dt740_097.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

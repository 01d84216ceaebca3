' Exposes the columns of one data row as typed properties, with every accessor handing its work to
' helpers inherited from DataRowBase. Each getter reads the row's cell through the default
' indexer, using a column object taken from dtF24_088. It passes that cell and the column's name
' to GetFieldString or GetFieldShort, so conversion happens in the base class rather than here.
' Each setter passes the current cell, the new value and the column name to SetField in the same
' way. The properties share no state beyond the row and the column objects from dtF24_088, and
' none depends on another being set first.
Option Strict Off
Option Explicit On

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' No property here keeps a field of its own. The column object is fetched from dtF24_088
        ''' on every access, so a read reflects the row's current cell, including changes made
        ''' directly through the row indexer.
        ''' </summary>
        Public Property CabRif() As String
            Get
                ' Me(column) yields the raw cell as Object, and GetFieldString produces the String
                ' returned. How an empty or DBNull cell comes out is settled inside that helper,
                ' not in this property.
                Return Me.GetFieldString(Me(Me.dtF24_088.CabRifColumn), Me.dtF24_088.CabRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter reads the cell before writing it, so SetField receives the old
                ' content as well as the new Value. The same column object supplies both the cell
                ' and the name, which keeps each write confined to this one column.
                Me.SetField(Me(Me.dtF24_088.CabRifColumn), Value, Me.dtF24_088.CabRifColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property and TraAErrorICI9 below differ by a single letter but map to separate
        ''' columns. When copying this pattern, change all four column references, two in the getter
        ''' and two in the setter, to the same column, or the read and the write will hit different
        ''' cells.
        ''' </summary>
        Public Property TraSErrorICI9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.TraSErrorICI9Column), Me.dtF24_088.TraSErrorICI9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.TraSErrorICI9Column), Value, Me.dtF24_088.TraSErrorICI9Column.ColumnName)
            End Set
        End Property

        Public Property TraAErrorICI9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.TraAErrorICI9Column), Me.dtF24_088.TraAErrorICI9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.TraAErrorICI9Column), Value, Me.dtF24_088.TraAErrorICI9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With Option Strict Off in this file, any implicit conversion between the indexer's
        ''' Object result, the helpers' parameters and the property types compiles without casts. A
        ''' mismatch therefore shows up only at run time.
        ''' </summary>
        Public Property VarAccIci9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.VarAccIci9Column), Me.dtF24_088.VarAccIci9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.VarAccIci9Column), Value, Me.dtF24_088.VarAccIci9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Dat properties are typed String, so this code does no date parsing or format
        ''' checking. Whatever text a caller assigns is handed to SetField unchanged.
        ''' </summary>
        Public Property DatAccRifIci9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.DatAccRifIci9Column), Me.dtF24_088.DatAccRifIci9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.DatAccRifIci9Column), Value, Me.dtF24_088.DatAccRifIci9Column.ColumnName)
            End Set
        End Property

        Public Property NumAccVerIci9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.NumAccVerIci9Column), Me.dtF24_088.NumAccVerIci9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.NumAccVerIci9Column), Value, Me.dtF24_088.NumAccVerIci9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The N9 variants parallel DatAccRifIci9 and NumAccVerIci9 above but read their own
        ''' columns. Nothing in this class keeps the two sets consistent with each other.
        ''' </summary>
        Public Property DatAccRifIciN9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.DatAccRifIciN9Column), Me.dtF24_088.DatAccRifIciN9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.DatAccRifIciN9Column), Value, Me.dtF24_088.DatAccRifIciN9Column.ColumnName)
            End Set
        End Property

        Public Property NumAccVerIciN9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.NumAccVerIciN9Column), Me.dtF24_088.NumAccVerIciN9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.NumAccVerIciN9Column), Value, Me.dtF24_088.NumAccVerIciN9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Sal group repeats the shape of the Acc group above (Var, Dat, Num, then the N9
        ''' variants), column for column. A column added to one group is not reflected in the other.
        ''' </summary>
        Public Property VarSalIci9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.VarSalIci9Column), Me.dtF24_088.VarSalIci9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.VarSalIci9Column), Value, Me.dtF24_088.VarSalIci9Column.ColumnName)
            End Set
        End Property

        Public Property DatSalRifIci9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.DatSalRifIci9Column), Me.dtF24_088.DatSalRifIci9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.DatSalRifIci9Column), Value, Me.dtF24_088.DatSalRifIci9Column.ColumnName)
            End Set
        End Property

        Public Property NumSalVerIci9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.NumSalVerIci9Column), Me.dtF24_088.NumSalVerIci9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.NumSalVerIci9Column), Value, Me.dtF24_088.NumSalVerIci9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each column is fetched twice per access, once for the cell and once for its ColumnName.
        ''' Both must name the same column, or the helper gets a value from one column labelled with
        ''' another's name.
        ''' </summary>
        Public Property DatSalRifIciN9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.DatSalRifIciN9Column), Me.dtF24_088.DatSalRifIciN9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.DatSalRifIciN9Column), Value, Me.dtF24_088.DatSalRifIciN9Column.ColumnName)
            End Set
        End Property

        Public Property NumSalVerIciN9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.NumSalVerIciN9Column), Me.dtF24_088.NumSalVerIciN9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.NumSalVerIciN9Column), Value, Me.dtF24_088.NumSalVerIciN9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVarOmn, OraVar and Var_Ora below are three distinct columns. Despite the similar
        ''' names, setting one leaves the other two untouched.
        ''' </summary>
        Public Property OraVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.OraVarOmnColumn), Me.dtF24_088.OraVarOmnColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.OraVarOmnColumn), Value, Me.dtF24_088.OraVarOmnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoCalcolo is the only property here typed Short and the only one read through
        ''' GetFieldShort. Its setter still calls the same SetField as the String properties, so
        ''' SetField receives both Short and String values.
        ''' </summary>
        Public Property TipoCalcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_088.TipoCalcoloColumn), Me.dtF24_088.TipoCalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is already a Short when the setter runs, so any range check happens at the
                ' caller. For example, CShort(40000) raises OverflowException before this line is
                ' reached, because Short spans -32768 to 32767.
                Me.SetField(Me(Me.dtF24_088.TipoCalcoloColumn), Value, Me.dtF24_088.TipoCalcoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataRiaCr and VarRiac here relate by name to NVerRiaCr further down. The file does not
        ''' group them, and no property sets or checks another.
        ''' </summary>
        Public Property DataRiaCr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.DataRiaCrColumn), Me.dtF24_088.DataRiaCrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.DataRiaCrColumn), Value, Me.dtF24_088.DataRiaCrColumn.ColumnName)
            End Set
        End Property

        Public Property VarRiac() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.VarRiacColumn), Me.dtF24_088.VarRiacColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.VarRiacColumn), Value, Me.dtF24_088.VarRiacColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataRicPer and VarRic follow the same pattern as the Ria pair above, and they match by
        ''' name with NVerRicPer further down.
        ''' </summary>
        Public Property DataRicPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.DataRicPerColumn), Me.dtF24_088.DataRicPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.DataRicPerColumn), Value, Me.dtF24_088.DataRicPerColumn.ColumnName)
            End Set
        End Property

        Public Property VarRic() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.VarRicColumn), Me.dtF24_088.VarRicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.VarRicColumn), Value, Me.dtF24_088.VarRicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A maintainer renaming a column must update both the property and the matching dtF24_088
        ''' column reference. The property name itself is never used to locate the cell.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.OraVarColumn), Me.dtF24_088.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.OraVarColumn), Value, Me.dtF24_088.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property Var_Ora() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Var_OraColumn), Me.dtF24_088.Var_OraColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Var_OraColumn), Value, Me.dtF24_088.Var_OraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Filler columns get no special handling. They are read and written like any data
        ''' column, and nothing here pads, blanks or validates them.
        ''' </summary>
        Public Property Filler065() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler065Column), Me.dtF24_088.Filler065Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler065Column), Value, Me.dtF24_088.Filler065Column.ColumnName)
            End Set
        End Property

        Public Property Filler066() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler066Column), Me.dtF24_088.Filler066Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler066Column), Value, Me.dtF24_088.Filler066Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PerIniUtil sits between the Filler06x and NVer properties, but file order has no effect.
        ''' Each property is independent, and the columns are resolved by object, not by position.
        ''' </summary>
        Public Property PerIniUtil() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.PerIniUtilColumn), Me.dtF24_088.PerIniUtilColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.PerIniUtilColumn), Value, Me.dtF24_088.PerIniUtilColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The NVer values are strings like every other field except TipoCalcolo. Numeric-looking
        ''' text is neither parsed nor checked for range here.
        ''' </summary>
        Public Property NVerRiaCr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.NVerRiaCrColumn), Me.dtF24_088.NVerRiaCrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.NVerRiaCrColumn), Value, Me.dtF24_088.NVerRiaCrColumn.ColumnName)
            End Set
        End Property

        Public Property NVerRicPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.NVerRicPerColumn), Me.dtF24_088.NVerRicPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.NVerRicPerColumn), Value, Me.dtF24_088.NVerRicPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler006 through Filler016 form a contiguous series of columns, each with its own
        ''' property. Adding one to the series takes a matching column on dtF24_088 as well as a new
        ''' property built on the same four references.
        ''' </summary>
        Public Property Filler006() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler006Column), Me.dtF24_088.Filler006Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler006Column), Value, Me.dtF24_088.Filler006Column.ColumnName)
            End Set
        End Property

        Public Property Filler007() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler007Column), Me.dtF24_088.Filler007Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler007Column), Value, Me.dtF24_088.Filler007Column.ColumnName)
            End Set
        End Property

        Public Property Filler008() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler008Column), Me.dtF24_088.Filler008Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler008Column), Value, Me.dtF24_088.Filler008Column.ColumnName)
            End Set
        End Property

        Public Property Filler009() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler009Column), Me.dtF24_088.Filler009Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler009Column), Value, Me.dtF24_088.Filler009Column.ColumnName)
            End Set
        End Property

        Public Property Filler010() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler010Column), Me.dtF24_088.Filler010Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler010Column), Value, Me.dtF24_088.Filler010Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter both resolve the column through dtF24_088 each time, so this
        ''' series works only on a row whose table exposes all of these column members.
        ''' </summary>
        Public Property Filler011() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler011Column), Me.dtF24_088.Filler011Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler011Column), Value, Me.dtF24_088.Filler011Column.ColumnName)
            End Set
        End Property

        Public Property Filler012() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler012Column), Me.dtF24_088.Filler012Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler012Column), Value, Me.dtF24_088.Filler012Column.ColumnName)
            End Set
        End Property

        Public Property Filler013() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler013Column), Me.dtF24_088.Filler013Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler013Column), Value, Me.dtF24_088.Filler013Column.ColumnName)
            End Set
        End Property

        Public Property Filler014() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler014Column), Me.dtF24_088.Filler014Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler014Column), Value, Me.dtF24_088.Filler014Column.ColumnName)
            End Set
        End Property

        Public Property Filler015() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler015Column), Me.dtF24_088.Filler015Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtF24_088.Filler015Column), Value, Me.dtF24_088.Filler015Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler016 is the last property of the row class. Its accessors follow the same
        ''' read-through and write-through pattern as every property above it.
        ''' </summary>
        Public Property Filler016() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_088.Filler016Column), Me.dtF24_088.Filler016Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with the other setters, SetField gets the cell, the new value and the column
                ' name, so the base class decides how and whether the stored value changes.
                Me.SetField(Me(Me.dtF24_088.Filler016Column), Value, Me.dtF24_088.Filler016Column.ColumnName)
            End Set
        End Property
    End Class

End Class

' Typed properties over one row of the ds740_072 data set, reading and writing catalogue dimension
' code strings, their Long values and two Short flags. Every accessor takes the same path: it
' fetches its column object from the row's dt740_072 table, gets the current cell through the
' row's default indexer, and passes that cell and the column's name to a helper inherited from
' DataRowBase. Each Long value has two readers: a plain property that passes False to
' GetFieldlong, and a read-only overload that passes on the caller's bolNegative. The properties
' hold no state of their own, so they can be called in any order once the row belongs to a
' dt740_072 table with these columns. With Option Strict Off, the helpers' results are narrowed to
' each property's declared type implicitly rather than by explicit casts.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod01() As String
            Get
                ' The column object is looked up on dt740_072 on every call and not cached.
                ' GetFieldString receives both the raw cell content and the column name, so how an
                ' empty or DBNull cell becomes a String is decided in that helper, not here.
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod01Column), Me.dt740_072.VarDimCod01Column.ColumnName)
            End Get
            Set
                ' The assigned value goes to SetField unchanged, together with the current cell
                ' and the column name. Any check or conversion on write therefore lives in
                ' SetField, and assigning Nothing is not filtered out at this level.
                Me.SetField(Me(Me.dt740_072.VarDimCod01Column), value, Me.dt740_072.VarDimCod01Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal01() As Long
            Get
                ' Passes False as the third argument. Reading VarDimVal01 therefore gives exactly
                ' the same call as VarDimVal01(False), and only the overload below can send True.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal01Column), Me.dt740_072.VarDimVal01Column.ColumnName, False)
            End Get
            Set
                ' The Long goes through the same SetField call used by the string and flag
                ' setters. The write side has no counterpart to the bolNegative argument the
                ' readers accept, so a stored value is the same whichever reader will later be
                ' used.
                Me.SetField(Me(Me.dt740_072.VarDimVal01Column), value, Me.dt740_072.VarDimVal01Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal01(ByVal bolNegative As Boolean) As Long
            Get
                ' This read-only overload shares the property's name. VB resolves VarDimVal01 with
                ' no argument to the read/write property above, and VarDimVal01(True) to this one,
                ' which hands the flag to GetFieldlong untouched. Because it has no setter,
                ' assigning to VarDimVal01(x) will not compile.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal01Column), Me.dt740_072.VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod03() As String
            Get
                ' Dimension numbers skip from 01 to 03 and later skip others. Each property names
                ' its own column member on dt740_072, so any new dimension property needs a
                ' matching VarDimCodNNColumn on that table or the class will not compile.
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod03Column), Me.dt740_072.VarDimCod03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod03Column), value, Me.dt740_072.VarDimCod03Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''FLAG DI SELEZIONE DELLA DIMENSIONE
        '''</summary>
        Public Property FlagCod03() As Short
            Get
                ' FlagCod03 is the only selection flag in this class, and it sits with dimension
                ' 03. GetFieldShort is called with two arguments, with no third boolean as
                ' GetFieldlong gets.
                Return Me.GetFieldShort(Me(Me.dt740_072.FlagCod03Column), Me.dt740_072.FlagCod03Column.ColumnName)
            End Get
            Set
                ' The Short is stored through the same SetField path as the other columns. Nothing
                ' here checks it against VarDimCod03 or VarDimVal03, so the flag and its dimension
                ' can be changed independently.
                Me.SetField(Me(Me.dt740_072.FlagCod03Column), value, Me.dt740_072.FlagCod03Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal03() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal03Column), Me.dt740_072.VarDimVal03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal03Column), value, Me.dt740_072.VarDimVal03Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
                ' Example of the overload choice: VarDimVal03 and VarDimVal03(False) reach
                ' GetFieldlong with identical arguments, while VarDimVal03(True) differs only in
                ' the third one.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal03Column), Me.dt740_072.VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod04() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod04Column), Me.dt740_072.VarDimCod04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod04Column), value, Me.dt740_072.VarDimCod04Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal04() As Long
            Get
                ' Same default as every plain value reader: the third argument to GetFieldlong is
                ' the literal False, not a setting read from the row or table.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal04Column), Me.dt740_072.VarDimVal04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal04Column), value, Me.dt740_072.VarDimVal04Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's boolean is forwarded as is. The row keeps no record of which mode
                ' was last used, so two reads with different arguments may return different
                ' numbers for the same stored cell.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal04Column), Me.dt740_072.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod05() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod05Column), Me.dt740_072.VarDimCod05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod05Column), value, Me.dt740_072.VarDimCod05Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal05() As Long
            Get
                ' The column name passed beside the cell comes from the column object itself, so
                ' renaming the column in dt740_072 changes what the helper receives without any
                ' edit here.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal05Column), Me.dt740_072.VarDimVal05Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal05Column), value, Me.dt740_072.VarDimVal05Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal05Column), Me.dt740_072.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod06() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod06Column), Me.dt740_072.VarDimCod06Column.ColumnName)
            End Get
            Set
                ' The setter writes only VarDimCod06Column; the paired VarDimVal06 cell keeps
                ' whatever it held before.
                Me.SetField(Me(Me.dt740_072.VarDimCod06Column), value, Me.dt740_072.VarDimCod06Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal06() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal06Column), Me.dt740_072.VarDimVal06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal06Column), value, Me.dt740_072.VarDimVal06Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal06Column), Me.dt740_072.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod10() As String
            Get
                ' Dimension 10 is the first code after 06; 07 through 09 have no accessors in this
                ' class.
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod10Column), Me.dt740_072.VarDimCod10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod10Column), value, Me.dt740_072.VarDimCod10Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal10Column), Me.dt740_072.VarDimVal10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal10Column), value, Me.dt740_072.VarDimVal10Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
                ' Like the other overloads, this getter has no matching setter. Writes to
                ' dimension 10's value go only through the parameterless VarDimVal10.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal10Column), Me.dt740_072.VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod12() As String
            Get
                ' VarDimCod12 is declared before FlagIrapVirtuale10, but the flag's number 10
                ' refers to its own FlagIrapVirtuale10Column. It shares no storage with
                ' VarDimCod12, VarDimCod10 or VarDimVal10.
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod12Column), Me.dt740_072.VarDimCod12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod12Column), value, Me.dt740_072.VarDimCod12Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''FLAG IRAP VIRTUALE DELLE DIMENSIONI SOMMA 
        '''</summary>
        Public Property FlagIrapVirtuale10() As Short
            Get
                ' Read as a Short through GetFieldShort, the same way as FlagCod03. These two are
                ' the only non-code, non-value columns these properties expose.
                Return Me.GetFieldShort(Me(Me.dt740_072.FlagIrapVirtuale10Column), Me.dt740_072.FlagIrapVirtuale10Column.ColumnName)
            End Get
            Set
                ' Setting this flag updates only its own column; none of the dimension code or
                ' value cells are recalculated when it changes.
                Me.SetField(Me(Me.dt740_072.FlagIrapVirtuale10Column), value, Me.dt740_072.FlagIrapVirtuale10Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal12Column), Me.dt740_072.VarDimVal12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal12Column), value, Me.dt740_072.VarDimVal12Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                ' The argument list mirrors the parameterless reader above except for the third
                ' position, so any change to the column lookup must be made in both getters to
                ' keep them reading the same cell.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal12Column), Me.dt740_072.VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod14() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod14Column), Me.dt740_072.VarDimCod14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod14Column), value, Me.dt740_072.VarDimCod14Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal14Column), Me.dt740_072.VarDimVal14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal14Column), value, Me.dt740_072.VarDimVal14Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal14(ByVal bolNegative As Boolean) As Long
            Get
                ' The Long return type fixes the range seen by callers. With Option Strict Off, a
                ' helper result outside that range would fail at run time rather than at compile
                ' time.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal14Column), Me.dt740_072.VarDimVal14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod15() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod15Column), Me.dt740_072.VarDimCod15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod15Column), value, Me.dt740_072.VarDimCod15Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal15() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal15Column), Me.dt740_072.VarDimVal15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal15Column), value, Me.dt740_072.VarDimVal15Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal15(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every value overload, this read-only property only reads, so it cannot
                ' alter the row state or its pending changes.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal15Column), Me.dt740_072.VarDimVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod21() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod21Column), Me.dt740_072.VarDimCod21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod21Column), value, Me.dt740_072.VarDimCod21Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal21Column), Me.dt740_072.VarDimVal21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal21Column), value, Me.dt740_072.VarDimVal21Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                ' Dimension 21 follows 15, so numbering in this class is by dimension code and not
                ' by position. Code that walks these properties cannot rely on consecutive
                ' suffixes.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal21Column), Me.dt740_072.VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod24Column), Me.dt740_072.VarDimCod24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod24Column), value, Me.dt740_072.VarDimCod24Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal24Column), Me.dt740_072.VarDimVal24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal24Column), value, Me.dt740_072.VarDimVal24Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload pattern here is identical for each value column; a maintainer
                ' adding one should copy both getters so the plain reader keeps its False default.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal24Column), Me.dt740_072.VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod25() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod25Column), Me.dt740_072.VarDimCod25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod25Column), value, Me.dt740_072.VarDimCod25Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal25Column), Me.dt740_072.VarDimVal25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal25Column), value, Me.dt740_072.VarDimVal25Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative to GetFieldlong along with the current cell of
                ' VarDimVal25Column and its name.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal25Column), Me.dt740_072.VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod28() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod28Column), Me.dt740_072.VarDimCod28Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimCod28Column), value, Me.dt740_072.VarDimCod28Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public Property VarDimVal28() As Long
            Get
                ' Reading dimension 28's value with no argument always passes False, the same as
                ' the plain readers for the earlier dimensions.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal28Column), Me.dt740_072.VarDimVal28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDimVal28Column), value, Me.dt740_072.VarDimVal28Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''VALORE PER DIMENSIONE
        '''</summary>
        Public ReadOnly Property VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                ' Read-only overload for dimension 28. The row is not modified by reading,
                ' whichever boolean is passed.
                Return Me.GetFieldlong(Me(Me.dt740_072.VarDimVal28Column), Me.dt740_072.VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''DIMENSIONI CATALOGO
        '''</summary>
        Public Property VarDimCod29() As String
            Get
                ' Read through GetFieldString with the cell and column name, like every other code
                ' property in this row class.
                Return Me.GetFieldString(Me(Me.dt740_072.VarDimCod29Column), Me.dt740_072.VarDimCod29Column.ColumnName)
            End Get
            Set
                ' Assigning this code changes only VarDimCod29Column; no value or flag column is
                ' touched alongside it.
                Me.SetField(Me(Me.dt740_072.VarDimCod29Column), value, Me.dt740_072.VarDimCod29Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

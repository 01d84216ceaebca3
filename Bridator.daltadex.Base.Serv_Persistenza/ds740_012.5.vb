' Exposes each of the 23 Long columns of the dt740_012 table as typed properties on one row: eight
' X1 columns, six each for X2 and X3, and three for X4. For every column, a read/write property is
' paired with a read-only overload that takes a Boolean flag. The plain getter makes the same call
' with the flag fixed at False. Reads pass the cell's value, the column name and the flag to
' GetFieldlong, and writes pass the cell's value, the new value and the column name to SetField,
' so all conversion and change handling sits in those two helpers. The accessors keep no state of
' their own, so every call goes straight to the row's storage.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_012
    Inherits DataSetBase
    
    Partial Public Class _740_012Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The plain X1_ZFU form is the only one that can be assigned, because the flagged overload
        ''' below has no setter.
        ''' </summary>
        Public Property X1_ZFU() As Long
            Get
                ' Me.Item with a DataColumn reads the row's default version of the cell. An empty
                ' cell therefore reaches GetFieldlong as DBNull.Value, and a deleted row throws on
                ' this read before the helper runs.
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1_ZFUColumn), Me.dt740_012.X1_ZFUColumn.ColumnName, False)
            End Get
            Set
                ' The cell's existing value is fetched first and passed alongside Value, so
                ' SetField sees the old and new values together. Value is already a Long here. A
                ' caller compiled with Option Strict Off that assigns a Double gets banker's
                ' rounding at its own call site, so 2.5 stores 2 and 3.5 stores 4. A number
                ' outside the Long range throws OverflowException before SetField is reached.
                Me.SetField(Me.Item(Me.dt740_012.X1_ZFUColumn), Value, Me.dt740_012.X1_ZFUColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is chosen by supplying the argument, as in X1_ZFU(True); nothing can be
        ''' written through this form.
        ''' </summary>
        Public ReadOnly Property X1_ZFU(ByVal bolNegative As Boolean) As Long
            Get
                ' It differs from the plain getter only in forwarding the caller's flag instead of
                ' False, so X1_ZFU(False) and X1_ZFU make an identical GetFieldlong call.
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1_ZFUColumn), Me.dt740_012.X1_ZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The X1_AltEccVersSaldo pair follows the same pattern. Only the column object changes
        ''' between these pairs, so adding a column means copying a pair and swapping the column
        ''' reference in all three accessor bodies.
        ''' </summary>
        Public Property X1_AltEccVersSaldo() As Long
            Get
                ' ColumnName is read from the column object at run time rather than written as a
                ' literal, so the name handed to GetFieldlong stays in step with the table's own
                ' column definition.
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1_AltEccVersSaldoColumn), Me.dt740_012.X1_AltEccVersSaldoColumn.ColumnName, False)
            End Get
            Set
                ' Me.dt740_012 is evaluated twice in each call, once for the cell lookup and once
                ' for the name. Both must name the same column, or SetField would receive a value
                ' and a name that disagree.
                Me.SetField(Me.Item(Me.dt740_012.X1_AltEccVersSaldoColumn), Value, Me.dt740_012.X1_AltEccVersSaldoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X1_AltEccVersSaldo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1_AltEccVersSaldoColumn), Me.dt740_012.X1_AltEccVersSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X1Debito is read and written through this pair, and each access touches only its own
        ''' cell, never the neighbouring X1 columns.
        ''' </summary>
        Public Property X1Debito() As Long
            Get
                ' The result comes back as a signed 64-bit Long, from -9,223,372,036,854,775,808
                ' to 9,223,372,036,854,775,807. Because Option Strict is Off in this file, a wider
                ' numeric result from GetFieldlong would be narrowed implicitly here rather than
                ' rejected when compiling.
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1DebitoColumn), Me.dt740_012.X1DebitoColumn.ColumnName, False)
            End Get
            Set
                ' Every column writes through this same SetField call, so whatever the helper does
                ' on a change happens uniformly across the table's columns.
                Me.SetField(Me.Item(Me.dt740_012.X1DebitoColumn), Value, Me.dt740_012.X1DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X1Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1DebitoColumn), Me.dt740_012.X1DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like every setter here, X1Cred takes a Long Value, so a write cannot hand DBNull to
        ''' SetField. Assigning Nothing arrives as 0.
        ''' </summary>
        Public Property X1Cred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1CredColumn), Me.dt740_012.X1CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X1CredColumn), Value, Me.dt740_012.X1CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X1Cred(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag changes only what GetFieldlong receives; the cell itself is read the
                ' same way as in the plain getter.
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1CredColumn), Me.dt740_012.X1CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X1Ecc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1EccColumn), Me.dt740_012.X1EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X1EccColumn), Value, Me.dt740_012.X1EccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' X1Ecc has the same read-only companion, which is reached only by supplying the Boolean,
        ''' as in X1Ecc(False).
        ''' </summary>
        Public ReadOnly Property X1Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' While an edit is open on the row (BeginEdit without EndEdit), Me.Item returns
                ' the proposed value, so both the flagged and the plain reads see uncommitted
                ' changes.
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1EccColumn), Me.dt740_012.X1EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X1Rimb uses the same accessor pair. Overloading by parameter list lets X1Rimb and
        ''' X1Rimb(flag) share one name without ambiguity, because the result is a Long and cannot
        ''' be indexed.
        ''' </summary>
        Public Property X1Rimb() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1RimbColumn), Me.dt740_012.X1RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X1RimbColumn), Value, Me.dt740_012.X1RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X1Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1RimbColumn), Me.dt740_012.X1RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X1Comp follows the same pattern, reading through GetFieldlong and writing through
        ''' SetField.
        ''' </summary>
        Public Property X1Comp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1CompColumn), Me.dt740_012.X1CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X1CompColumn), Value, Me.dt740_012.X1CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X1Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1CompColumn), Me.dt740_012.X1CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X1MaggCred closes the X1 group, which is the only group that also carries the X1_ZFU and
        ''' X1_AltEccVersSaldo columns.
        ''' </summary>
        Public Property X1MaggCred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1MaggCredColumn), Me.dt740_012.X1MaggCredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X1MaggCredColumn), Value, Me.dt740_012.X1MaggCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X1MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X1MaggCredColumn), Me.dt740_012.X1MaggCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The X2 group begins here and mirrors X1 from Debito through MaggCred: six columns, with
        ''' no ZFU or AltEccVersSaldo counterpart.
        ''' </summary>
        Public Property X2Debito() As Long
            Get
                ' Me.Item accepts only a column that belongs to this row's own table; a column
                ' from any other table throws ArgumentException before GetFieldlong is called.
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2DebitoColumn), Me.dt740_012.X2DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X2DebitoColumn), Value, Me.dt740_012.X2DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X2Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2DebitoColumn), Me.dt740_012.X2DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X2Cred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2CredColumn), Me.dt740_012.X2CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X2CredColumn), Value, Me.dt740_012.X2CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X2Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2CredColumn), Me.dt740_012.X2CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X2Ecc keeps the same getter, setter and flagged-reader arrangement as its X1
        ''' counterpart.
        ''' </summary>
        Public Property X2Ecc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2EccColumn), Me.dt740_012.X2EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X2EccColumn), Value, Me.dt740_012.X2EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X2Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2EccColumn), Me.dt740_012.X2EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X2Rimb() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2RimbColumn), Me.dt740_012.X2RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X2RimbColumn), Value, Me.dt740_012.X2RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X2Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2RimbColumn), Me.dt740_012.X2RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X2Comp reads with a False flag by default, like every plain getter in this class.
        ''' </summary>
        Public Property X2Comp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2CompColumn), Me.dt740_012.X2CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X2CompColumn), Value, Me.dt740_012.X2CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X2Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2CompColumn), Me.dt740_012.X2CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X2MaggCred ends the X2 group; its setter, like the others, passes the cell's current
        ''' value ahead of the new one.
        ''' </summary>
        Public Property X2MaggCred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2MaggCredColumn), Me.dt740_012.X2MaggCredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X2MaggCredColumn), Value, Me.dt740_012.X2MaggCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X2MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X2MaggCredColumn), Me.dt740_012.X2MaggCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The X3 group repeats the six-column X2 layout, from X3Debito to X3MaggCred.
        ''' </summary>
        Public Property X3Debito() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3DebitoColumn), Me.dt740_012.X3DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X3DebitoColumn), Value, Me.dt740_012.X3DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X3Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3DebitoColumn), Me.dt740_012.X3DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X3Cred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3CredColumn), Me.dt740_012.X3CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X3CredColumn), Value, Me.dt740_012.X3CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X3Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3CredColumn), Me.dt740_012.X3CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X3Ecc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3EccColumn), Me.dt740_012.X3EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X3EccColumn), Value, Me.dt740_012.X3EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X3Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3EccColumn), Me.dt740_012.X3EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X3Rimb's pair differs from X2Rimb's only in the column object it references.
        ''' </summary>
        Public Property X3Rimb() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3RimbColumn), Me.dt740_012.X3RimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X3RimbColumn), Value, Me.dt740_012.X3RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X3Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3RimbColumn), Me.dt740_012.X3RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X3Comp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3CompColumn), Me.dt740_012.X3CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X3CompColumn), Value, Me.dt740_012.X3CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X3Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3CompColumn), Me.dt740_012.X3CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X3MaggCred is the last column of the X3 group.
        ''' </summary>
        Public Property X3MaggCred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3MaggCredColumn), Me.dt740_012.X3MaggCredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X3MaggCredColumn), Value, Me.dt740_012.X3MaggCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X3MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X3MaggCredColumn), Me.dt740_012.X3MaggCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The X4 group has only three columns (Debito, Cred and Ecc) and has no Rimb, Comp or
        ''' MaggCred accessors.
        ''' </summary>
        Public Property X4Debito() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X4DebitoColumn), Me.dt740_012.X4DebitoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X4DebitoColumn), Value, Me.dt740_012.X4DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X4Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X4DebitoColumn), Me.dt740_012.X4DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X4Cred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X4CredColumn), Me.dt740_012.X4CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X4CredColumn), Value, Me.dt740_012.X4CredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X4Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X4CredColumn), Me.dt740_012.X4CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X4Ecc is the final column the row exposes; its pair follows the same pattern as all the
        ''' others.
        ''' </summary>
        Public Property X4Ecc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X4EccColumn), Me.dt740_012.X4EccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_012.X4EccColumn), Value, Me.dt740_012.X4EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X4Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every flagged reader, calling X4Ecc(False) makes exactly the call the
                ' plain X4Ecc getter makes.
                Return Me.GetFieldlong(Me.Item(Me.dt740_012.X4EccColumn), Me.dt740_012.X4EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

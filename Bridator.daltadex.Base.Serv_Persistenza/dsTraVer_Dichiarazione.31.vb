' Exposes typed accessors for the columns of one table's row, nested inside the partial dataset
' class so that other parts of both partial classes can add members. Each property reads a cell
' through the row's default indexer, using a column object taken from dtF24_014. It hands that
' cell and the column's name to a DataRowBase helper: GetFieldString for text, GetFieldDec for
' decimals, and SetField for every write. Decimal columns usually get two forms: a read/write
' property that always passes False to GetFieldDec, and a read-only overload that forwards the
' caller's Boolean. The row stores values only; no property derives one column from another.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_014Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every string property below has the same shape. The getter gives GetFieldString the raw
        ''' cell plus that column's name, and the setter gives SetField the same cell, the new value
        ''' and the same name. Both halves must point at one column object, or a value written
        ''' through the property would be read back from a different column.
        ''' </summary>
        Public Property SedeINA2() As String
            Get
                Return GetFieldString(Me(dtF24_014.SedeINA2Column), dtF24_014.SedeINA2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.SedeINA2Column), Value, dtF24_014.SedeINA2Column.ColumnName)
            End Set
        End Property

        Public Property PosINA2() As String
            Get
                Return GetFieldString(Me(dtF24_014.PosINA2Column), dtF24_014.PosINA2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.PosINA2Column), Value, dtF24_014.PosINA2Column.ColumnName)
            End Set
        End Property

        Public Property NumINA2() As String
            Get
                Return GetFieldString(Me(dtF24_014.NumINA2Column), dtF24_014.NumINA2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.NumINA2Column), Value, dtF24_014.NumINA2Column.ColumnName)
            End Set
        End Property

        Public Property CausINA2() As String
            Get
                Return GetFieldString(Me(dtF24_014.CausINA2Column), dtF24_014.CausINA2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.CausINA2Column), Value, dtF24_014.CausINA2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessors come in pairs. This read/write form hard-codes False as GetFieldDec's
        ''' third argument, so reading DebINA2 gives the same result as calling the overload below
        ''' with bolNegative set to False.
        ''' </summary>
        Public Property DebINA2() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebINA2Column), dtF24_014.DebINA2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.DebINA2Column), Value, dtF24_014.DebINA2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs only by its Boolean parameter, so VB resolves DebINA2 without an
        ''' argument to the property above and DebINA2(True) to this one. It has no setter, so every
        ''' write goes through the parameterless form, whatever flag the reader later passes.
        ''' </summary>
        Public ReadOnly Property DebINA2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebINA2Column), dtF24_014.DebINA2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreINA2 repeats the DebINA2 pattern on its own column. The two are independent cells,
        ''' and nothing here nets one against the other.
        ''' </summary>
        Public Property CreINA2() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreINA2Column), dtF24_014.CreINA2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.CreINA2Column), Value, dtF24_014.CreINA2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreINA2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreINA2Column), dtF24_014.CreINA2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 3-suffixed group repeats the 2-suffixed group field for field. When copying a group
        ''' to add columns, update every column reference in both getter and setter so that no
        ''' accessor still reads or writes a 2-suffixed column.
        ''' </summary>
        Public Property SedeINA3() As String
            Get
                Return GetFieldString(Me(dtF24_014.SedeINA3Column), dtF24_014.SedeINA3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.SedeINA3Column), Value, dtF24_014.SedeINA3Column.ColumnName)
            End Set
        End Property

        Public Property PosINA3() As String
            Get
                Return GetFieldString(Me(dtF24_014.PosINA3Column), dtF24_014.PosINA3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.PosINA3Column), Value, dtF24_014.PosINA3Column.ColumnName)
            End Set
        End Property

        Public Property NumINA3() As String
            Get
                Return GetFieldString(Me(dtF24_014.NumINA3Column), dtF24_014.NumINA3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.NumINA3Column), Value, dtF24_014.NumINA3Column.ColumnName)
            End Set
        End Property

        Public Property CausINA3() As String
            Get
                Return GetFieldString(Me(dtF24_014.CausINA3Column), dtF24_014.CausINA3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.CausINA3Column), Value, dtF24_014.CausINA3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as DebINA2. The plain property forwards False, and the overload that
        ''' follows forwards the caller's flag to GetFieldDec unchanged.
        ''' </summary>
        Public Property DebINA3() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebINA3Column), dtF24_014.DebINA3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.DebINA3Column), Value, dtF24_014.DebINA3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DebINA3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebINA3Column), dtF24_014.DebINA3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreINA3() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreINA3Column), dtF24_014.CreINA3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.CreINA3Column), Value, dtF24_014.CreINA3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only counterpart of CreINA3. For example, row.CreINA3(True) passes True as the
        ''' third argument, while row.CreINA3 passes False. What the flag changes is decided inside
        ''' GetFieldDec, not here.
        ''' </summary>
        Public ReadOnly Property CreINA3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreINA3Column), dtF24_014.CreINA3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotaleI, TotaleL and SaldoIL are stored columns like any other. This row computes none
        ''' of them from the Deb and Cre fields, so the code that fills the row must keep them
        ''' consistent with the individual lines.
        ''' </summary>
        Public Property TotaleI() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.TotaleIColumn), dtF24_014.TotaleIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.TotaleIColumn), Value, dtF24_014.TotaleIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.TotaleIColumn), dtF24_014.TotaleIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleL() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.TotaleLColumn), dtF24_014.TotaleLColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.TotaleLColumn), Value, dtF24_014.TotaleLColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.TotaleLColumn), dtF24_014.TotaleLColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SegnoIL is a separate string column with no link to SaldoIL in this class. Setting
        ''' SaldoIL does not update SegnoIL, and setting SegnoIL does not change the sign of
        ''' SaldoIL.
        ''' </summary>
        Public Property SegnoIL() As String
            Get
                Return GetFieldString(Me(dtF24_014.SegnoILColumn), dtF24_014.SegnoILColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.SegnoILColumn), Value, dtF24_014.SegnoILColumn.ColumnName)
            End Set
        End Property

        Public Property SaldoIL() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.SaldoILColumn), dtF24_014.SaldoILColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.SaldoILColumn), Value, dtF24_014.SaldoILColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Lets a caller choose the flag handed to GetFieldDec for the balance column. The
        ''' parameterless SaldoIL above always uses False.
        ''' </summary>
        Public ReadOnly Property SaldoIL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.SaldoILColumn), dtF24_014.SaldoILColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EnteENP has no numeric suffix and is held once per row, while the columns that follow
        ''' come in groups suffixed 1 and 2 that share this single value.
        ''' </summary>
        Public Property EnteENP() As String
            Get
                Return GetFieldString(Me(dtF24_014.EnteENPColumn), dtF24_014.EnteENPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.EnteENPColumn), Value, dtF24_014.EnteENPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First suffixed group in this block. It has Sede, Caus and Pos strings, two period
        ''' strings, and a debit/credit pair, each mapped to its own 1-suffixed column.
        ''' </summary>
        Public Property SedeENP1() As String
            Get
                Return GetFieldString(Me(dtF24_014.SedeENP1Column), dtF24_014.SedeENP1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.SedeENP1Column), Value, dtF24_014.SedeENP1Column.ColumnName)
            End Set
        End Property

        Public Property CausENP1() As String
            Get
                Return GetFieldString(Me(dtF24_014.CausENP1Column), dtF24_014.CausENP1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.CausENP1Column), Value, dtF24_014.CausENP1Column.ColumnName)
            End Set
        End Property

        Public Property PosENP1() As String
            Get
                Return GetFieldString(Me(dtF24_014.PosENP1Column), dtF24_014.PosENP1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.PosENP1Column), Value, dtF24_014.PosENP1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PerIniENP1 and PerFinENP1 are typed String and pass through GetFieldString and SetField
        ''' with no parsing. This row does not check their format or that the start comes before the
        ''' end.
        ''' </summary>
        Public Property PerIniENP1() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerIniENP1Column), dtF24_014.PerIniENP1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.PerIniENP1Column), Value, dtF24_014.PerIniENP1Column.ColumnName)
            End Set
        End Property

        Public Property PerFinENP1() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerFinENP1Column), dtF24_014.PerFinENP1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.PerFinENP1Column), Value, dtF24_014.PerFinENP1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Debit for the first group: the read/write form passes False, and the overload below
        ''' passes the caller's Boolean to GetFieldDec.
        ''' </summary>
        Public Property DebENP1() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebENP1Column), dtF24_014.DebENP1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.DebENP1Column), Value, dtF24_014.DebENP1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DebENP1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebENP1Column), dtF24_014.DebENP1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Credit for the first group, stored in its own column. The getter fixes the GetFieldDec
        ''' flag to False, like every parameterless decimal property here.
        ''' </summary>
        Public Property CreENP1() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreENP1Column), dtF24_014.CreENP1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.CreENP1Column), Value, dtF24_014.CreENP1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreENP1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreENP1Column), dtF24_014.CreENP1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second group, with the same layout and member order as the first. Each accessor reads
        ''' and writes its 2-suffixed column, so the two groups can hold different values within one
        ''' row.
        ''' </summary>
        Public Property SedeENP2() As String
            Get
                Return GetFieldString(Me(dtF24_014.SedeENP2Column), dtF24_014.SedeENP2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.SedeENP2Column), Value, dtF24_014.SedeENP2Column.ColumnName)
            End Set
        End Property

        Public Property CausENP2() As String
            Get
                Return GetFieldString(Me(dtF24_014.CausENP2Column), dtF24_014.CausENP2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.CausENP2Column), Value, dtF24_014.CausENP2Column.ColumnName)
            End Set
        End Property

        Public Property PosENP2() As String
            Get
                Return GetFieldString(Me(dtF24_014.PosENP2Column), dtF24_014.PosENP2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.PosENP2Column), Value, dtF24_014.PosENP2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Period strings for the second group are handled exactly like PerIniENP1 and PerFinENP1:
        ''' stored as given, with no validation between start and end.
        ''' </summary>
        Public Property PerIniENP2() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerIniENP2Column), dtF24_014.PerIniENP2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.PerIniENP2Column), Value, dtF24_014.PerIniENP2Column.ColumnName)
            End Set
        End Property

        Public Property PerFinENP2() As String
            Get
                Return GetFieldString(Me(dtF24_014.PerFinENP2Column), dtF24_014.PerFinENP2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtF24_014.PerFinENP2Column), Value, dtF24_014.PerFinENP2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Debit for the second group, read with the flag fixed to False. The read-only overload
        ''' that follows accepts a caller-chosen flag.
        ''' </summary>
        Public Property DebENP2() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebENP2Column), dtF24_014.DebENP2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.DebENP2Column), Value, dtF24_014.DebENP2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DebENP2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.DebENP2Column), dtF24_014.DebENP2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Credit for the second group, and the last accessor in this part of the row class. Only
        ''' the read/write form appears here, so any read through this property passes False to
        ''' GetFieldDec.
        ''' </summary>
        Public Property CreENP2() As Decimal
            Get
                Return GetFieldDec(Me(dtF24_014.CreENP2Column), dtF24_014.CreENP2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtF24_014.CreENP2Column), Value, dtF24_014.CreENP2Column.ColumnName)
            End Set
        End Property

    End Class

End Class

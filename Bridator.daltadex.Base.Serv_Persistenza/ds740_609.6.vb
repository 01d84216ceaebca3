' Extends the typed data set with a row class whose properties read and write single columns of
' the table held in dt740_609, sending every access through helpers inherited from DataRowBase.
' Each getter reads the raw cell with the row indexer and passes it, with the column name, to a
' reader for its type: GetFieldShort, GetFieldlong, GetFieldDec or GetFieldString. Each setter
' passes the current cell value, the new value and the column name to SetField. Every Long and
' Decimal column appears twice: as a read-write property that passes False as the last reader
' argument, and as a read-only overload that forwards the caller's bolNegative flag. String and
' Short columns have only the read-write form. Column objects are looked up through dt740_609 on
' every call, so that member must refer to the owning table before any property is touched.
Partial Public Class ds740_609
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_609Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no flag argument, so unlike the
        ''' Long columns it has no bolNegative overload.
        ''' </summary>
        Public Property NumIns_P14() As Short
            Get
                ' Me(column) returns the stored cell as Object, which may be DBNull.Value; turning
                ' it into a Short, or choosing a fallback for a missing value, is left entirely to
                ' GetFieldShort.
                Return GetFieldShort(Me(Me.dt740_609.NumIns_P14Column), Me.dt740_609.NumIns_P14Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The first argument is the cell's current value rather than the column object, so
                ' SetField sees both the old and the new value; the column name tells it which
                ' field is being written.
                SetField(Me(Me.dt740_609.NumIns_P14Column), Value, Me.dt740_609.NumIns_P14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reading P14ImportoSucc without arguments gives the same result as P14ImportoSucc(False),
        ''' because both call GetFieldlong on the same column and differ only in the flag.
        ''' </summary>
        Public Property P14ImportoSucc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P14ImportoSuccColumn), Me.dt740_609.P14ImportoSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes to this column go only through this setter, since the bolNegative
                ' overload below is ReadOnly.
                SetField(Me(Me.dt740_609.P14ImportoSuccColumn), Value, Me.dt740_609.P14ImportoSuccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic tells this overload apart from the read-write property by its Boolean
        ''' parameter; row.P14ImportoSucc(True) hands True to GetFieldlong, and
        ''' row.P14ImportoSucc(False) matches the plain getter.
        ''' </summary>
        Public ReadOnly Property P14ImportoSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P14ImportoSuccColumn), Me.dt740_609.P14ImportoSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pair of a read-write form and a flagged read-only overload as P14ImportoSucc, bound
        ''' to P14PrezzoSuccColumn.
        ''' </summary>
        Public Property P14PrezzoSucc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P14PrezzoSuccColumn), Me.dt740_609.P14PrezzoSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P14PrezzoSuccColumn), Value, Me.dt740_609.P14PrezzoSuccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative unchanged; any effect of the flag on the returned Long comes from
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property P14PrezzoSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P14PrezzoSuccColumn), Me.dt740_609.P14PrezzoSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String column read through GetFieldString, which takes no flag, so only the read-write
        ''' form exists.
        ''' </summary>
        Public Property P15Calc() As String
            Get
                Return GetFieldString(Me(Me.dt740_609.P15CalcColumn), Me.dt740_609.P15CalcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A String value is stored through the same SetField call used by the numeric
                ' columns; the declared type of Value is the only difference.
                SetField(Me(Me.dt740_609.P15CalcColumn), Value, Me.dt740_609.P15CalcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' P15TotSpeSan is stored in its own column; nothing in this class derives it from the
        ''' P15c2 to P15c8 columns below, so callers must set it themselves.
        ''' </summary>
        Public Property P15TotSpeSan() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15TotSpeSanColumn), Me.dt740_609.P15TotSpeSanColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P15TotSpeSanColumn), Value, Me.dt740_609.P15TotSpeSanColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flagged overload; writing must use the parameterless P15TotSpeSan.
        ''' </summary>
        Public ReadOnly Property P15TotSpeSan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15TotSpeSanColumn), Me.dt740_609.P15TotSpeSanColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' P15c2 through P15c8 repeat one pattern, each bound to its own column, so a change to one
        ''' property leaves the others untouched.
        ''' </summary>
        Public Property P15c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c2Column), Me.dt740_609.P15c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P15c2Column), Value, Me.dt740_609.P15c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c2Column), Me.dt740_609.P15c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as P15c2, bound to P15c3Column.
        ''' </summary>
        Public Property P15c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c3Column), Me.dt740_609.P15c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P15c3Column), Value, Me.dt740_609.P15c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c3Column), Me.dt740_609.P15c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern, bound to P15c4Column.
        ''' </summary>
        Public Property P15c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c4Column), Me.dt740_609.P15c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P15c4Column), Value, Me.dt740_609.P15c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c4Column), Me.dt740_609.P15c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern, bound to P15c5Column.
        ''' </summary>
        Public Property P15c5() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c5Column), Me.dt740_609.P15c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P15c5Column), Value, Me.dt740_609.P15c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c5Column), Me.dt740_609.P15c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern, bound to P15c6Column.
        ''' </summary>
        Public Property P15c6() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c6Column), Me.dt740_609.P15c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P15c6Column), Value, Me.dt740_609.P15c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c6Column), Me.dt740_609.P15c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern, bound to P15c7Column.
        ''' </summary>
        Public Property P15c7() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c7Column), Me.dt740_609.P15c7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P15c7Column), Value, Me.dt740_609.P15c7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c7Column), Me.dt740_609.P15c7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last of the P15c columns, bound to P15c8Column.
        ''' </summary>
        Public Property P15c8() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c8Column), Me.dt740_609.P15c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P15c8Column), Value, Me.dt740_609.P15c8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15c8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P15c8Column), Me.dt740_609.P15c8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column with the usual pair: the parameterless form passes False and the overload at
        ''' the next property forwards the caller's flag.
        ''' </summary>
        Public Property P1_19() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P1_19Column), Me.dt740_609.P1_19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P1_19Column), Value, Me.dt740_609.P1_19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P1_19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P1_19Column), Me.dt740_609.P1_19Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' P21Tot has its own column; this class does not compute it from P21Alt or P21RO.
        ''' </summary>
        Public Property P21Tot() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P21TotColumn), Me.dt740_609.P21TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P21TotColumn), Value, Me.dt740_609.P21TotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P21Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P21TotColumn), Me.dt740_609.P21TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The only Decimal column in the row, read through GetFieldDec instead of GetFieldlong,
        ''' with the same flag convention of False for the parameterless form.
        ''' </summary>
        Public Property P21Alt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_609.P21AltColumn), Me.dt740_609.P21AltColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal is handed to SetField as received; nothing here rounds it or
                ' converts it to a whole number.
                SetField(Me(Me.dt740_609.P21AltColumn), Value, Me.dt740_609.P21AltColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read-only overload for the Decimal column, forwarding bolNegative to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property P21Alt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_609.P21AltColumn), Me.dt740_609.P21AltColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column following the same read-write and flagged read-only pattern as the others.
        ''' </summary>
        Public Property P21RO() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P21ROColumn), Me.dt740_609.P21ROColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P21ROColumn), Value, Me.dt740_609.P21ROColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P21RO(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P21ROColumn), Me.dt740_609.P21ROColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pattern, bound to P21TotContColumn.
        ''' </summary>
        Public Property P21TotCont() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P21TotContColumn), Me.dt740_609.P21TotContColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P21TotContColumn), Value, Me.dt740_609.P21TotContColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P21TotCont(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P21TotContColumn), Me.dt740_609.P21TotContColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String column with no flag overload; P22BCodFis and P22CCodFis below repeat this shape
        ''' on separate columns.
        ''' </summary>
        Public Property P22CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt740_609.P22CodFisColumn), Me.dt740_609.P22CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_609.P22CodFisColumn), Value, Me.dt740_609.P22CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' P22 and P22_3 are separate Long columns, each with its own read-write and flagged
        ''' read-only pair.
        ''' </summary>
        Public Property P22() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22Column), Me.dt740_609.P22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P22Column), Value, Me.dt740_609.P22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22Column), Me.dt740_609.P22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pattern, bound to P22_3Column.
        ''' </summary>
        Public Property P22_3() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22_3Column), Me.dt740_609.P22_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P22_3Column), Value, Me.dt740_609.P22_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P22_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22_3Column), Me.dt740_609.P22_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String column read through GetFieldString; it shares no storage with P22CodFis or
        ''' P22CCodFis.
        ''' </summary>
        Public Property P22BCodFis() As String
            Get
                Return GetFieldString(Me(Me.dt740_609.P22BCodFisColumn), Me.dt740_609.P22BCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_609.P22BCodFisColumn), Value, Me.dt740_609.P22BCodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' P22B and P22B_3 follow the P22 and P22_3 pattern on their own columns.
        ''' </summary>
        Public Property P22B() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22BColumn), Me.dt740_609.P22BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P22BColumn), Value, Me.dt740_609.P22BColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P22B(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22BColumn), Me.dt740_609.P22BColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pattern, bound to P22B_3Column.
        ''' </summary>
        Public Property P22B_3() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22B_3Column), Me.dt740_609.P22B_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P22B_3Column), Value, Me.dt740_609.P22B_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P22B_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22B_3Column), Me.dt740_609.P22B_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Third string column of this shape, bound to P22CCodFisColumn.
        ''' </summary>
        Public Property P22CCodFis() As String
            Get
                Return GetFieldString(Me(Me.dt740_609.P22CCodFisColumn), Me.dt740_609.P22CCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt740_609.P22CCodFisColumn), Value, Me.dt740_609.P22CCodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' P22C uses the same read-write form, passing False to GetFieldlong.
        ''' </summary>
        Public Property P22C() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22CColumn), Me.dt740_609.P22CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt740_609.P22CColumn), Value, Me.dt740_609.P22CColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last flagged overload in the row; as with the others it is ReadOnly, so P22C is assigned
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property P22C(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P22CColumn), Me.dt740_609.P22CColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class

' Gives the _IMP_072Row row type typed access to pairs of columns in its table: for each numeric
' suffix, a string code column (VarAumCodNN) and a Long value column (VarAumValNN). Every getter
' reads the raw cell with the row indexer .Item(column) and passes it, with that column's name, to
' the base helpers GetFieldString or GetFieldlong. Every setter passes the current cell, the new
' value and the column name to SetField. Most value columns have a read-write property that sends
' False as the flag and a read-only overload that forwards bolNegative. The row declares no fields
' of its own, so no call order is needed.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_072Row
        Inherits DataRowBase

#Region "Fields"

#End Region ' Fields

#Region "Public Properties"

        ''' <summary>
        ''' Read-only accessor for the VarAumVal08 column that passes the caller's bolNegative flag
        ''' unchanged to GetFieldlong. It has no setter, so this class offers no way to write the
        ''' column through it. Any conversion or sign handling of the stored value happens inside
        ''' GetFieldlong, because this getter returns that helper's result as it is.
        ''' </summary>
        Public Overloads ReadOnly Property VarAumVal08(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    ' Both arguments come from the same VarAumVal08Column property of dtIMP_072,
                    ' so the cell passed through .Item and the name passed beside it always refer
                    ' to one column.
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal08Column), .dtIMP_072.VarAumVal08Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' String code column paired by suffix with VarAumVal10. Code and value are stored in
        ''' separate columns, so updating both takes two independent assignments, and nothing here
        ''' checks one against the other.
        ''' </summary>
        Public Property VarAumCod10() As String
            Get
                With Me
                    ' .Item with a DataColumn is the standard DataRow indexer and returns the
                    ' stored cell as Object, which can be DBNull. Turning that into a String is
                    ' left to GetFieldString, which also receives the column name.
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod10Column), .dtIMP_072.VarAumCod10Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    ' The getter and setter must name the same column property. If they pointed at
                    ' different columns, a write through this property would not show up on the
                    ' next read of it.
                    .SetField(.Item(.dtIMP_072.VarAumCod10Column), Value, .dtIMP_072.VarAumCod10Column.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Parameterless value accessor. Reading VarAumVal10 makes the same call as
        ''' VarAumVal10(False), because both pass the same cell and name to GetFieldlong and differ
        ''' only in the flag.
        ''' </summary>
        Public Property VarAumVal10() As Long
            Get
                With Me
                    ' Visual Basic chooses the overload from the argument list: row.VarAumVal10
                    ' resolves to this read-write form and row.VarAumVal10(True) to the read-only
                    ' one below. Only this form accepts an assignment.
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal10Column), .dtIMP_072.VarAumVal10Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    ' The current cell content is passed to SetField ahead of the new Long,
                    ' together with the column name, so the base helper sees both the old and the
                    ' new value for this column.
                    .SetField(.Item(.dtIMP_072.VarAumVal10Column), Value, .dtIMP_072.VarAumVal10Column.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' This overload is selected when a Boolean argument is given. Because it is ReadOnly, a
        ''' statement such as row.VarAumVal10(True) = 5 does not compile, so writes must go through
        ''' the parameterless form.
        ''' </summary>
        Public ReadOnly Property VarAumVal10(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    ' Standard DataRow rules apply to the indexer before GetFieldlong runs.
                    ' Reading the current value of a row in the Deleted state throws, and so does
                    ' passing a column that belongs to another table.
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal10Column), .dtIMP_072.VarAumVal10Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Code column for suffix 11. Like every Cod property here, it maps exactly one string
        ''' column and leaves empty or DBNull handling to GetFieldString and SetField.
        ''' </summary>
        Public Property VarAumCod11() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod11Column), .dtIMP_072.VarAumCod11Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod11Column), Value, .dtIMP_072.VarAumCod11Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal11() As Long
            Get
                With Me
                    ' The flag is fixed at False here, so for the same stored cell this read gives
                    ' the same result as VarAumVal11(False).
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal11Column), .dtIMP_072.VarAumVal11Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumVal11Column), Value, .dtIMP_072.VarAumVal11Column.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Callers that want the flag set call VarAumVal11(True). The two reads of one cell differ
        ''' only as far as GetFieldlong treats the flag differently.
        ''' </summary>
        Public ReadOnly Property VarAumVal11(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal11Column), .dtIMP_072.VarAumVal11Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Suffix 12 pair. The Cod and Val columns are distinct DataColumn objects reached through
        ''' dtIMP_072 every time a property is accessed, so no column reference is cached in the
        ''' row.
        ''' </summary>
        Public Property VarAumCod12() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod12Column), .dtIMP_072.VarAumCod12Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod12Column), Value, .dtIMP_072.VarAumCod12Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal12() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal12Column), .dtIMP_072.VarAumVal12Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    ' Assigning VarAumVal12 changes only the VarAumVal12 cell. VarAumCod12 keeps
                    ' its value until it is assigned separately.
                    .SetField(.Item(.dtIMP_072.VarAumVal12Column), Value, .dtIMP_072.VarAumVal12Column.ColumnName)
                End With
            End Set
        End Property

        Public ReadOnly Property VarAumVal12(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    ' Same cell as the parameterless getter above. Only the flag value that
                    ' reaches GetFieldlong changes.
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal12Column), .dtIMP_072.VarAumVal12Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Code column for suffix 13. Reads and writes go straight to the row storage, so a value
        ''' set here is what the next read of VarAumCod13 passes to GetFieldString.
        ''' </summary>
        Public Property VarAumCod13() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod13Column), .dtIMP_072.VarAumCod13Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod13Column), Value, .dtIMP_072.VarAumCod13Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal13() As Long
            Get
                With Me
                    ' Worked case: reading VarAumVal13 calls GetFieldlong(cell,
                    ' "VarAumVal13"-column name, False). Reading VarAumVal13(True) makes the same
                    ' call with True as the last argument.
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal13Column), .dtIMP_072.VarAumVal13Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumVal13Column), Value, .dtIMP_072.VarAumVal13Column.ColumnName)
                End With
            End Set
        End Property

        Public ReadOnly Property VarAumVal13(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal13Column), .dtIMP_072.VarAumVal13Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Code column for suffix 14. Writing through this property changes only VarAumCod14Column
        ''' and leaves VarAumVal14 as it was.
        ''' </summary>
        Public Property VarAumCod14() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod14Column), .dtIMP_072.VarAumCod14Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod14Column), Value, .dtIMP_072.VarAumCod14Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal14() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal14Column), .dtIMP_072.VarAumVal14Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    ' The Long is passed as given to SetField. Any range or sign check on the
                    ' value is not made in this property.
                    .SetField(.Item(.dtIMP_072.VarAumVal14Column), Value, .dtIMP_072.VarAumVal14Column.ColumnName)
                End With
            End Set
        End Property

        Public ReadOnly Property VarAumVal14(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal14Column), .dtIMP_072.VarAumVal14Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Suffix 15 pair, built on the same pattern: one code column, one value column and two
        ''' ways to read the value.
        ''' </summary>
        Public Property VarAumCod15() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod15Column), .dtIMP_072.VarAumCod15Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod15Column), Value, .dtIMP_072.VarAumCod15Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal15() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal15Column), .dtIMP_072.VarAumVal15Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumVal15Column), Value, .dtIMP_072.VarAumVal15Column.ColumnName)
                End With
            End Set
        End Property

        Public ReadOnly Property VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    ' Forwards bolNegative as received. Passing False gives the same call as the
                    ' parameterless VarAumVal15 getter.
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal15Column), .dtIMP_072.VarAumVal15Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Code column for suffix 16. The column name sent to the helpers is read from the
        ''' DataColumn itself, so it stays correct if the table's column is renamed.
        ''' </summary>
        Public Property VarAumCod16() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod16Column), .dtIMP_072.VarAumCod16Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod16Column), Value, .dtIMP_072.VarAumCod16Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal16() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal16Column), .dtIMP_072.VarAumVal16Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    ' Setting VarAumVal16 goes through SetField with VarAumVal16Column only. The
                    ' read-only overload below has no setter to keep in step.
                    .SetField(.Item(.dtIMP_072.VarAumVal16Column), Value, .dtIMP_072.VarAumVal16Column.ColumnName)
                End With
            End Set
        End Property

        Public ReadOnly Property VarAumVal16(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal16Column), .dtIMP_072.VarAumVal16Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Suffix 17 pair. A new pair added on this pattern needs its own Column property on
        ''' dtIMP_072 for both the cell lookup and the name.
        ''' </summary>
        Public Property VarAumCod17() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod17Column), .dtIMP_072.VarAumCod17Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod17Column), Value, .dtIMP_072.VarAumCod17Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal17() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal17Column), .dtIMP_072.VarAumVal17Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumVal17Column), Value, .dtIMP_072.VarAumVal17Column.ColumnName)
                End With
            End Set
        End Property

        Public ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    ' The read-only form for suffix 17 forwards the flag exactly as the other
                    ' read-only value overloads in this class do.
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal17Column), .dtIMP_072.VarAumVal17Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Code column for suffix 24. Its getter and setter use only VarAumCod24Column, and its
        ''' value partner is VarAumVal24.
        ''' </summary>
        Public Property VarAumCod24() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod24Column), .dtIMP_072.VarAumCod24Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod24Column), Value, .dtIMP_072.VarAumCod24Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal24() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal24Column), .dtIMP_072.VarAumVal24Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumVal24Column), Value, .dtIMP_072.VarAumVal24Column.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' For VarAumVal24 the parameterless form is the only writable one. This overload only
        ''' reads, passing bolNegative through.
        ''' </summary>
        Public ReadOnly Property VarAumVal24(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal24Column), .dtIMP_072.VarAumVal24Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Suffix 25 pair. Reading and writing are independent of every other suffix, since each
        ''' property touches a single column.
        ''' </summary>
        Public Property VarAumCod25() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod25Column), .dtIMP_072.VarAumCod25Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod25Column), Value, .dtIMP_072.VarAumCod25Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal25() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal25Column), .dtIMP_072.VarAumVal25Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumVal25Column), Value, .dtIMP_072.VarAumVal25Column.ColumnName)
                End With
            End Set
        End Property

        Public ReadOnly Property VarAumVal25(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal25Column), .dtIMP_072.VarAumVal25Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Code column for suffix 29. As with the other code getters, no flag is passed, because
        ''' GetFieldString takes only the cell and the column name.
        ''' </summary>
        Public Property VarAumCod29() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod29Column), .dtIMP_072.VarAumCod29Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod29Column), Value, .dtIMP_072.VarAumCod29Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal29() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal29Column), .dtIMP_072.VarAumVal29Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumVal29Column), Value, .dtIMP_072.VarAumVal29Column.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Read-only value access for suffix 29. With bolNegative = False it matches
        ''' row.VarAumVal29.
        ''' </summary>
        Public ReadOnly Property VarAumVal29(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal29Column), .dtIMP_072.VarAumVal29Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Suffix 30 pair. Getter and setter both go through VarAumCod30Column, so a round trip of
        ''' write then read touches one cell.
        ''' </summary>
        Public Property VarAumCod30() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod30Column), .dtIMP_072.VarAumCod30Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod30Column), Value, .dtIMP_072.VarAumCod30Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal30() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal30Column), .dtIMP_072.VarAumVal30Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumVal30Column), Value, .dtIMP_072.VarAumVal30Column.ColumnName)
                End With
            End Set
        End Property

        Public ReadOnly Property VarAumVal30(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal30Column), .dtIMP_072.VarAumVal30Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Code column for suffix 31, following the same single-column mapping as the other code
        ''' properties.
        ''' </summary>
        Public Property VarAumCod31() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod31Column), .dtIMP_072.VarAumCod31Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod31Column), Value, .dtIMP_072.VarAumCod31Column.ColumnName)
                End With
            End Set
        End Property

        Public Property VarAumVal31() As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal31Column), .dtIMP_072.VarAumVal31Column.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Long)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumVal31Column), Value, .dtIMP_072.VarAumVal31Column.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for suffix 31. Results differ from the parameterless read only
        ''' where GetFieldlong treats the flag differently.
        ''' </summary>
        Public ReadOnly Property VarAumVal31(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Return .GetFieldlong(.Item(.dtIMP_072.VarAumVal31Column), .dtIMP_072.VarAumVal31Column.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod32 is the last accessor in this class. Its setter, like the others, passes the
        ''' current cell, the new string and the column name to SetField.
        ''' </summary>
        Public Property VarAumCod32() As String
            Get
                With Me
                    Return .GetFieldString(.Item(.dtIMP_072.VarAumCod32Column), .dtIMP_072.VarAumCod32Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(.Item(.dtIMP_072.VarAumCod32Column), Value, .dtIMP_072.VarAumCod32Column.ColumnName)
                End With
            End Set
        End Property

#End Region ' Public Properties

    End Class

End Class

' Adds typed accessors to the rows of a table in a DataSetBase-derived dataset, so callers read
' and write fields as Long, String, Short or Integer instead of raw cell values. Each getter
' passes the raw cell, taken from Me.Item with a column object of dt740_103, together with that
' column's name to a conversion helper inherited from DataRowBase. Each setter passes the current
' cell, the new value and the column name to SetField. Most Long fields come in pairs: a
' read-write property that passes False as the third argument of GetFieldlong, and a read-only
' overload that lets the caller choose that argument.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_103
    Inherits DataSetBase
    Partial Public Class _740_103Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only the read-only, flag-taking form of FC73 is declared in this class. An assignment to
        ''' FC73 cannot bind to it, because the property has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property FC73(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight through to GetFieldlong, so any difference
                ' between the results for True and False depends on that helper alone.
                Return Me.GetFieldlong(Me.Item(dt740_103.FC73Column), dt740_103.FC73Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the read-write view of FC74c1. Its getter passes False, so it returns the same
        ''' value as FC74c1(False) from the overload below for the same cell.
        ''' </summary>
        Public Property FC74c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC74c1Column), dt740_103.FC74c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter hands over the cell's current content along with the new value and
                ' the column name, leaving any comparison or conversion to SetField. The same
                ' three-argument call appears in every setter of this class.
                Me.SetField(Me.Item(dt740_103.FC74c1Column), Value, dt740_103.FC74c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same cell as the property above. Use it when the third
        ''' GetFieldlong argument must be True. Because it is ReadOnly, writes have to go through
        ''' the parameterless form.
        ''' </summary>
        Public ReadOnly Property FC74c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC74c1Column), dt740_103.FC74c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FC74c2 repeats the FC74c1 pattern on its own column. The getter passes False, and the
        ''' flag-taking overload follows.
        ''' </summary>
        Public Property FC74c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC74c2Column), dt740_103.FC74c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_103.FC74c2Column), Value, dt740_103.FC74c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FC74c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC74c2Column), dt740_103.FC74c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FC75c1 to FC75c4 use the same pairing: a read-write property that reads with False and a
        ''' read-only overload that takes the flag. A new field in this group needs both forms and a
        ''' matching column object on dt740_103.
        ''' </summary>
        Public Property FC75c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC75c1Column), dt740_103.FC75c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_103.FC75c1Column), Value, dt740_103.FC75c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FC75c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC75c1Column), dt740_103.FC75c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FC75c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC75c2Column), dt740_103.FC75c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_103.FC75c2Column), Value, dt740_103.FC75c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FC75c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC75c2Column), dt740_103.FC75c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FC75c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC75c3Column), dt740_103.FC75c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_103.FC75c3Column), Value, dt740_103.FC75c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FC75c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC75c3Column), dt740_103.FC75c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FC75c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC75c4Column), dt740_103.FC75c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_103.FC75c4Column), Value, dt740_103.FC75c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FC75c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC75c4Column), dt740_103.FC75c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String fields have no flag overload, because GetFieldString takes only the cell and the
        ''' column name. Whatever the getter returns for an empty or null cell comes from that
        ''' helper.
        ''' </summary>
        Public Property BarrConfA() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_103.BarrConfAColumn), dt740_103.BarrConfAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_103.BarrConfAColumn), Value, dt740_103.BarrConfAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is read and written as plain text through the same helper pair as BarrConfA, with
        ''' no conversion in the accessor itself.
        ''' </summary>
        Public Property BarrCongruiA() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_103.BarrCongruiAColumn), dt740_103.BarrCongruiAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_103.BarrCongruiAColumn), Value, dt740_103.BarrCongruiAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The field is held as a String rather than a date type, so this accessor does no date
        ''' parsing or checking. Callers read and store the text exactly as it is.
        ''' </summary>
        Public Property DatPeriziaA() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_103.DatPeriziaAColumn), dt740_103.DatPeriziaAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_103.DatPeriziaAColumn), Value, dt740_103.DatPeriziaAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other String fields, it passes the value straight through GetFieldString and
        ''' SetField, so any trimming or length rules belong to those helpers or the column.
        ''' </summary>
        Public Property CognomeAttA() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_103.CognomeAttAColumn), dt740_103.CognomeAttAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_103.CognomeAttAColumn), Value, dt740_103.CognomeAttAColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAttA() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_103.NomeAttAColumn), dt740_103.NomeAttAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_103.NomeAttAColumn), Value, dt740_103.NomeAttAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no format check here, so any string reaches SetField unchanged.
        ''' </summary>
        Public Property CodFisAttA() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_103.CodFisAttAColumn), dt740_103.CodFisAttAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_103.CodFisAttAColumn), Value, dt740_103.CodFisAttAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This field is read through GetFieldShort, so it stays within the Short range of -32768
        ''' to 32767. A wider number given to the setter must convert to Short at the call, and
        ''' 40000, for example, overflows there.
        ''' </summary>
        Public Property NumFCFiglio() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_103.NumFCFiglioColumn), dt740_103.NumFCFiglioColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(dt740_103.NumFCFiglioColumn), Value, dt740_103.NumFCFiglioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FC73c1 to FC73c4 spell out Overloads on both the read-write form and the flag-taking
        ''' form, which the language allows within one class. The pairs behave exactly like the FC74
        ''' and FC75 groups.
        ''' </summary>
        Public Overloads Property FC73c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC73c1Column), dt740_103.FC73c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_103.FC73c1Column), Value, dt740_103.FC73c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This returns the FC73c1 cell with the caller's choice of the third GetFieldlong
        ''' argument. It cannot be assigned.
        ''' </summary>
        Public Overloads ReadOnly Property FC73c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC73c1Column), dt740_103.FC73c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter passes False, so FC73c2 and FC73c2(False) read the same value.
        ''' </summary>
        Public Overloads Property FC73c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC73c2Column), dt740_103.FC73c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_103.FC73c2Column), Value, dt740_103.FC73c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property FC73c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC73c2Column), dt740_103.FC73c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The FC73c3 read-write form follows the same pattern. Its setter goes through SetField
        ''' with the current cell and the column name.
        ''' </summary>
        Public Overloads Property FC73c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC73c3Column), dt740_103.FC73c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_103.FC73c3Column), Value, dt740_103.FC73c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property FC73c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC73c3Column), dt740_103.FC73c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The FC73c4 pair closes the FC73 group. As with the others, writes are possible only
        ''' through this parameterless form.
        ''' </summary>
        Public Overloads Property FC73c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC73c4Column), dt740_103.FC73c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(dt740_103.FC73c4Column), Value, dt740_103.FC73c4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property FC73c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_103.FC73c4Column), dt740_103.FC73c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is stored as a String, so GetFieldString and SetField handle it without any
        ''' numeric conversion.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_103.Sys_NumArcColumn), dt740_103.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(dt740_103.Sys_NumArcColumn), Value, dt740_103.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This field is read through GetFieldInt, so it is an Integer. Its setter writes through
        ''' SetField like every other field, and nothing here stops it from being assigned.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(dt740_103.Sys_IdentityColumn), dt740_103.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.Item(dt740_103.Sys_IdentityColumn), Value, dt740_103.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic is Integer-typed like Sys_Identity. Both the read and the write go through
        ''' the same helpers with this column's name.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(dt740_103.Sys_NumDicColumn), dt740_103.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me.Item(dt740_103.Sys_NumDicColumn), Value, dt740_103.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


End Class

' Gives the rows of ds740_058 typed Long properties over a set of its columns, so callers read and
' write cells by property name instead of through the untyped row indexer. Each column gets two
' members with the same name: a read/write property whose getter calls the inherited GetFieldlong
' with the flag False and whose setter calls SetField(Of Long), and a read-only overload that
' forwards a caller-supplied bolNegative flag to GetFieldlong. Every accessor finds its column
' object through dt740_058 and passes that column's current cell value and its ColumnName string
' to the inherited helper. Conversion and any handling of the stored value happen inside those
' helpers. The accessors keep no state of their own, so the row's cells are the only storage.
Partial Public Class ds740_058
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    
    Partial Public Class _740_058Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read/write form for LM40c7. VB resolves a property call with no argument to this
        ''' overload, so row.LM40c7 is the flag-False read, and the parameterized overload below is
        ''' reached only when a caller passes the flag explicitly.
        ''' </summary>
        Public Overloads Property LM40c7() As Long
            Get
                ' Me(column) is the DataRow indexer, so GetFieldlong receives the stored object as
                ' it is, before any conversion to Long, together with the column's name as a
                ' separate argument.
                Return GetFieldlong(Me(Me.dt740_058.LM40c7Column),Me.dt740_058.LM40c7Column.ColumnName,False)
            End Get
            Set
                ' This is the inherited three-argument SetField, not the two-argument
                ' DataRowExtensions form. It receives the cell's present content ahead of the new
                ' value, so it has both at hand. For example, row.LM40c7 = 1200 passes the current
                ' cell object, 1200 and the name of LM40c7Column.
                SetField(Of Long)(Me(Me.dt740_058.LM40c7Column),value,Me.dt740_058.LM40c7Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload. Writes exist only through the parameterless setter, so bolNegative
        ''' can affect how a value is read but never what is stored.
        ''' </summary>
        Public Overloads ReadOnly Property LM40c7(ByVal bolNegative As Boolean) As Long
            Get
                ' This matches the getter above except that bolNegative is forwarded instead of
                ' the constant False. As a result, row.LM40c7(False) and row.LM40c7 return the
                ' same result for the same cell.
                Return GetFieldlong(Me(Me.dt740_058.LM40c7Column),Me.dt740_058.LM40c7Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same two-member pattern for LM40c8. The getter, the setter and the flag overload must
        ''' all name LM40c8Column. Pointing any one of them at a neighbouring column would make the
        ''' same property name read and write different cells.
        ''' </summary>
        Public Overloads Property LM40c8() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c8Column),Me.dt740_058.LM40c8Column.ColumnName,False)
            End Get
            Set
                ' Only the cell addressed through LM40c8Column is handed to SetField, so assigning
                ' LM40c8 leaves every other column of the row as it was.
                SetField(Of Long)(Me(Me.dt740_058.LM40c8Column),value,Me.dt740_058.LM40c8Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c8Column),Me.dt740_058.LM40c8Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The LM40c9 accessors differ from the ones above only in the column object whose value
        ''' and name they pass.
        ''' </summary>
        Public Overloads Property LM40c9() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c9Column),Me.dt740_058.LM40c9Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c9Column),value,Me.dt740_058.LM40c9Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c9Column),Me.dt740_058.LM40c9Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c10() As Long
            Get
                ' The name string is read from LM40c10Column.ColumnName on every call rather than
                ' held in a literal. If the column is renamed in the table, the helpers receive
                ' the new name without any change here.
                Return GetFieldlong(Me(Me.dt740_058.LM40c10Column),Me.dt740_058.LM40c10Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c10Column),value,Me.dt740_058.LM40c10Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c10(ByVal bolNegative As Boolean) As Long
            Get
                ' A call such as row.LM40c10(True) reaches GetFieldlong with the flag set to True.
                ' What that flag changes is decided inside GetFieldlong, not in this property.
                Return GetFieldlong(Me(Me.dt740_058.LM40c10Column),Me.dt740_058.LM40c10Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c11() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c11Column),Me.dt740_058.LM40c11Column.ColumnName,False)
            End Get
            Set
                ' The setter takes a Long, so a caller assigning a fractional or wider value needs
                ' a conversion to Long before SetField is reached. A Decimal outside the Long
                ' range raises OverflowException during that conversion, and nothing is written.
                SetField(Of Long)(Me(Me.dt740_058.LM40c11Column),value,Me.dt740_058.LM40c11Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c11Column),Me.dt740_058.LM40c11Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Values stored through these setters are 64-bit signed integers, from
        ''' -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807.
        ''' </summary>
        Public Overloads Property LM40c12() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c12Column),Me.dt740_058.LM40c12Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c12Column),value,Me.dt740_058.LM40c12Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c12Column),Me.dt740_058.LM40c12Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c13() As Long
            Get
                ' The LM40c13 getter takes the cell object fresh on each read. No cached copy is
                ' kept, so a value written through the row indexer or another accessor is seen at
                ' once.
                Return GetFieldlong(Me(Me.dt740_058.LM40c13Column),Me.dt740_058.LM40c13Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c13Column),value,Me.dt740_058.LM40c13Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c13Column),Me.dt740_058.LM40c13Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Property names mirror the column names exactly, so LM40c15 reads and writes
        ''' LM40c15Column. No accessor here maps one name onto a differently numbered column.
        ''' </summary>
        Public Overloads Property LM40c15() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c15Column),Me.dt740_058.LM40c15Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c15Column),value,Me.dt740_058.LM40c15Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c15Column),Me.dt740_058.LM40c15Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c16() As Long
            Get
                ' As with every parameterless getter in this class, the flag is fixed at False, so
                ' a caller cannot change the read behaviour without switching to the overload
                ' below.
                Return GetFieldlong(Me(Me.dt740_058.LM40c16Column),Me.dt740_058.LM40c16Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c16Column),value,Me.dt740_058.LM40c16Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c16Column),Me.dt740_058.LM40c16Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c17() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c17Column),Me.dt740_058.LM40c17Column.ColumnName,False)
            End Get
            Set
                ' Each assignment to LM40c17 calls SetField once. Assigning the same value twice
                ' makes two calls, and any comparison of old and new values is left to SetField.
                SetField(Of Long)(Me(Me.dt740_058.LM40c17Column),value,Me.dt740_058.LM40c17Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c17Column),Me.dt740_058.LM40c17Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c20() As Long
            Get
                ' LM40c20 through LM40c23 use the same Long accessors. Their numbering plays no
                ' part in behaviour, because each property is bound only to the column object it
                ' names.
                Return GetFieldlong(Me(Me.dt740_058.LM40c20Column),Me.dt740_058.LM40c20Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c20Column),value,Me.dt740_058.LM40c20Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c20Column),Me.dt740_058.LM40c20Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c21() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c21Column),Me.dt740_058.LM40c21Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c21Column),value,Me.dt740_058.LM40c21Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c21Column),Me.dt740_058.LM40c21Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c22() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c22Column),Me.dt740_058.LM40c22Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c22Column),value,Me.dt740_058.LM40c22Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c22Column),Me.dt740_058.LM40c22Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c23() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c23Column),Me.dt740_058.LM40c23Column.ColumnName,False)
            End Get
            Set
                ' Because both overloads share the name LM40c23, adding a third overload with the
                ' same parameter list would not compile. A different reading option would need a
                ' different parameter type or a new name.
                SetField(Of Long)(Me(Me.dt740_058.LM40c23Column),value,Me.dt740_058.LM40c23Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c23Column),Me.dt740_058.LM40c23Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c40() As Long
            Get
                ' LM40c40 and LM40c41 follow the same rules as the lower-numbered columns. Only
                ' the column object passed to the helpers changes.
                Return GetFieldlong(Me(Me.dt740_058.LM40c40Column),Me.dt740_058.LM40c40Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c40Column),value,Me.dt740_058.LM40c40Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c40(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c40Column),Me.dt740_058.LM40c40Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c41() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c41Column),Me.dt740_058.LM40c41Column.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c41Column),value,Me.dt740_058.LM40c41Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c41(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c41Column),Me.dt740_058.LM40c41Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c1_DaCR() As Long
            Get
                ' Suffixed columns such as LM40c1_DaCR use the same Long accessors as the plain
                ' numbered ones. The suffix is simply part of the column name sent to the helpers
                ' and gets no special handling in this class.
                Return GetFieldlong(Me(Me.dt740_058.LM40c1_DaCRColumn),Me.dt740_058.LM40c1_DaCRColumn.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c1_DaCRColumn),value,Me.dt740_058.LM40c1_DaCRColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c1_DaCR(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c1_DaCRColumn),Me.dt740_058.LM40c1_DaCRColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c2_Man() As Long
            Get
                ' LM40c2_Man, LM40c2_DaCR and LM40c2_DaCE are three separate columns with their
                ' own cells. Writing one of them never changes the others, because each setter
                ' addresses only its own column.
                Return GetFieldlong(Me(Me.dt740_058.LM40c2_ManColumn),Me.dt740_058.LM40c2_ManColumn.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c2_ManColumn),value,Me.dt740_058.LM40c2_ManColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c2_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c2_ManColumn),Me.dt740_058.LM40c2_ManColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c2_DaCR() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c2_DaCRColumn),Me.dt740_058.LM40c2_DaCRColumn.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c2_DaCRColumn),value,Me.dt740_058.LM40c2_DaCRColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c2_DaCR(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c2_DaCRColumn),Me.dt740_058.LM40c2_DaCRColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c2_DaCE() As Long
            Get
                ' The LM40c2_DaCE flag overload below reads the same cell this setter writes, so a
                ' value stored here is what both getters convert.
                Return GetFieldlong(Me(Me.dt740_058.LM40c2_DaCEColumn),Me.dt740_058.LM40c2_DaCEColumn.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c2_DaCEColumn),value,Me.dt740_058.LM40c2_DaCEColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c2_DaCE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c2_DaCEColumn),Me.dt740_058.LM40c2_DaCEColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c4_Man() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c4_ManColumn),Me.dt740_058.LM40c4_ManColumn.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c4_ManColumn),value,Me.dt740_058.LM40c4_ManColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c4_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c4_ManColumn),Me.dt740_058.LM40c4_ManColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c4_Calc() As Long
            Get
                ' Despite its suffix, LM40c4_Calc has no computation in this class. Its getter and
                ' setter move a stored Long exactly as the other accessors do.
                Return GetFieldlong(Me(Me.dt740_058.LM40c4_CalcColumn),Me.dt740_058.LM40c4_CalcColumn.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c4_CalcColumn),value,Me.dt740_058.LM40c4_CalcColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c4_Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_058.LM40c4_CalcColumn),Me.dt740_058.LM40c4_CalcColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property LM40c5_Man() As Long
            Get
                ' This is the last accessor pair. A new column becomes reachable in the same typed
                ' way only when both members are added and bound to that column's own object from
                ' dt740_058.
                Return GetFieldlong(Me(Me.dt740_058.LM40c5_ManColumn),Me.dt740_058.LM40c5_ManColumn.ColumnName,False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_058.LM40c5_ManColumn),value,Me.dt740_058.LM40c5_ManColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property LM40c5_Man(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the flag-taking read for LM40c5_Man, paired with the read/write property
                ' above under the same name and column.
                Return GetFieldlong(Me(Me.dt740_058.LM40c5_ManColumn),Me.dt740_058.LM40c5_ManColumn.ColumnName,bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

' Gives typed Long and Short access to numeric columns of a data row, so callers read and assign
' plain numbers instead of raw cell objects. Every getter reads the cell through the DataRow
' indexer, using a column object taken from dt740_109, and passes it with that column's name to
' GetFieldlong or GetFieldShort inherited from DataRowBase. Every setter passes the cell's present
' content, the incoming value and the column name to SetField. Each Long field also has a
' read-only overload taking bolNegative, which differs from the plain getter only in forwarding
' that flag. The accessors keep no state of their own.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_109
    Inherits DataSetBase

    Partial Public Class _740_109Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless form always forwards False as the third argument, so reading row.T25c2
        ''' gives the same result as row.T25c2(False).
        ''' </summary>
        Public Property T25c2() As Long
            Get
                ' Me(column) uses the standard DataRow indexer. If the row has been deleted, the
                ' indexer throws before GetFieldlong runs, so this getter cannot read a deleted
                ' row.
                Return GetFieldlong(Me(dt740_109.T25c2Column), dt740_109.T25c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell content is read through the indexer first and passed as the
                ' first argument. On a deleted row that read throws, so the setter fails before
                ' SetField is reached.
                SetField(Me(dt740_109.T25c2Column), value, dt740_109.T25c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells this read-only overload apart from the read/write property by its
        ''' parameter. Callers pick it by writing T25c2(True) or T25c2(False); it cannot be assigned
        ''' to.
        ''' </summary>
        Public ReadOnly Property T25c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the plain getter is that bolNegative is passed through
                ' unchanged. How GetFieldlong uses the flag is decided there.
                Return GetFieldlong(Me(dt740_109.T25c2Column), dt740_109.T25c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same read/write pattern as T25c2, applied to T25TotCorrColumn.
        ''' </summary>
        Public Property T25TotCorr() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T25TotCorrColumn), dt740_109.T25TotCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T25TotCorrColumn), value, dt740_109.T25TotCorrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload passes bolNegative to GetFieldlong, while the plain getter passes False.
        ''' </summary>
        Public ReadOnly Property T25TotCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T25TotCorrColumn), dt740_109.T25TotCorrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter passes False; writes go through SetField with T25TotPlusColumn's name.
        ''' </summary>
        Public Property T25TotPlus() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T25TotPlusColumn), dt740_109.T25TotPlusColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T25TotPlusColumn), value, dt740_109.T25TotPlusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T25TotPlus(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T25TotPlusColumn), dt740_109.T25TotPlusColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short fields use GetFieldShort, which takes no bolNegative argument, so this property
        ''' has no overloaded read-only form.
        ''' </summary>
        Public Property NumModT25() As Short
            Get
                ' The cell object and the column name are the only inputs to GetFieldShort. Any
                ' conversion of the stored value into a Short happens inside it.
                Return GetFieldShort(Me(dt740_109.NumModT25Column), dt740_109.NumModT25Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value is typed Short, so callers must supply a number from -32,768 to
                ' 32,767. Under default overflow checking, assigning an Integer of 40000 fails in
                ' the conversion to Short before SetField is called.
                SetField(Me(dt740_109.NumModT25Column), value, dt740_109.NumModT25Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' T26Calc follows the NumModT25 pattern. It is a single read/write Short with no
        ''' bolNegative overload.
        ''' </summary>
        Public Property T26Calc() As Short
            Get
                Return GetFieldShort(Me(dt740_109.T26CalcColumn), dt740_109.T26CalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_109.T26CalcColumn), value, dt740_109.T26CalcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The plain getter forwards False; the setter writes through SetField on T26c1Column.
        ''' </summary>
        Public Property T26c1() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T26c1Column), dt740_109.T26c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T26c1Column), value, dt740_109.T26c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flag pass-through as the other Long overloads. A value read with True may differ
        ''' from the plain getter only as GetFieldlong decides.
        ''' </summary>
        Public ReadOnly Property T26c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T26c1Column), dt740_109.T26c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Read/write Long over T26c2Column, paired with the read-only flagged overload below.
        ''' </summary>
        Public Property T26c2() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T26c2Column), dt740_109.T26c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T26c2Column), value, dt740_109.T26c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T26c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T26c2Column), dt740_109.T26c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' T27c1 repeats the Long pattern. Getting and setting both depend on the row still being
        ''' readable through the indexer.
        ''' </summary>
        Public Property T27c1() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T27c1Column), dt740_109.T27c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T27c1Column), value, dt740_109.T27c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T27c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T27c1Column), dt740_109.T27c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The parameterless getter passes False and the setter passes the present cell content,
        ''' new value and column name.
        ''' </summary>
        Public Property T27c2() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T27c2Column), dt740_109.T27c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T27c2Column), value, dt740_109.T27c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T27c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T27c2Column), dt740_109.T27c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Long accessor pair for T28c1Column, built the same way as the T25 and T26 fields.
        ''' </summary>
        Public Property T28c1() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T28c1Column), dt740_109.T28c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T28c1Column), value, dt740_109.T28c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T28c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T28c1Column), dt740_109.T28c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Read/write Long over T28c2Column; the overload below accepts the bolNegative flag.
        ''' </summary>
        Public Property T28c2() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T28c2Column), dt740_109.T28c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T28c2Column), value, dt740_109.T28c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T28c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T28c2Column), dt740_109.T28c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same shape as T25TotCorr, bound to T28TotCorrColumn.
        ''' </summary>
        Public Property T28TotCorr() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T28TotCorrColumn), dt740_109.T28TotCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T28TotCorrColumn), value, dt740_109.T28TotCorrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong; calling it with False gives what the plain
        ''' T28TotCorr getter returns.
        ''' </summary>
        Public ReadOnly Property T28TotCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T28TotCorrColumn), dt740_109.T28TotCorrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Read/write Long over T28TotPlusColumn, with the usual flagged overload.
        ''' </summary>
        Public Property T28TotPlus() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T28TotPlusColumn), dt740_109.T28TotPlusColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T28TotPlusColumn), value, dt740_109.T28TotPlusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T28TotPlus(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T28TotPlusColumn), dt740_109.T28TotPlusColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short accessor like NumModT25. Assigned values must fit the Short range, and there is no
        ''' bolNegative overload.
        ''' </summary>
        Public Property NumModT28() As Short
            Get
                Return GetFieldShort(Me(dt740_109.NumModT28Column), dt740_109.NumModT28Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_109.NumModT28Column), value, dt740_109.NumModT28Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Short accessor like T26Calc. Reads use GetFieldShort and writes use SetField with
        ''' T29CalcColumn's name.
        ''' </summary>
        Public Property T29Calc() As Short
            Get
                Return GetFieldShort(Me(dt740_109.T29CalcColumn), dt740_109.T29CalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_109.T29CalcColumn), value, dt740_109.T29CalcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Long pair over T29c1Column. The getter's fixed False matches calling the overload with
        ''' False.
        ''' </summary>
        Public Property T29c1() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T29c1Column), dt740_109.T29c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T29c1Column), value, dt740_109.T29c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T29c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T29c1Column), dt740_109.T29c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Long pair over T29c2Column, following the same delegation to GetFieldlong and SetField.
        ''' </summary>
        Public Property T29c2() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T29c2Column), dt740_109.T29c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T29c2Column), value, dt740_109.T29c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T29c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T29c2Column), dt740_109.T29c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' T30 uses the same Long pattern as the suffixed fields: a read/write property plus a
        ''' flagged read-only overload.
        ''' </summary>
        Public Property T30() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T30Column), dt740_109.T30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T30Column), value, dt740_109.T30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T30(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T30Column), dt740_109.T30Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Read/write Long over T31c1Column; the plain getter forwards False.
        ''' </summary>
        Public Property T31c1() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T31c1Column), dt740_109.T31c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T31c1Column), value, dt740_109.T31c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T31c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T31c1Column), dt740_109.T31c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Read/write Long over T31c2Column, with the bolNegative overload following it.
        ''' </summary>
        Public Property T31c2() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T31c2Column), dt740_109.T31c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T31c2Column), value, dt740_109.T31c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T31c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T31c2Column), dt740_109.T31c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Long accessor pair for T32c1Column, built like the T28 and T29 fields.
        ''' </summary>
        Public Property T32c1() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T32c1Column), dt740_109.T32c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T32c1Column), value, dt740_109.T32c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T32c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T32c1Column), dt740_109.T32c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Read/write Long over T32c2Column; a deleted row makes both get and set throw at the
        ''' indexer.
        ''' </summary>
        Public Property T32c2() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T32c2Column), dt740_109.T32c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T32c2Column), value, dt740_109.T32c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T32c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T32c2Column), dt740_109.T32c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same shape as T25TotCorr and T28TotCorr, bound to T32TotCorrColumn.
        ''' </summary>
        Public Property T32TotCorr() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T32TotCorrColumn), dt740_109.T32TotCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T32TotCorrColumn), value, dt740_109.T32TotCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T32TotCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T32TotCorrColumn), dt740_109.T32TotCorrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Read/write Long over T32TotPlusColumn, paired with the flagged read-only overload below.
        ''' </summary>
        Public Property T32TotPlus() As Long
            Get
                Return GetFieldlong(Me(dt740_109.T32TotPlusColumn), dt740_109.T32TotPlusColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_109.T32TotPlusColumn), value, dt740_109.T32TotPlusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T32TotPlus(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_109.T32TotPlusColumn), dt740_109.T32TotPlusColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short accessor matching NumModT25 and NumModT28, bound to NumModT32Column.
        ''' </summary>
        Public Property NumModT32() As Short
            Get
                Return GetFieldShort(Me(dt740_109.NumModT32Column), dt740_109.NumModT32Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The Short value is handed to SetField together with the current cell content and
                ' the column name, exactly as the other setters do.
                SetField(Me(dt740_109.NumModT32Column), value, dt740_109.NumModT32Column.ColumnName)
            End Set
        End Property
    End Class

End Class

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_035
    Inherits DataSetBase
    Partial Public Class _740_035Row
        Inherits DataRowBase


        ''' <summary>
        ''' Each figure is exposed twice under one name: this read/write form and a read-only form
        ''' that takes bolNegative. Writes go only through this form, and its getter always passes
        ''' False as the negative-value flag.
        ''' </summary>
        Public Property LMAut_1() As Int64
            Get
                ' The cell value, its column name and the flag all go to GetFieldlong. Any
                ' handling of DBNull or of negative figures therefore lives in the base class and
                ' is the same for every column of this row.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_1Column), Me.dt740_035.LMAut_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The type argument pins the written value to Int64, the same type the getter
                ' returns. The column name travels with the value so the base receives it on
                ' writes as well as reads.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.LMAut_1Column), Value, Me.dt740_035.LMAut_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload is for callers that must choose the negative-value treatment.
        ''' LMAut_1(False) returns the same as LMAut_1, since both make the identical base call with
        ''' False.
        ''' </summary>
        Public ReadOnly Property LMAut_1(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is forwarded unchanged; this row applies no sign rule of its own.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_1Column), Me.dt740_035.LMAut_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same get/set/flag pattern as LMAut_1, for the next column of period 1. Within each
        ''' suffix _1 to _5 the columns follow the order LMAut, S8, PerdIllAut, S8Ill,
        ''' TotPerditeAut.
        ''' </summary>
        Public Property S8_1() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_1Column), Me.dt740_035.S8_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The setter passes Value to SetField unchanged. For example, assigning S8_1 =
                ' -250 hands -250 to the base, because this row applies no sign rule on writes and
                ' the flag exists only on reads.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.S8_1Column), Value, Me.dt740_035.S8_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between the two S8_1 members by their argument list. S8_1 binds the read/write
        ''' form and S8_1(True) binds this one. A statement such as S8_1(True) = 5 does not compile,
        ''' because this form has no setter.
        ''' </summary>
        Public ReadOnly Property S8_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_1Column), Me.dt740_035.S8_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIllAut_1() As Int64
            Get
                ' Every call fetches the column object from dt740_035 twice, once to address the
                ' cell and once for its name. When a block is copied for another column, both
                ' references must change together, or the base would receive a name that belongs
                ' to a different cell.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIllAut_1Column), Me.dt740_035.PerdIllAut_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Any Int64 is accepted here, including zero and negatives, and this row does no
                ' range check. Because the type is Int64, a figure such as 3000000000, which does
                ' not fit in Int32, is still valid.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.PerdIllAut_1Column), Value, Me.dt740_035.PerdIllAut_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIllAut_1(ByVal bolNegative As Boolean) As Int64
            Get
                ' This reads the same cell as PerdIllAut_1, and the two members differ only in the
                ' third argument. PerdIllAut_1(False) and PerdIllAut_1 therefore stay equal only
                ' as long as both are edited together.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIllAut_1Column), Me.dt740_035.PerdIllAut_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8Ill_1() As Int64
            Get
                ' S8Ill_1 has its own column, separate from S8_1, so setting one of them leaves
                ' the other untouched.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8Ill_1Column), Me.dt740_035.S8Ill_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The setter does not compare the new value with the current cell first, so
                ' storing the same number twice still reaches SetField each time.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.S8Ill_1Column), Value, Me.dt740_035.S8Ill_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8Ill_1(ByVal bolNegative As Boolean) As Int64
            Get
                ' S8Ill_1(True) and S8Ill_1(False) read the same cell, so any difference between
                ' their results comes from GetFieldlong and not from this row.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8Ill_1Column), Me.dt740_035.S8Ill_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerditeAut_1 is its own stored column with an independent setter. Nothing in this row
        ''' recomputes it from the other figures of period 1, so a caller that changes a component
        ''' must update the total as well.
        ''' </summary>
        Public Property TotPerditeAut_1() As Int64
            Get
                ' The getter does no addition. It returns what is stored in TotPerditeAut_1Column,
                ' passed through GetFieldlong with the flag False.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerditeAut_1Column), Me.dt740_035.TotPerditeAut_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.TotPerditeAut_1Column), Value, Me.dt740_035.TotPerditeAut_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerditeAut_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerditeAut_1Column), Me.dt740_035.TotPerditeAut_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Period 2 repeats the five-column layout of period 1. A change to one accessor pair
        ''' normally has to be mirrored in every period so the overloads stay consistent.
        ''' </summary>
        Public Property LMAut_2() As Int64
            Get
                ' The period number exists only in the column names, so no index parameter lets
                ' code loop over the periods. Each period is reached through its own properties.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_2Column), Me.dt740_035.LMAut_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' A write to period 2 touches only LMAut_2Column. Nothing here copies a value over
                ' from period 1 or carries one forward to it.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.LMAut_2Column), Value, Me.dt740_035.LMAut_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LMAut_2(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is the only argument that differs from the LMAut_2 getter above, so a
                ' caller that chooses the treatment on each call should use this overload rather
                ' than the plain property.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_2Column), Me.dt740_035.LMAut_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8_2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_2Column), Me.dt740_035.S8_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.S8_2Column), Value, Me.dt740_035.S8_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8_2(ByVal bolNegative As Boolean) As Int64
            Get
                ' Like every bolNegative overload in this row, this one has no setter, so values
                ' for S8_2 are stored only through the plain property.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_2Column), Me.dt740_035.S8_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIllAut_2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIllAut_2Column), Me.dt740_035.PerdIllAut_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.PerdIllAut_2Column), Value, Me.dt740_035.PerdIllAut_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIllAut_2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIllAut_2Column), Me.dt740_035.PerdIllAut_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8Ill_2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8Ill_2Column), Me.dt740_035.S8Ill_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writing S8Ill_2 does not touch S8Ill_1 or the S8Ill column of any other period,
                ' because each suffix is a separate cell.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.S8Ill_2Column), Value, Me.dt740_035.S8Ill_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8Ill_2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8Ill_2Column), Me.dt740_035.S8Ill_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with period 1, this total is written only by its own setter and is not derived from
        ''' the period 2 figures.
        ''' </summary>
        Public Property TotPerditeAut_2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerditeAut_2Column), Me.dt740_035.TotPerditeAut_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.TotPerditeAut_2Column), Value, Me.dt740_035.TotPerditeAut_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerditeAut_2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerditeAut_2Column), Me.dt740_035.TotPerditeAut_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Period 3, same layout and the same rule that the total column is set independently.
        ''' </summary>
        Public Property LMAut_3() As Int64
            Get
                ' Period 3 repeats the same column order. A caller that needs all five figures of
                ' a period reads five separate properties, each with its own cell lookup.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_3Column), Me.dt740_035.LMAut_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.LMAut_3Column), Value, Me.dt740_035.LMAut_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LMAut_3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_3Column), Me.dt740_035.LMAut_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8_3() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_3Column), Me.dt740_035.S8_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.S8_3Column), Value, Me.dt740_035.S8_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8_3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_3Column), Me.dt740_035.S8_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIllAut_3() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIllAut_3Column), Me.dt740_035.PerdIllAut_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' For example, setting PerdIllAut_3 = 0 passes 0 to SetField like any other
                ' number. This row gives zero no special meaning, such as clearing the cell.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.PerdIllAut_3Column), Value, Me.dt740_035.PerdIllAut_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIllAut_3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIllAut_3Column), Me.dt740_035.PerdIllAut_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8Ill_3() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8Ill_3Column), Me.dt740_035.S8Ill_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.S8Ill_3Column), Value, Me.dt740_035.S8Ill_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8Ill_3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8Ill_3Column), Me.dt740_035.S8Ill_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerditeAut_3() As Int64
            Get
                ' The period 3 total is read with the flag False, as every plain getter in this
                ' row is. A caller that needs the other treatment uses TotPerditeAut_3(True).
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerditeAut_3Column), Me.dt740_035.TotPerditeAut_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.TotPerditeAut_3Column), Value, Me.dt740_035.TotPerditeAut_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerditeAut_3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerditeAut_3Column), Me.dt740_035.TotPerditeAut_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Period 4, same layout as the earlier periods.
        ''' </summary>
        Public Property LMAut_4() As Int64
            Get
                ' Period 4 starts here. LMAut_4Column is named directly on dt740_035, like every
                ' other accessor, so renaming a column property on the table means changing each
                ' accessor that names it.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_4Column), Me.dt740_035.LMAut_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.LMAut_4Column), Value, Me.dt740_035.LMAut_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LMAut_4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_4Column), Me.dt740_035.LMAut_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8_4() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_4Column), Me.dt740_035.S8_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.S8_4Column), Value, Me.dt740_035.S8_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8_4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_4Column), Me.dt740_035.S8_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIllAut_4() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIllAut_4Column), Me.dt740_035.PerdIllAut_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' A write here changes only PerdIllAut_4Column. S8Ill_4 and TotPerditeAut_4 keep
                ' their current contents until their own setters are called.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.PerdIllAut_4Column), Value, Me.dt740_035.PerdIllAut_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIllAut_4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIllAut_4Column), Me.dt740_035.PerdIllAut_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8Ill_4() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8Ill_4Column), Me.dt740_035.S8Ill_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.S8Ill_4Column), Value, Me.dt740_035.S8Ill_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8Ill_4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8Ill_4Column), Me.dt740_035.S8Ill_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerditeAut_4() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerditeAut_4Column), Me.dt740_035.TotPerditeAut_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Storing the period 4 total does not check it against S8_4, PerdIllAut_4 or the
                ' other period 4 figures, and any Int64 is passed on to SetField.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.TotPerditeAut_4Column), Value, Me.dt740_035.TotPerditeAut_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerditeAut_4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.TotPerditeAut_4Column), Me.dt740_035.TotPerditeAut_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Period 5 starts here, using the same column order and accessor pattern.
        ''' </summary>
        Public Property LMAut_5() As Int64
            Get
                ' Period 5 begins here. This part covers LMAut_5, S8_5 and the read/write form of
                ' PerdIllAut_5, and the other partial file of _740_035Row continues the period
                ' with the remaining members.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_5Column), Me.dt740_035.LMAut_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.LMAut_5Column), Value, Me.dt740_035.LMAut_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LMAut_5(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.LMAut_5Column), Me.dt740_035.LMAut_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8_5() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_5Column), Me.dt740_035.S8_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' S8_5 is the last column of period 5 that has both its read/write form and its
                ' sign overload in this part. The S8Ill_5 pair of the same period is declared in
                ' the other partial file.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.S8_5Column), Value, Me.dt740_035.S8_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S8_5(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_035.S8_5Column), Me.dt740_035.S8_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIllAut_5() As Int64
            Get
                ' The read/write form of PerdIllAut_5 is declared here, while its read-only
                ' bolNegative overload sits in the other partial file. Partial merges both parts
                ' into one class, so callers still see a single overloaded pair.
                Return MyBase.GetFieldlong(Me(Me.dt740_035.PerdIllAut_5Column), Me.dt740_035.PerdIllAut_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Here the type argument is named as System.Int64, while the setters in the other
                ' partial file pass a Long without naming it. Long and Int64 are the same type in
                ' VB, so both styles hand SetField a 64-bit integer.
                MyBase.SetField(Of System.Int64)(Me(Me.dt740_035.PerdIllAut_5Column), Value, Me.dt740_035.PerdIllAut_5Column.ColumnName)
            End Set
        End Property


    End Class

End Class

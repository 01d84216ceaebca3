' Typed properties on the _740_015Row class, nested in the ds740_015 data set, read and write
' single cells of a row as Short or Decimal values. Every getter takes a column object from the
' row's dt740_015 member, reads that cell through MyBase.Item, and passes the cell and the
' column's name to a base-class helper that returns the typed result. Every setter hands the new
' value, the same cell and the column name to MyBase.SetField. Each Decimal column has two
' readers: a read-write property that always passes False as the third argument, and a read-only
' overload that lets the caller choose it. The class declares no fields, so the values live only
' in the row's cells.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_015
    Inherits DataSetBase
    Partial Public Class _740_015Row
        Inherits DataRowBase

        ''' <summary>
        ''' The Short columns appear in a fixed pattern: C_GGAnnoSol_3 first, then a C_GGPeriodo_n
        ''' and C_GGAnnoSol_n pair for each n from 4 to 6. Adding a column to the table means adding
        ''' a matching property here with the same column reference in both accessors.
        ''' </summary>
        Public Property C_GGAnnoSol_3() As Short
            Get
                ' The conversion to Short is left to GetFieldShort. The column name is passed
                ' alongside the cell value, so the helper has both the cell's content and the name
                ' to work with.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_015.C_GGAnnoSol_3Column), Me.dt740_015.C_GGAnnoSol_3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' SetField gets the cell's current content and the column name, not the column
                ' object itself. The getter and setter must refer to the same dt740_015 column, or
                ' a value written here would be read back from a different cell.
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_GGAnnoSol_3Column), value, Me.dt740_015.C_GGAnnoSol_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This opens the Periodo/AnnoSol pair for index 4. It uses the same GetFieldShort and
        ''' SetField route as C_GGAnnoSol_3.
        ''' </summary>
        Public Property C_GGPeriodo_4() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_015.C_GGPeriodo_4Column), Me.dt740_015.C_GGPeriodo_4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_GGPeriodo_4Column), value, Me.dt740_015.C_GGPeriodo_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the AnnoSol half of the index-4 pair. It has no overload, because only the
        ''' Decimal columns are given a second, flag-taking reader.
        ''' </summary>
        Public Property C_GGAnnoSol_4() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_015.C_GGAnnoSol_4Column), Me.dt740_015.C_GGAnnoSol_4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_GGAnnoSol_4Column), value, Me.dt740_015.C_GGAnnoSol_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the Periodo half of the index-5 pair. Its column reference, C_GGPeriodo_5Column,
        ''' must stay the same in the getter and the setter.
        ''' </summary>
        Public Property C_GGPeriodo_5() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_015.C_GGPeriodo_5Column), Me.dt740_015.C_GGPeriodo_5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_GGPeriodo_5Column), value, Me.dt740_015.C_GGPeriodo_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the AnnoSol half of the index-5 pair, read through GetFieldShort like the other
        ''' Short columns.
        ''' </summary>
        Public Property C_GGAnnoSol_5() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_015.C_GGAnnoSol_5Column), Me.dt740_015.C_GGAnnoSol_5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_GGAnnoSol_5Column), value, Me.dt740_015.C_GGAnnoSol_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The index-6 pair closes the run of Short properties. Every property after this pair is a
        ''' Decimal property.
        ''' </summary>
        Public Property C_GGPeriodo_6() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_015.C_GGPeriodo_6Column), Me.dt740_015.C_GGPeriodo_6Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_GGPeriodo_6Column), value, Me.dt740_015.C_GGPeriodo_6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C_GGAnnoSol_6 is the last Short accessor. From here on, reads go through GetFieldDec
        ''' instead of GetFieldShort.
        ''' </summary>
        Public Property C_GGAnnoSol_6() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_015.C_GGAnnoSol_6Column), Me.dt740_015.C_GGAnnoSol_6Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_GGAnnoSol_6Column), value, Me.dt740_015.C_GGAnnoSol_6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Decimal columns come in groups of four, Cos, Spe, Ded and Res, for each suffix from
        ''' 5_1 to 5_4, followed by Cos and Spe for 5_5. Each property is paired with a read-only
        ''' overload of the same name that takes a Boolean.
        ''' </summary>
        Public Property C_Cos5_1() As Decimal
            Get
                ' The third argument to GetFieldDec is the literal False. Reading row.C_Cos5_1 is
                ' therefore the same call as reading row.C_Cos5_1(False): the same cell, the same
                ' name and the same flag.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_1Column), Me.dt740_015.C_Cos5_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter has no Boolean parameter, so writes never go through the flag. Only
                ' reads can choose the third argument for GetFieldDec.
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Cos5_1Column), value, Me.dt740_015.C_Cos5_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload when an argument is given, as in row.C_Cos5_1(True). Because it
        ''' is ReadOnly, an assignment such as row.C_Cos5_1(True) = x does not compile.
        ''' </summary>
        Public ReadOnly Property C_Cos5_1(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed to GetFieldDec unchanged. It is the only difference from
                ' the parameterless getter above.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_1Column), Me.dt740_015.C_Cos5_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Spe5_1 follows the same read-write plus read-only-overload pattern as C_Cos5_1, on its
        ''' own column.
        ''' </summary>
        Public Property C_Spe5_1() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Spe5_1Column), Me.dt740_015.C_Spe5_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Spe5_1Column), value, Me.dt740_015.C_Spe5_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that need the flag set to True must use this overload. The plain C_Spe5_1
        ''' property always passes False.
        ''' </summary>
        Public ReadOnly Property C_Spe5_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Spe5_1Column), Me.dt740_015.C_Spe5_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Ded5_1 is the third column of the 5_1 group. It is read and written exactly like
        ''' C_Cos5_1 and C_Spe5_1.
        ''' </summary>
        Public Property C_Ded5_1() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Ded5_1Column), Me.dt740_015.C_Ded5_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Ded5_1Column), value, Me.dt740_015.C_Ded5_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag-taking reader for C_Ded5_1 reads the same column as the read-write property
        ''' just above, so both see the same cell.
        ''' </summary>
        Public ReadOnly Property C_Ded5_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Ded5_1Column), Me.dt740_015.C_Ded5_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Res5_1 closes the 5_1 group of four Decimal columns.
        ''' </summary>
        Public Property C_Res5_1() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Res5_1Column), Me.dt740_015.C_Res5_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Res5_1Column), value, Me.dt740_015.C_Res5_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' If this overload pointed at a different column than the read-write C_Res5_1, the two
        ''' readers would disagree. Both currently use C_Res5_1Column.
        ''' </summary>
        Public ReadOnly Property C_Res5_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Res5_1Column), Me.dt740_015.C_Res5_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 5_2 group repeats the Cos, Spe, Ded, Res sequence of 5_1, each on its own column of
        ''' dt740_015.
        ''' </summary>
        Public Property C_Cos5_2() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_2Column), Me.dt740_015.C_Cos5_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Cos5_2Column), value, Me.dt740_015.C_Cos5_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless C_Cos5_2 equals calling this overload with False.
        ''' </summary>
        Public ReadOnly Property C_Cos5_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_2Column), Me.dt740_015.C_Cos5_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Spe5_2 is the second column of the 5_2 group. Only the column reference changes from
        ''' C_Spe5_1.
        ''' </summary>
        Public Property C_Spe5_2() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Spe5_2Column), Me.dt740_015.C_Spe5_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Spe5_2Column), value, Me.dt740_015.C_Spe5_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe5_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Spe5_2Column), Me.dt740_015.C_Spe5_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Ded5_2 writes through SetField with the current cell and the name of C_Ded5_2Column.
        ''' </summary>
        Public Property C_Ded5_2() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Ded5_2Column), Me.dt740_015.C_Ded5_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Ded5_2Column), value, Me.dt740_015.C_Ded5_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded5_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Ded5_2Column), Me.dt740_015.C_Ded5_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Res5_2 closes the 5_2 group. Its read-only overload below forwards the caller's flag.
        ''' </summary>
        Public Property C_Res5_2() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Res5_2Column), Me.dt740_015.C_Res5_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Res5_2Column), value, Me.dt740_015.C_Res5_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res5_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Res5_2Column), Me.dt740_015.C_Res5_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 5_3 group starts here, in the same Cos, Spe, Ded, Res order.
        ''' </summary>
        Public Property C_Cos5_3() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_3Column), Me.dt740_015.C_Cos5_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Cos5_3Column), value, Me.dt740_015.C_Cos5_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos5_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_3Column), Me.dt740_015.C_Cos5_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Spe5_3 follows the same two-reader pattern as the other Spe columns.
        ''' </summary>
        Public Property C_Spe5_3() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Spe5_3Column), Me.dt740_015.C_Spe5_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Spe5_3Column), value, Me.dt740_015.C_Spe5_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe5_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Spe5_3Column), Me.dt740_015.C_Spe5_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Ded5_3 has both the False-defaulting property and an overload that takes the flag.
        ''' </summary>
        Public Property C_Ded5_3() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Ded5_3Column), Me.dt740_015.C_Ded5_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Ded5_3Column), value, Me.dt740_015.C_Ded5_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded5_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Ded5_3Column), Me.dt740_015.C_Ded5_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Res5_3 ends the 5_3 group.
        ''' </summary>
        Public Property C_Res5_3() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Res5_3Column), Me.dt740_015.C_Res5_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Res5_3Column), value, Me.dt740_015.C_Res5_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res5_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Res5_3Column), Me.dt740_015.C_Res5_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 5_4 group begins. It is the last group to have all four column kinds.
        ''' </summary>
        Public Property C_Cos5_4() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_4Column), Me.dt740_015.C_Cos5_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Cos5_4Column), value, Me.dt740_015.C_Cos5_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos5_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_4Column), Me.dt740_015.C_Cos5_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Spe5_4 uses GetFieldDec with False in its getter and SetField in its setter.
        ''' </summary>
        Public Property C_Spe5_4() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Spe5_4Column), Me.dt740_015.C_Spe5_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Spe5_4Column), value, Me.dt740_015.C_Spe5_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe5_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Spe5_4Column), Me.dt740_015.C_Spe5_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Ded5_4 is paired with a read-only overload of the same name.
        ''' </summary>
        Public Property C_Ded5_4() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Ded5_4Column), Me.dt740_015.C_Ded5_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Ded5_4Column), value, Me.dt740_015.C_Ded5_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded5_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Ded5_4Column), Me.dt740_015.C_Ded5_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Res5_4 is the final Res column. The 5_5 suffix below has only Cos and Spe.
        ''' </summary>
        Public Property C_Res5_4() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Res5_4Column), Me.dt740_015.C_Res5_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Res5_4Column), value, Me.dt740_015.C_Res5_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res5_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Res5_4Column), Me.dt740_015.C_Res5_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 5_5 suffix carries only Cos and Spe accessors, unlike the four columns of 5_1 to
        ''' 5_4.
        ''' </summary>
        Public Property C_Cos5_5() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_5Column), Me.dt740_015.C_Cos5_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Cos5_5Column), value, Me.dt740_015.C_Cos5_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True here sends True to GetFieldDec for the C_Cos5_5 cell. Passing False gives
        ''' the same call as the read-write property.
        ''' </summary>
        Public ReadOnly Property C_Cos5_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Cos5_5Column), Me.dt740_015.C_Cos5_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Spe5_5 is the last accessor in this class body and has no flag-taking overload. Every
        ''' read through it passes False to GetFieldDec.
        ''' </summary>
        Public Property C_Spe5_5() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_015.C_Spe5_5Column), Me.dt740_015.C_Spe5_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writes to C_Spe5_5 go through SetField with the current cell and its column
                ' name, the same route used by every setter above.
                MyBase.SetField(MyBase.Item(Me.dt740_015.C_Spe5_5Column), value, Me.dt740_015.C_Spe5_5Column.ColumnName)
            End Set
        End Property

    End Class

End Class

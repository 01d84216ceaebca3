' Exposes each column of a 740_072 row as a typed property, so callers can read and write values
' without indexing the row by column or casting. Every accessor finds its cell through MyBase.Item
' using the matching column object held in dt740_072. It then passes that cell and the column's
' name to the base-class helpers GetFieldlong, GetFieldShort or SetField. Most Long columns come
' as a pair: a read/write property whose getter passes False as the flag, and a read-only overload
' that lets the caller choose the flag. ReddPartCPB is the only Short column and the only setter
' that checks its input before storing. Option Strict Off allows implicit narrowing conversions
' anywhere in this file.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_072
    Inherits DataSetBase

    ''' <summary>
    ''' represents strongly named DataRow class.
    ''' </summary>
    Partial Public Class _740_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only the flagged read-only form of VarDimVal99 is declared here. The caller's
        ''' bolNegative goes unchanged to GetFieldlong together with the cell and the column name,
        ''' and that helper alone decides what the flag does to the value returned.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimVal99(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.VarDimVal99Column), dt740_072.VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter of this read/write form always passes False as the flag, so reading
        ''' AltreVarDimTOT makes exactly the same GetFieldlong call as AltreVarDimTOT(False) on the
        ''' overload below.
        ''' </summary>
        Public Overloads Property AltreVarDimTOT() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.AltreVarDimTOTColumn), dt740_072.AltreVarDimTOTColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter forwards the Long to SetField with this column's cell and name. The
                ' property neither checks nor adjusts the value, so any number, negative or zero
                ' included, is handed on as given.
                MyBase.SetField(MyBase.Item(dt740_072.AltreVarDimTOTColumn), value, dt740_072.AltreVarDimTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, it cannot be assigned. Writes to AltreVarDimTOT must
        ''' go through the parameterless form above, and this overload exists only to choose the
        ''' flag when reading.
        ''' </summary>
        Public Overloads ReadOnly Property AltreVarDimTOT(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.AltreVarDimTOTColumn), dt740_072.AltreVarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarDimTOT follows the same pair pattern. Its setter stores the given total as is,
        ''' without summing or comparing it against any other column of the row.
        ''' </summary>
        Public Overloads Property VarDimTOT() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.VarDimTOTColumn), dt740_072.VarDimTOTColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.VarDimTOTColumn), value, dt740_072.VarDimTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling this with True rather than False is the only way to get different GetFieldlong
        ''' behaviour for VarDimTOT. With False it is identical to the parameterless getter.
        ''' </summary>
        Public Overloads ReadOnly Property VarDimTOT(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.VarDimTOTColumn), dt740_072.VarDimTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reading SommaAlg and reading SommaAlg(False) make identical GetFieldlong calls, so
        ''' callers may use either form when they do not need the flag.
        ''' </summary>
        Public Overloads Property SommaAlg() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.SommaAlgColumn), dt740_072.SommaAlgColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.SommaAlgColumn), value, dt740_072.SommaAlgColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read-only flag overload as the other Long columns, bound to SommaAlgColumn.
        ''' </summary>
        Public Overloads ReadOnly Property SommaAlg(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.SommaAlgColumn), dt740_072.SommaAlgColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c1 starts a run of columns (c1, c2, c3, c3A, c3B, c3C) that all share the same
        ''' get/set/overload shape. When copying an accessor, both the column object and its
        ''' ColumnName reference must be changed together. Otherwise the cell and the name handed to
        ''' the helper would refer to different columns.
        ''' </summary>
        Public Overloads Property ReddPart_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c1Column), dt740_072.ReddPart_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ReddPart_c1Column), value, dt740_072.ReddPart_c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddPart_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c1Column), dt740_072.ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c2 uses the same shape, bound to ReddPart_c2Column in all three accessor
        ''' bodies.
        ''' </summary>
        Public Overloads Property ReddPart_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c2Column), dt740_072.ReddPart_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ReddPart_c2Column), value, dt740_072.ReddPart_c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddPart_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c2Column), dt740_072.ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c3 and its A, B and C variants are separate columns with separate column
        ''' objects. None of the setters keeps them related, so writing ReddPart_c3A leaves
        ''' ReddPart_c3 unchanged.
        ''' </summary>
        Public Overloads Property ReddPart_c3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c3Column), dt740_072.ReddPart_c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ReddPart_c3Column), value, dt740_072.ReddPart_c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddPart_c3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c3Column), dt740_072.ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ReddPart_c3A() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c3AColumn), dt740_072.ReddPart_c3AColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ReddPart_c3AColumn), value, dt740_072.ReddPart_c3AColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddPart_c3A(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c3AColumn), dt740_072.ReddPart_c3AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPart_c3B uses the same pair pattern, with False as the default flag in the
        ''' parameterless getter.
        ''' </summary>
        Public Overloads Property ReddPart_c3B() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c3BColumn), dt740_072.ReddPart_c3BColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ReddPart_c3BColumn), value, dt740_072.ReddPart_c3BColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddPart_c3B(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c3BColumn), dt740_072.ReddPart_c3BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ReddPart_c3C() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c3CColumn), dt740_072.ReddPart_c3CColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ReddPart_c3CColumn), value, dt740_072.ReddPart_c3CColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddPart_c3C(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_c3CColumn), dt740_072.ReddPart_c3CColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddPartCPB differs from its neighbours: it is Short rather than Long, carries no
        ''' Overloads keyword and has no flag variant. Its getter calls GetFieldShort with only the
        ''' cell and the column name.
        ''' </summary>
        Public Property ReddPartCPB() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_072.ReddPartCPBColumn), dt740_072.ReddPartCPBColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The check is a substring test against "0|1|2|3". A Short's text is digits with
                ' an optional minus sign and never contains "|", so only 0, 1, 2 and 3 pass. For
                ' example, 2 gives "2", which is found. By contrast, 12 gives "12" and -1 gives
                ' "-1", and neither is found.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    ' A rejected value produces a modal message box naming the value, the column
                    ' and the table, and it blocks until dismissed. The setter then returns
                    ' normally without raising an exception, and the stored value stays as it was,
                    ' so the caller cannot detect the rejection from the assignment itself.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ReddPartCPB della tabella 740_072", value.ToString))
                Else
                    ' Only values that passed the check above reach SetField.
                    MyBase.SetField(MyBase.Item(dt740_072.ReddPartCPBColumn), value, dt740_072.ReddPartCPBColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' ReddPart_TOT is stored exactly as assigned. Nothing here derives it from ReddPart_c1
        ''' through ReddPart_c3C, so changing a component leaves this column untouched.
        ''' </summary>
        Public Overloads Property ReddPart_TOT() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_TOTColumn), dt740_072.ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ReddPart_TOTColumn), value, dt740_072.ReddPart_TOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for ReddPart_TOT. As with the others, it cannot be assigned.
        ''' </summary>
        Public Overloads ReadOnly Property ReddPart_TOT(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddPart_TOTColumn), dt740_072.ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdPart_c1, PerdPart_c2 and PerdPart_c2A follow the same shape as the ReddPart columns,
        ''' and each is bound to its own column object.
        ''' </summary>
        Public Overloads Property PerdPart_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerdPart_c1Column), dt740_072.PerdPart_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.PerdPart_c1Column), value, dt740_072.PerdPart_c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPart_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerdPart_c1Column), dt740_072.PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdPart_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerdPart_c2Column), dt740_072.PerdPart_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.PerdPart_c2Column), value, dt740_072.PerdPart_c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPart_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerdPart_c2Column), dt740_072.PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdPart_c2A is a column of its own, distinct from PerdPart_c2, so writing one does not
        ''' affect the other.
        ''' </summary>
        Public Overloads Property PerdPart_c2A() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerdPart_c2AColumn), dt740_072.PerdPart_c2AColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.PerdPart_c2AColumn), value, dt740_072.PerdPart_c2AColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPart_c2A(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerdPart_c2AColumn), dt740_072.PerdPart_c2AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like ReddPart_TOT, PerdPart_TOT is independent: setting PerdPart_c1, c2 or c2A does not
        ''' update it, and its setter accepts any Long unchecked.
        ''' </summary>
        Public Overloads Property PerdPart_TOT() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerdPart_TOTColumn), dt740_072.PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.PerdPart_TOTColumn), value, dt740_072.PerdPart_TOTColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdPart_TOT(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerdPart_TOTColumn), dt740_072.PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditeNoComp and PerditeNoCompIlli are distinct columns with similar names. Both are
        ''' Long, so swapping their column references while editing would still compile but read or
        ''' write the wrong field.
        ''' </summary>
        Public Overloads Property PerditeNoComp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerditeNoCompColumn), dt740_072.PerditeNoCompColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.PerditeNoCompColumn), value, dt740_072.PerditeNoCompColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerditeNoComp(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerditeNoCompColumn), dt740_072.PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddLordo_c2 uses the same pair pattern: the parameterless getter passes False, and the
        ''' setter stores the value unchanged.
        ''' </summary>
        Public Overloads Property ReddLordo_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddLordo_c2Column), dt740_072.ReddLordo_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ReddLordo_c2Column), value, dt740_072.ReddLordo_c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddLordo_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ReddLordo_c2Column), dt740_072.ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerditeNoCompIlli is bound to PerditeNoCompIlliColumn in every body, not to
        ''' PerditeNoCompColumn.
        ''' </summary>
        Public Overloads Property PerditeNoCompIlli() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerditeNoCompIlliColumn), dt740_072.PerditeNoCompIlliColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.PerditeNoCompIlliColumn), value, dt740_072.PerditeNoCompIlliColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerditeNoCompIlli(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.PerditeNoCompIlliColumn), dt740_072.PerditeNoCompIlliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ErogLib_c1 and ErogLib_c2 are two separate columns accessed in the same way, each
        ''' through its own column object.
        ''' </summary>
        Public Overloads Property ErogLib_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ErogLib_c1Column), dt740_072.ErogLib_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ErogLib_c1Column), value, dt740_072.ErogLib_c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ErogLib_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ErogLib_c1Column), dt740_072.ErogLib_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape, bound to ErogLib_c2Column. Its setter does not check the value against
        ''' ErogLib_c1.
        ''' </summary>
        Public Overloads Property ErogLib_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ErogLib_c2Column), dt740_072.ErogLib_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ErogLib_c2Column), value, dt740_072.ErogLib_c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ErogLib_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ErogLib_c2Column), dt740_072.ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ProvEse_c1 and ProvEse_c2 close the list with the same read/write and read-only flag
        ''' pair.
        ''' </summary>
        Public Overloads Property ProvEse_c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ProvEse_c1Column), dt740_072.ProvEse_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ProvEse_c1Column), value, dt740_072.ProvEse_c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ProvEse_c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ProvEse_c1Column), dt740_072.ProvEse_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ProvEse_c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ProvEse_c2Column), dt740_072.ProvEse_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(MyBase.Item(dt740_072.ProvEse_c2Column), value, dt740_072.ProvEse_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any new Long column added here should get both forms with matching column and ColumnName
        ''' references. Its parameterless getter should keep passing False so that it reads like the
        ''' existing columns.
        ''' </summary>
        Public Overloads ReadOnly Property ProvEse_c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_072.ProvEse_c2Column), dt740_072.ProvEse_c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

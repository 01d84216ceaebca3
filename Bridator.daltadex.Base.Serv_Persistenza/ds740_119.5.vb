' Gives typed read and write access to the columns of one row in the ds740_119 data set, with one
' property per column. Each getter reads the row's cell with Me(column) and passes it, with the
' column's name, to an inherited helper chosen by type: GetFieldlong for Long, GetFieldShort for
' Short and GetFieldString for String. Each setter passes SetField the cell's current content, the
' new value and the column name. Long columns come in pairs: a read-write property that passes a
' fixed False to GetFieldlong, and a read-only overload that forwards the caller's bolNegative
' flag instead.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_119
    Inherits DataSetBase
    Partial Public Class _740_119Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-write form of a Long column. Every Long column in this class pairs it with a
        ''' read-only overload of the same name, so a Long column added in the same style needs both
        ''' members for callers of either form to keep compiling.
        ''' </summary>
        Public Overloads Property S22_R2_SalIni As Long
            Get
                ' The cell is read through the column object rather than by name, and the name is
                ' passed only as a separate argument. The fixed False means this getter returns
                ' exactly what S22_R2_SalIni(False) returns.
                Return GetFieldlong(Me(dt740_119.S22_R2_SalIniColumn), dt740_119.S22_R2_SalIniColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' SetField gets the cell's current content ahead of the new value, so the helper
                ' sees both old and new. Writing through the column object keeps the setter bound
                ' to the same cell the getter reads.
                SetField(Me(dt740_119.S22_R2_SalIniColumn), value, dt740_119.S22_R2_SalIniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this overload because it differs from the read-write property only by its
        ''' Boolean parameter. It has no setter, so writes to this column always go through the
        ''' parameterless form. S22_R2_SalIni(True) differs from S22_R2_SalIni only in the flag
        ''' handed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property S22_R2_SalIni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S22_R2_SalIniColumn), dt740_119.S22_R2_SalIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as S22_R2_SalIni, but bound to its own column object. Getter and setter
        ''' must name the same column, or a value written here would be read back from another cell.
        ''' </summary>
        Public Overloads Property S22_R2_ImpAppl As Long
            Get
                Return GetFieldlong(Me(dt740_119.S22_R2_ImpApplColumn), dt740_119.S22_R2_ImpApplColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S22_R2_ImpApplColumn), value, dt740_119.S22_R2_ImpApplColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative unchanged, so the result for False matches the parameterless getter
        ''' above.
        ''' </summary>
        Public Overloads ReadOnly Property S22_R2_ImpAppl(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S22_R2_ImpApplColumn), dt740_119.S22_R2_ImpApplColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write Long column. The read-only overload that follows takes the caller's flag
        ''' instead of the fixed False.
        ''' </summary>
        Public Overloads Property S22_R2_Com6 As Long
            Get
                Return GetFieldlong(Me(dt740_119.S22_R2_Com6Column), dt740_119.S22_R2_Com6Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S22_R2_Com6Column), value, dt740_119.S22_R2_Com6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read for S22_R2_Com6, with no setter of its own.
        ''' </summary>
        Public Overloads ReadOnly Property S22_R2_Com6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S22_R2_Com6Column), dt740_119.S22_R2_Com6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write Long column in the same pair pattern. Only the column object differs from the
        ''' members above.
        ''' </summary>
        Public Overloads Property S22_R2_Com7 As Long
            Get
                Return GetFieldlong(Me(dt740_119.S22_R2_Com7Column), dt740_119.S22_R2_Com7Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S22_R2_Com7Column), value, dt740_119.S22_R2_Com7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload. It reaches the same cell as S22_R2_Com7 and passes bolNegative
        ''' through to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property S22_R2_Com7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S22_R2_Com7Column), dt740_119.S22_R2_Com7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write Long column that closes this group of paired members. It reads and writes
        ''' only its own cell.
        ''' </summary>
        Public Overloads Property S22_R2_SalFin As Long
            Get
                Return GetFieldlong(Me(dt740_119.S22_R2_SalFinColumn), dt740_119.S22_R2_SalFinColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S22_R2_SalFinColumn), value, dt740_119.S22_R2_SalFinColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes the caller's flag to GetFieldlong. With False it matches S22_R2_SalFin.
        ''' </summary>
        Public Overloads ReadOnly Property S22_R2_SalFin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S22_R2_SalFinColumn), dt740_119.S22_R2_SalFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns get a single read-write property because GetFieldString takes no flag, so
        ''' there is nothing for a second overload to vary. The setter still passes the current cell
        ''' first.
        ''' </summary>
        Public Property S23c1 As String
            Get
                Return GetFieldString(Me(dt740_119.S23c1Column), dt740_119.S23c1Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S23c1Column), value, dt740_119.S23c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short column handled through GetFieldShort, which also takes no flag, so there is no
        ''' read-only overload. The setter's parameter is typed Short, so wider integers must be
        ''' narrowed before assignment.
        ''' </summary>
        Public Property S23c2 As Short
            Get
                Return GetFieldShort(Me(dt740_119.S23c2Column), dt740_119.S23c2Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_119.S23c2Column), value, dt740_119.S23c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Single read-write String property, following the same shape as S23c1.
        ''' </summary>
        Public Property S23c3 As String
            Get
                Return GetFieldString(Me(dt740_119.S23c3Column), dt740_119.S23c3Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S23c3Column), value, dt740_119.S23c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column in the pair pattern. Unlike the String and Short columns beside it, it can
        ''' also be read through the flag-taking overload below.
        ''' </summary>
        Public Overloads Property S23c4 As Long
            Get
                Return GetFieldlong(Me(dt740_119.S23c4Column), dt740_119.S23c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S23c4Column), value, dt740_119.S23c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for S23c4 that forwards bolNegative to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property S23c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S23c4Column), dt740_119.S23c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String column with a single property, built the same way as S23c1.
        ''' </summary>
        Public Property S24c1 As String
            Get
                Return GetFieldString(Me(dt740_119.S24c1Column), dt740_119.S24c1Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S24c1Column), value, dt740_119.S24c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short column read through GetFieldShort, with no flag overload.
        ''' </summary>
        Public Property S24c2 As Short
            Get
                Return GetFieldShort(Me(dt740_119.S24c2Column), dt740_119.S24c2Column.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_119.S24c2Column), value, dt740_119.S24c2Column.ColumnName)
            End Set
        End Property
        Public Property S24c3 As String
            Get
                Return GetFieldString(Me(dt740_119.S24c3Column), dt740_119.S24c3Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S24c3Column), value, dt740_119.S24c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-write Long column. The parameterless getter fixes the flag at False.
        ''' </summary>
        Public Overloads Property S24c4 As Long
            Get
                Return GetFieldlong(Me(dt740_119.S24c4Column), dt740_119.S24c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S24c4Column), value, dt740_119.S24c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking, read-only access to the same cell as S24c4.
        ''' </summary>
        Public Overloads ReadOnly Property S24c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S24c4Column), dt740_119.S24c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column with no flag variant. The S25 members alternate Short and Long columns, and
        ''' only the Long ones have the bolNegative overload.
        ''' </summary>
        Public Property S25_c1Num As Short
            Get
                Return GetFieldShort(Me(dt740_119.S25_c1NumColumn), dt740_119.S25_c1NumColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_119.S25_c1NumColumn), value, dt740_119.S25_c1NumColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column of the S25 group, read and written through its own column object.
        ''' </summary>
        Public Overloads Property S25_c2Imp As Long
            Get
                Return GetFieldlong(Me(dt740_119.S25_c2ImpColumn), dt740_119.S25_c2ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S25_c2ImpColumn), value, dt740_119.S25_c2ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for S25_c2Imp that forwards the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property S25_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S25_c2ImpColumn), dt740_119.S25_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column read through GetFieldShort.
        ''' </summary>
        Public Property S25_c3Num As Short
            Get
                Return GetFieldShort(Me(dt740_119.S25_c3NumColumn), dt740_119.S25_c3NumColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_119.S25_c3NumColumn), value, dt740_119.S25_c3NumColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column with the usual read-write and flag-taking pair.
        ''' </summary>
        Public Overloads Property S25_c4Imp As Long
            Get
                Return GetFieldlong(Me(dt740_119.S25_c4ImpColumn), dt740_119.S25_c4ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S25_c4ImpColumn), value, dt740_119.S25_c4ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Returns what S25_c4Imp returns when bolNegative is False, and otherwise whatever
        ''' GetFieldlong yields for True.
        ''' </summary>
        Public Overloads ReadOnly Property S25_c4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S25_c4ImpColumn), dt740_119.S25_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S26 group repeats the S25 layout of alternating Short and Long columns, each bound
        ''' to its own column object.
        ''' </summary>
        Public Property S26_c1Num As Short
            Get
                Return GetFieldShort(Me(dt740_119.S26_c1NumColumn), dt740_119.S26_c1NumColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_119.S26_c1NumColumn), value, dt740_119.S26_c1NumColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column of the S26 group. Its getter passes the fixed False.
        ''' </summary>
        Public Overloads Property S26_c2Imp As Long
            Get
                Return GetFieldlong(Me(dt740_119.S26_c2ImpColumn), dt740_119.S26_c2ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S26_c2ImpColumn), value, dt740_119.S26_c2ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes the caller's flag for the S26_c2Imp cell.
        ''' </summary>
        Public Overloads ReadOnly Property S26_c2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S26_c2ImpColumn), dt740_119.S26_c2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column with a single property.
        ''' </summary>
        Public Property S26_c3Num As Short
            Get
                Return GetFieldShort(Me(dt740_119.S26_c3NumColumn), dt740_119.S26_c3NumColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt740_119.S26_c3NumColumn), value, dt740_119.S26_c3NumColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column in the pair pattern.
        ''' </summary>
        Public Overloads Property S26_c4Imp As Long
            Get
                Return GetFieldlong(Me(dt740_119.S26_c4ImpColumn), dt740_119.S26_c4ImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S26_c4ImpColumn), value, dt740_119.S26_c4ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read of S26_c4Imp, with no setter.
        ''' </summary>
        Public Overloads ReadOnly Property S26_c4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S26_c4ImpColumn), dt740_119.S26_c4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write Long column. Its setter goes through SetField like every other setter in this
        ''' class.
        ''' </summary>
        Public Overloads Property S28SpNewCostResiduo As Long
            Get
                Return GetFieldlong(Me(dt740_119.S28SpNewCostResiduoColumn), dt740_119.S28SpNewCostResiduoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S28SpNewCostResiduoColumn), value, dt740_119.S28SpNewCostResiduoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for S28SpNewCostResiduo that forwards bolNegative.
        ''' </summary>
        Public Overloads ReadOnly Property S28SpNewCostResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S28SpNewCostResiduoColumn), dt740_119.S28SpNewCostResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String column read through GetFieldString, with no flag overload.
        ''' </summary>
        Public Property S32PossessoDoc As String
            Get
                Return GetFieldString(Me(dt740_119.S32PossessoDocColumn), dt740_119.S32PossessoDocColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S32PossessoDocColumn), value, dt740_119.S32PossessoDocColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column in the pair pattern. Its flag-taking overload follows.
        ''' </summary>
        Public Overloads Property S32CompPositivi As Long
            Get
                Return GetFieldlong(Me(dt740_119.S32CompPositiviColumn), dt740_119.S32CompPositiviColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S32CompPositiviColumn), value, dt740_119.S32CompPositiviColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for S32CompPositivi.
        ''' </summary>
        Public Overloads ReadOnly Property S32CompPositivi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S32CompPositiviColumn), dt740_119.S32CompPositiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long column in the same pair pattern as S32CompPositivi, but stored in its own cell, so
        ''' writing one never changes the other.
        ''' </summary>
        Public Overloads Property S32CompNegativi As Long
            Get
                Return GetFieldlong(Me(dt740_119.S32CompNegativiColumn), dt740_119.S32CompNegativiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S32CompNegativiColumn), value, dt740_119.S32CompNegativiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes the caller's flag to GetFieldlong for the S32CompNegativi cell.
        ''' </summary>
        Public Overloads ReadOnly Property S32CompNegativi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S32CompNegativiColumn), dt740_119.S32CompNegativiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String column with a single read-write property.
        ''' </summary>
        Public Property S33CodFis As String
            Get
                Return GetFieldString(Me(dt740_119.S33CodFisColumn), dt740_119.S33CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt740_119.S33CodFisColumn), value, dt740_119.S33CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long column of the final pair. Its getter fixes the flag at False, like every
        ''' parameterless Long getter here.
        ''' </summary>
        Public Overloads Property S33Ritenute As Long
            Get
                Return GetFieldlong(Me(dt740_119.S33RitenuteColumn), dt740_119.S33RitenuteColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt740_119.S33RitenuteColumn), value, dt740_119.S33RitenuteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for S33Ritenute. As with the other overloads, it has no setter.
        ''' </summary>
        Public Overloads ReadOnly Property S33Ritenute(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_119.S33RitenuteColumn), dt740_119.S33RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_019
    Inherits DataSetBase

    Partial Public Class _740_019Row
        Inherits DataRowBase

        ''' <summary>
        ''' The plain getter always passes False as the sign option. Reading IRatCon therefore
        ''' gives the same result as IRatCon(False).
        ''' </summary>
        Public Property IRatCon() As Decimal
            Get
                ' The cell is fetched by DataColumn through the DataRow indexer, so a null
                ' cell arrives here as DBNull.Value. A deleted row throws at the indexer
                ' before GetFieldDec is reached.
                Return Me.GetFieldDec(Me(Me.dt740_019.IRatConColumn), Me.dt740_019.IRatConColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The current cell value is handed to SetField together with the new amount.
                ' The column name comes from the same column object, so the cell and the name
                ' cannot refer to different columns.
                Me.SetField(Me(Me.dt740_019.IRatConColumn), value, Me.dt740_019.IRatConColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter. Writes always go through the parameterless property.
        ''' Visual Basic picks between IRatCon and IRatCon(flag) by argument count, so both
        ''' names must keep the same type.
        ''' </summary>
        Public ReadOnly Property IRatCon(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The caller's flag is passed through unchanged. This is the only difference
                ' from the plain getter.
                Return Me.GetFieldDec(Me(Me.dt740_019.IRatConColumn), Me.dt740_019.IRatConColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every field below repeats the IRatCon shape: a read/write property passing False and
        ''' a read-only overload passing the caller's flag. Within one pair, all five column
        ''' references must name the same column. If a copied block is left pointing at another
        ''' column, the field reads one cell and writes a different one.
        ''' </summary>
        Public Property SostLM46() As Decimal
            Get
                ' The read resolves three things in order: the table through dt740_019, the column
                ' through SostM46Column, and the cell through the DataRow indexer. If that column
                ' does not belong to this row's table, the indexer throws ArgumentException.
                ' GetFieldDec therefore only ever receives a cell from this row.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostLM46Column), Me.dt740_019.SostLM46Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The old cell is read first, so an assignment on a deleted row stops there with
                ' an exception and SetField never runs. The new Decimal and the old cell are the
                ' only values SetField receives for this column. Whatever storing is done happens
                ' inside SetField, not here.
                Me.SetField(Me(Me.dt740_019.SostLM46Column), value, Me.dt740_019.SostLM46Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Outside Visual Basic, a non-default property that takes a parameter has no property
        ''' syntax. A C# caller reaches this overload as the method get_SostM46(Boolean), while the
        ''' plain form stays usable as SostM46.
        ''' </summary>
        Public ReadOnly Property SostLM46(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag goes into the same argument slot where the plain getter hard-codes
                ' False. Calling this overload is the only way for GetFieldDec to receive True for
                ' SostM46.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostLM46Column), Me.dt740_019.SostLM46Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostM12() As Decimal
            Get
                ' For a row that is not written between reads, SostM12 and SostM12(True) pass the
                ' same cell object and the same column name. Any difference between their results
                ' comes only from how GetFieldDec treats its third argument.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM12Column), Me.dt740_019.SostM12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Visual Basic evaluates arguments left to right: the old cell, then value, then
                ' ColumnName. If dt740_019 is Nothing, the first access already throws
                ' NullReferenceException and nothing is written.
                Me.SetField(Me(Me.dt740_019.SostM12Column), value, Me.dt740_019.SostM12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostM12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM12Column), Me.dt740_019.SostM12Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostM13() As Decimal
            Get
                ' The column is looked up through dt740_019 on every access, and the row keeps no
                ' copy of the value. So a value written directly with row(column) = x is what the
                ' next read of SostM13 passes to GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM13Column), Me.dt740_019.SostM13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' ColumnName is read at the moment of the call. If the column is renamed, SetField
                ' receives the new name with no change to this line.
                Me.SetField(Me(Me.dt740_019.SostM13Column), value, Me.dt740_019.SostM13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostM13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM13Column), Me.dt740_019.SostM13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostM16() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM16Column), Me.dt740_019.SostM16Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The value parameter is Decimal. Under Option Strict On, a Double must be
                ' converted with CDec before it is assigned here, while an Integer or a literal
                ' such as 2.5D is accepted directly because those conversions widen.
                Me.SetField(Me(Me.dt740_019.SostM16Column), value, Me.dt740_019.SostM16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostM16(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM16Column), Me.dt740_019.SostM16Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' _740_019Row is Partial. Another declaration of it that adds a SostM18 property with the
        ''' same parameter list would be a compile-time duplicate.
        ''' </summary>
        Public Property SostM18() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM18Column), Me.dt740_019.SostM18Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter returns nothing and reads nothing back. A caller that needs the value
                ' as finally stored must read SostM18 again after assigning.
                Me.SetField(Me(Me.dt740_019.SostM18Column), value, Me.dt740_019.SostM18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostM18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM18Column), Me.dt740_019.SostM18Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostM24() As Decimal
            Get
                ' Decimal keeps base-ten fractions exact. Assigning SostM24 = 0.1D + 0.1D + 0.1D
                ' hands SetField exactly 0.3, whereas the same sum in Double gives
                ' 0.30000000000000004.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM24Column), Me.dt740_019.SostM24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostM24Column), value, Me.dt740_019.SostM24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostM24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM24Column), Me.dt740_019.SostM24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostM25() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM25Column), Me.dt740_019.SostM25Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostM25Column), value, Me.dt740_019.SostM25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostM25(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostM25Column), Me.dt740_019.SostM25Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostT10() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT10Column), Me.dt740_019.SostT10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostT10Column), value, Me.dt740_019.SostT10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostT10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT10Column), Me.dt740_019.SostT10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostT29() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT29Column), Me.dt740_019.SostT29Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostT29Column), value, Me.dt740_019.SostT29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostT29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostT29Column), Me.dt740_019.SostT29Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostQ5() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ5Column), Me.dt740_019.SostQ5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostQ5Column), value, Me.dt740_019.SostQ5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Under Option Strict On, row.SostQ5(1) does not compile, because Integer to Boolean is a
        ''' narrowing conversion. With Option Strict Off it compiles, and any nonzero number becomes
        ''' True, so SostQ5(1) behaves as SostQ5(True).
        ''' </summary>
        Public ReadOnly Property SostQ5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ5Column), Me.dt740_019.SostQ5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostQ14() As Decimal
            Get
                ' Neither accessor checks the value or the row state itself. The only checks on
                ' this path are those made by the DataRow indexer and by the two helper calls.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ14Column), Me.dt740_019.SostQ14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostQ14Column), value, Me.dt740_019.SostQ14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostQ14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ14Column), Me.dt740_019.SostQ14Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostQ19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ19Column), Me.dt740_019.SostQ19Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostQ19Column), value, Me.dt740_019.SostQ19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostQ19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ19Column), Me.dt740_019.SostQ19Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PlusvTR5() As Decimal
            Get
                ' The result depends only on this row's PlusvTR5 cell, that column's name and the
                ' flag. No other column of the row is read.
                Return Me.GetFieldDec(Me(Me.dt740_019.PlusvTR5Column), Me.dt740_019.PlusvTR5Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.PlusvTR5Column), value, Me.dt740_019.PlusvTR5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvTR5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.PlusvTR5Column), Me.dt740_019.PlusvTR5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IAccRM_VIII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IAccRM_VIIIColumn), Me.dt740_019.IAccRM_VIIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IAccRM_VIIIColumn), value, Me.dt740_019.IAccRM_VIIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IAccRM_VIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IAccRM_VIIIColumn), Me.dt740_019.IAccRM_VIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Acc20_RM, Acc20_TR and Acc20 are three separate columns. Setting one never changes
        ''' the others, so any total among them has to be kept in step by the caller.
        ''' </summary>
        Public Property Acc20_RM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc20_RMColumn), Me.dt740_019.Acc20_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.Acc20_RMColumn), value, Me.dt740_019.Acc20_RMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Acc20_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Acc20_RM(True) and Acc20_TR(True) read two different cells. Passing the same
                ' flag to both does not link their values.
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc20_RMColumn), Me.dt740_019.Acc20_RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Acc20_TR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc20_TRColumn), Me.dt740_019.Acc20_TRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.Acc20_TRColumn), value, Me.dt740_019.Acc20_TRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Acc20_TR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc20_TRColumn), Me.dt740_019.Acc20_TRColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Acc20() As Decimal
            Get
                ' With Acc20_RM holding 100 and Acc20_TR holding 50, this getter still passes the
                ' Acc20 cell as stored, not 150, because only Acc20Column is referenced. The cell
                ' changes only when something assigns Acc20.
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc20Column), Me.dt740_019.Acc20Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.Acc20Column), value, Me.dt740_019.Acc20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Acc20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc20Column), Me.dt740_019.Acc20Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpostaM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpostaMColumn), Me.dt740_019.ImpostaMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.ImpostaMColumn), value, Me.dt740_019.ImpostaMColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpostaM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpostaMColumn), Me.dt740_019.ImpostaMColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpAddM29() As Decimal
            Get
                ' The getter is a single Return with no local state. Reading ImpAddM29 does
                ' nothing here beyond the indexer read and the GetFieldDec call.
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAddM29Column), Me.dt740_019.ImpAddM29Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.ImpAddM29Column), value, Me.dt740_019.ImpAddM29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpAddM29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpAddM29Column), Me.dt740_019.ImpAddM29Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpM30() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpM30Column), Me.dt740_019.ImpM30Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.ImpM30Column), value, Me.dt740_019.ImpM30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpM30(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.ImpM30Column), Me.dt740_019.ImpM30Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SostW6() As Decimal
            Get
                ' Assigning SostW6 = SostW6 still calls SetField with the old cell and an equal
                ' Decimal. Nothing in this property skips writes that leave the value unchanged.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW6Column), Me.dt740_019.SostW6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostW6Column), value, Me.dt740_019.SostW6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostW6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW6Column), Me.dt740_019.SostW6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SostW6_IAcc is its own column, not part of SostW6. Writing either leaves the other
        ''' cell as it was.
        ''' </summary>
        Public Property SostW6_IAcc() As Decimal
            Get
                ' With SostW6 at 40 and this cell at 15, this getter passes the cell holding 15 to
                ' GetFieldDec. The 40 plays no part, because only SostW6_IAccColumn is referenced.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW6_IAccColumn), Me.dt740_019.SostW6_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostW6_IAccColumn), value, Me.dt740_019.SostW6_IAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostW6_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                ' row.SostW6_IAcc(True) reads the same cell as row.SostW6_IAcc. Only the third
                ' argument handed to GetFieldDec differs.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW6_IAccColumn), Me.dt740_019.SostW6_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class

' Exposes the numeric columns of a ds740_035 table row as strongly typed Int64 properties on the
' nested row class. Each read takes the row's cell through the Me(column) indexer, using a column
' object held by dt740_035, and passes it with that column's name to GetFieldlong. Each write
' hands the cell, the new value and the column name to SetField. Most columns come as a pair of
' the same name: a read-write property that always passes False as the third argument, and a
' read-only overload taking bolNegative, which passes the caller's flag on instead. The properties
' keep no state of their own, so every value lives in the row and reads see the latest write.
Partial Public Class ds740_035
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_035Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The read-write form of NoLimitS284c14. It shares its name with the flagged overload
        ''' below, which VB allows only because the parameter lists differ; that is why both carry
        ''' Overloads.
        ''' </summary>
        Public Overloads Property NoLimitS284c14() As Int64
            Get
                ' Passing a fixed False means row.NoLimitS284c14 returns exactly what
                ' row.NoLimitS284c14(False) returns. Whatever GetFieldlong does with its third
                ' argument, the plain read is always the False case.
                Return Me.GetFieldlong(Me(Me.dt740_035.NoLimitS284c14Column), Me.dt740_035.NoLimitS284c14Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes go through SetField rather than a direct Me(column) = value, so whatever
                ' SetField does with the column name applies to every assignment made through this
                ' property.
                Me.SetField(Me(Me.dt740_035.NoLimitS284c14Column), value, Me.dt740_035.NoLimitS284c14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is ReadOnly, so the flag affects reads only. Code that needs to change the
        ''' value must assign the parameterless NoLimitS284c14.
        ''' </summary>
        Public Overloads ReadOnly Property NoLimitS284c14(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is passed to GetFieldlong unchanged, and that is the only difference
                ' from the plain getter. For example, row.NoLimitS284c14(True) reaches
                ' GetFieldlong with True, while row.NoLimitS284c14 reaches it with False.
                Return Me.GetFieldlong(Me(Me.dt740_035.NoLimitS284c14Column), Me.dt740_035.NoLimitS284c14Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property PerdPartRHContOrd() As Int64
            Get
                ' The column object is read from dt740_035 twice, once for the indexer and once
                ' for ColumnName. Both must name the same column, or the value and the name that
                ' GetFieldlong receives would disagree.
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdPartRHContOrdColumn), Me.dt740_035.PerdPartRHContOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter is typed Int64, so an Integer or Short argument widens implicitly
                ' before it reaches SetField.
                Me.SetField(Me(Me.dt740_035.PerdPartRHContOrdColumn), value, Me.dt740_035.PerdPartRHContOrdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read for PerdPartRHContOrd. Its column reference must match the one
        ''' in the read-write property above, or the two forms would read different cells.
        ''' </summary>
        Public Overloads ReadOnly Property PerdPartRHContOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdPartRHContOrdColumn), Me.dt740_035.PerdPartRHContOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property PerdLM_Impr() As Int64
            Get
                ' Nothing is cached between calls. Each access fetches the cell from the row
                ' again, so a read straight after the setter below reflects the stored value.
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdLM_ImprColumn), Me.dt740_035.PerdLM_ImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.PerdLM_ImprColumn), value, Me.dt740_035.PerdLM_ImprColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged form for PerdLM_Impr. To add a new column, copy a whole pair like this and
        ''' change the column reference in all four places, including both ColumnName arguments.
        ''' </summary>
        Public Overloads ReadOnly Property PerdLM_Impr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdLM_ImprColumn), Me.dt740_035.PerdLM_ImprColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddLM_Impr() As Int64
            Get
                ' ReddLM_Impr reads ReddLM_ImprColumn. Its name sits close to ReddLM36_Impr just
                ' below, so when editing check that each property still points at its own column.
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddLM_ImprColumn), Me.dt740_035.ReddLM_ImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddLM_ImprColumn), value, Me.dt740_035.ReddLM_ImprColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag travels only as the third argument, while the cell and the column name are the
        ''' same as in the plain getter. As a result, the True and False reads of ReddLM_Impr always
        ''' start from the same stored cell.
        ''' </summary>
        Public Overloads ReadOnly Property ReddLM_Impr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddLM_ImprColumn), Me.dt740_035.ReddLM_ImprColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddLM36_Impr() As Int64
            Get
                ' ReddLM36_Impr uses ReddLM36_ImprColumn for both the indexer and the name. Mixing
                ' it up with ReddLM_ImprColumn would still compile, so only the code shows the
                ' mistake.
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddLM36_ImprColumn), Me.dt740_035.ReddLM36_ImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddLM36_ImprColumn), value, Me.dt740_035.ReddLM36_ImprColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is read-only like every flagged overload here. Assignments such as
        ''' row.ReddLM36_Impr(True) = x will not compile.
        ''' </summary>
        Public Overloads ReadOnly Property ReddLM36_Impr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddLM36_ImprColumn), Me.dt740_035.ReddLM36_ImprColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddRF_Impr() As Int64
            Get
                ' The ReddRF, ReddRH, ReddRD and ReddRG getters differ only in the column they
                ' use. Because the compiler cannot catch a copy slip between them, each one's
                ' column must be checked by eye.
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRF_ImprColumn), Me.dt740_035.ReddRF_ImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddRF_ImprColumn), value, Me.dt740_035.ReddRF_ImprColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddRF_Impr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRF_ImprColumn), Me.dt740_035.ReddRF_ImprColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddRH_Impr() As Int64
            Get
                ' ReddRH_Impr reads ReddRH_ImprColumn. GetFieldlong returns Int64, so the value
                ' comes back as a 64-bit integer whatever object the cell holds.
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRH_ImprColumn), Me.dt740_035.ReddRH_ImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddRH_ImprColumn), value, Me.dt740_035.ReddRH_ImprColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddRH_Impr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRH_ImprColumn), Me.dt740_035.ReddRH_ImprColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddRD_Impr() As Int64
            Get
                ' ReddRD_Impr follows the same fixed-False read, so callers that omit the flag all
                ' get one consistent result.
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRD_ImprColumn), Me.dt740_035.ReddRD_ImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddRD_ImprColumn), value, Me.dt740_035.ReddRD_ImprColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddRD_Impr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRD_ImprColumn), Me.dt740_035.ReddRD_ImprColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddRG_Impr() As Int64
            Get
                ' ReddRG_Impr uses ReddRG_ImprColumn in both arguments. Keep the indexer and the
                ' ColumnName reference together when renaming.
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRG_ImprColumn), Me.dt740_035.ReddRG_ImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddRG_ImprColumn), value, Me.dt740_035.ReddRG_ImprColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddRG_Impr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddRG_ImprColumn), Me.dt740_035.ReddRG_ImprColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property ReddParMin_RF() As Int64
            Get
                ' The ReddParMin_RF, _RH and _RG properties each map to their own column. Swapping
                ' suffixes between them would compile silently but read the wrong cell.
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddParMin_RFColumn), Me.dt740_035.ReddParMin_RFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddParMin_RFColumn), value, Me.dt740_035.ReddParMin_RFColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddParMin_RF(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddParMin_RFColumn), Me.dt740_035.ReddParMin_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddParMin_RH gets its value through the same GetFieldlong route as the other getters,
        ''' with False as the default flag.
        ''' </summary>
        Public Overloads Property ReddParMin_RH() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddParMin_RHColumn), Me.dt740_035.ReddParMin_RHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddParMin_RHColumn), value, Me.dt740_035.ReddParMin_RHColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddParMin_RH(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddParMin_RHColumn), Me.dt740_035.ReddParMin_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddParMin_RG reads ReddParMin_RGColumn. Its setter below writes that same column, so a
        ''' round trip through this property stays within one cell.
        ''' </summary>
        Public Overloads Property ReddParMin_RG() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddParMin_RGColumn), Me.dt740_035.ReddParMin_RGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddParMin_RGColumn), value, Me.dt740_035.ReddParMin_RGColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddParMin_RG(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddParMin_RGColumn), Me.dt740_035.ReddParMin_RGColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The ReddEse_RF, _RH and _RG properties repeat the ReddParMin pattern with their own
        ''' columns. The same rule holds: each suffix must match its column.
        ''' </summary>
        Public Overloads Property ReddEse_RF() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddEse_RFColumn), Me.dt740_035.ReddEse_RFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddEse_RFColumn), value, Me.dt740_035.ReddEse_RFColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddEse_RF(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddEse_RFColumn), Me.dt740_035.ReddEse_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddEse_RH routes through GetFieldlong with False. Use the flagged overload below when
        ''' the other behaviour is needed.
        ''' </summary>
        Public Overloads Property ReddEse_RH() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddEse_RHColumn), Me.dt740_035.ReddEse_RHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddEse_RHColumn), value, Me.dt740_035.ReddEse_RHColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddEse_RH(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddEse_RHColumn), Me.dt740_035.ReddEse_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddEse_RG reads from and writes to ReddEse_RGColumn only.
        ''' </summary>
        Public Overloads Property ReddEse_RG() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddEse_RGColumn), Me.dt740_035.ReddEse_RGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.ReddEse_RGColumn), value, Me.dt740_035.ReddEse_RGColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ReddEse_RG(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.ReddEse_RGColumn), Me.dt740_035.ReddEse_RGColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F_1 begins a run of columns named with a _1 suffix. They use the same pair pattern, each
        ''' bound to the column of the same name on dt740_035.
        ''' </summary>
        Public Overloads Property F_1() As Int64
            Get
                ' F_1Column supplies both the cell and the name, as in every getter here.
                Return Me.GetFieldlong(Me(Me.dt740_035.F_1Column), Me.dt740_035.F_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.F_1Column), value, Me.dt740_035.F_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of F_1 forwards bolNegative unchanged.
        ''' </summary>
        Public Overloads ReadOnly Property F_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.F_1Column), Me.dt740_035.F_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' G_1 reads and writes G_1Column through the same helpers. Its name alone does not tie it
        ''' to any other property.
        ''' </summary>
        Public Overloads Property G_1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.G_1Column), Me.dt740_035.G_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.G_1Column), value, Me.dt740_035.G_1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property G_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.G_1Column), Me.dt740_035.G_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' HContOrd_1 uses HContOrd_1Column. Keep this separate from PerdPartRHContOrd above, which
        ''' reads a different column.
        ''' </summary>
        Public Overloads Property HContOrd_1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.HContOrd_1Column), Me.dt740_035.HContOrd_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.HContOrd_1Column), value, Me.dt740_035.HContOrd_1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property HContOrd_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.HContOrd_1Column), Me.dt740_035.HContOrd_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S284c8_1, S284c9_1 and S284c11_1 differ only by number. Each property must keep its own
        ''' numbered column in all four references.
        ''' </summary>
        Public Overloads Property S284c8_1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c8_1Column), Me.dt740_035.S284c8_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.S284c8_1Column), value, Me.dt740_035.S284c8_1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S284c8_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c8_1Column), Me.dt740_035.S284c8_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S284c9_1 follows the same read-write pair pattern on S284c9_1Column.
        ''' </summary>
        Public Overloads Property S284c9_1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c9_1Column), Me.dt740_035.S284c9_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.S284c9_1Column), value, Me.dt740_035.S284c9_1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S284c9_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c9_1Column), Me.dt740_035.S284c9_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S284c11_1 writes through SetField with S284c11_1Column's name.
        ''' </summary>
        Public Overloads Property S284c11_1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c11_1Column), Me.dt740_035.S284c11_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.S284c11_1Column), value, Me.dt740_035.S284c11_1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S284c11_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c11_1Column), Me.dt740_035.S284c11_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' LM_1 reads LM_1Column with the default False flag. Its flagged form follows.
        ''' </summary>
        Public Overloads Property LM_1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.LM_1Column), Me.dt740_035.LM_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_035.LM_1Column), value, Me.dt740_035.LM_1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property LM_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.LM_1Column), Me.dt740_035.LM_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Misura80_1 is bound to Misura80_1Column for both reading and writing.
        ''' </summary>
        Public Overloads Property Misura80_1() As Int64
            Get
                ' The read passes False, so it matches the default read of every other column.
                Return Me.GetFieldlong(Me(Me.dt740_035.Misura80_1Column), Me.dt740_035.Misura80_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Assigning Misura80_1 stores the Int64 in Misura80_1Column through SetField,
                ' alongside the column's name.
                Me.SetField(Me(Me.dt740_035.Misura80_1Column), value, Me.dt740_035.Misura80_1Column.ColumnName)
            End Set
        End Property

    End Class

End Class

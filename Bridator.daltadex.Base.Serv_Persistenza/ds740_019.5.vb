' Exposes each Decimal column of the dt740_019 table as a typed property on its row class, so
' callers read and write values by name instead of indexing cells. Every read goes through the
' inherited GetFieldDec helper, which receives the raw cell value, the column name and a Boolean
' flag. Every write goes through the inherited SetField helper, which receives the current cell
' value, the new Decimal and the column name. Each field comes as a pair: a read/write property
' that always passes False as the flag, and a read-only overload taking bolNegative that passes
' the caller's flag through unchanged. Column objects are fetched from the row's dt740_019 member
' on every access, so that member must be non-null before any property is used.
Partial Public Class ds740_019
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Reads and writes the SostW7 cell. Because the getter hard-codes False for the flag,
        ''' row.SostW7 and row.SostW7(False) hit the same column with the same arguments and so
        ''' return the same value.
        ''' </summary>
        Public Property SostW7() As Decimal
            Get
                ' The cell is looked up by column object, and the name passed alongside comes from
                ' that same column object, so the value and the name handed to GetFieldDec always
                ' describe one field.
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW7Column), Me.dt740_019.SostW7Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' SetField is handed the value currently in the cell ahead of the new one, so it
                ' sees old and new together. Any comparison, conversion or change tracking on the
                ' pair happens inside SetField, not in this property.
                Me.SetField(Me(Me.dt740_019.SostW7Column), value, Me.dt740_019.SostW7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload shares the property's name but takes an argument. Because it is ReadOnly,
        ''' an assignment such as row.SostW7(True) = x does not compile, so writes can only use the
        ''' parameterless form. bolNegative reaches GetFieldDec untouched, so what it changes in the
        ''' result is decided entirely by that helper.
        ''' </summary>
        Public ReadOnly Property SostW7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW7Column), Me.dt740_019.SostW7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Uses SostW7_IAccColumn, a column separate from SostW7. The two are read and written
        ''' independently, and nothing here keeps them in step.
        ''' </summary>
        Public Property SostW7_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW7_IAccColumn), Me.dt740_019.SostW7_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostW7_IAccColumn), value, Me.dt740_019.SostW7_IAccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same flag pass-through as the other overloads. Adding a new field means copying both
        ''' halves of the pair with the column name changed in every argument, otherwise a getter
        ''' can read one column while reporting another's name.
        ''' </summary>
        Public ReadOnly Property SostW7_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostW7_IAccColumn), Me.dt740_019.SostW7_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Maps DirCamPrinc to its own column using the same read/write pattern, with False as the
        ''' fixed flag on reads.
        ''' </summary>
        Public Property DirCamPrinc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.DirCamPrincColumn), Me.dt740_019.DirCamPrincColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.DirCamPrincColumn), value, Me.dt740_019.DirCamPrincColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DirCamPrinc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.DirCamPrincColumn), Me.dt740_019.DirCamPrincColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Maps DirCamUniLoc to its own column. Reads and writes go straight to that cell with no
        ''' rounding or validation at this level.
        ''' </summary>
        Public Property DirCamUniLoc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.DirCamUniLocColumn), Me.dt740_019.DirCamUniLocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.DirCamUniLocColumn), value, Me.dt740_019.DirCamUniLocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.DirCamUniLocColumn), Me.dt740_019.DirCamUniLocColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DirCamTot is stored in its own column rather than computed here. Nothing in this class
        ''' adds DirCamPrinc and DirCamUniLoc into it, so a caller that changes either of those must
        ''' set this value too if they are meant to agree.
        ''' </summary>
        Public Property DirCamTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.DirCamTotColumn), Me.dt740_019.DirCamTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.DirCamTotColumn), value, Me.dt740_019.DirCamTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Lets callers read the stored DirCamTot with their own flag. With False it matches the
        ''' parameterless getter exactly.
        ''' </summary>
        Public ReadOnly Property DirCamTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.DirCamTotColumn), Me.dt740_019.DirCamTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' First of the IvaISA group. IvaISAE, IvaISAF and IvaISAG each read and write a separate
        ''' column.
        ''' </summary>
        Public Property IvaISAE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IvaISAEColumn), Me.dt740_019.IvaISAEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IvaISAEColumn), value, Me.dt740_019.IvaISAEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaISAE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IvaISAEColumn), Me.dt740_019.IvaISAEColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes the IvaISAF column in the same way as IvaISAE.
        ''' </summary>
        Public Property IvaISAF() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IvaISAFColumn), Me.dt740_019.IvaISAFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IvaISAFColumn), value, Me.dt740_019.IvaISAFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaISAF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IvaISAFColumn), Me.dt740_019.IvaISAFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes the IvaISAG column, following the same getter and setter shape.
        ''' </summary>
        Public Property IvaISAG() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IvaISAGColumn), Me.dt740_019.IvaISAGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IvaISAGColumn), value, Me.dt740_019.IvaISAGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaISAG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IvaISAGColumn), Me.dt740_019.IvaISAGColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IvaISA has its own stored column. This class never derives it from the E, F or G fields,
        ''' so whatever relation those values share is maintained by the code that sets them.
        ''' </summary>
        Public Property IvaISA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IvaISAColumn), Me.dt740_019.IvaISAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IvaISAColumn), value, Me.dt740_019.IvaISAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaISA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IvaISAColumn), Me.dt740_019.IvaISAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SostQ49_Sal and SostQ49_IAcc are two independent columns. Writing one does not touch the
        ''' other here.
        ''' </summary>
        Public Property SostQ49_Sal() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ49_SalColumn), Me.dt740_019.SostQ49_SalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostQ49_SalColumn), value, Me.dt740_019.SostQ49_SalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostQ49_Sal(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ49_SalColumn), Me.dt740_019.SostQ49_SalColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes SostQ49_IAccColumn, with False as the fixed flag on reads.
        ''' </summary>
        Public Property SostQ49_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ49_IAccColumn), Me.dt740_019.SostQ49_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.SostQ49_IAccColumn), value, Me.dt740_019.SostQ49_IAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SostQ49_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.SostQ49_IAccColumn), Me.dt740_019.SostQ49_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IAccContrMin and IIAccContrMin, further down, are separate columns. Setting one through
        ''' this class leaves the other's cell as it was.
        ''' </summary>
        Public Property IAccContrMin() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IAccContrMinColumn), Me.dt740_019.IAccContrMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IAccContrMinColumn), value, Me.dt740_019.IAccContrMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IAccContrMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IAccContrMinColumn), Me.dt740_019.IAccContrMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotSaldo is read from and written to its stored column as-is. No sum of other fields is
        ''' computed here, so the value is only as current as the last assignment.
        ''' </summary>
        Public Property TotSaldo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.TotSaldoColumn), Me.dt740_019.TotSaldoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.TotSaldoColumn), value, Me.dt740_019.TotSaldoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read of TotSaldo. Callers that need the flag applied must use this form,
        ''' because the parameterless getter always passes False.
        ''' </summary>
        Public ReadOnly Property TotSaldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.TotSaldoColumn), Me.dt740_019.TotSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Start of the Acc2 fields: Acc2Irpef, Acc2RatIvs, Acc2RatIvsC and Acc2RatCon each map to
        ''' one column apiece.
        ''' </summary>
        Public Property Acc2Irpef() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2IrpefColumn), Me.dt740_019.Acc2IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.Acc2IrpefColumn), value, Me.dt740_019.Acc2IrpefColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Acc2Irpef(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2IrpefColumn), Me.dt740_019.Acc2IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Acc2RatIvs and Acc2RatIvsC differ only by column. Passing the wrong column in either
        ''' argument would silently read or write the other field, since the signatures are
        ''' identical.
        ''' </summary>
        Public Property Acc2RatIvs() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2RatIvsColumn), Me.dt740_019.Acc2RatIvsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.Acc2RatIvsColumn), value, Me.dt740_019.Acc2RatIvsColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Acc2RatIvs(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2RatIvsColumn), Me.dt740_019.Acc2RatIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes Acc2RatIvsCColumn, following the same accessor pattern as its
        ''' neighbours.
        ''' </summary>
        Public Property Acc2RatIvsC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2RatIvsCColumn), Me.dt740_019.Acc2RatIvsCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.Acc2RatIvsCColumn), value, Me.dt740_019.Acc2RatIvsCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Acc2RatIvsC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2RatIvsCColumn), Me.dt740_019.Acc2RatIvsCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes Acc2RatConColumn. Like every field here, it is a Decimal, so the cell's
        ''' stored type must be one GetFieldDec can turn into Decimal.
        ''' </summary>
        Public Property Acc2RatCon() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2RatConColumn), Me.dt740_019.Acc2RatConColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.Acc2RatConColumn), value, Me.dt740_019.Acc2RatConColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Acc2RatCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.Acc2RatConColumn), Me.dt740_019.Acc2RatConColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Start of the IIAcc fields, which map one-to-one onto their own columns in the same way
        ''' as the Acc2 group.
        ''' </summary>
        Public Property IIAccRM_VIII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccRM_VIIIColumn), Me.dt740_019.IIAccRM_VIIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IIAccRM_VIIIColumn), value, Me.dt740_019.IIAccRM_VIIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IIAccRM_VIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccRM_VIIIColumn), Me.dt740_019.IIAccRM_VIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' IIAccRW6 and IIAccRW7 are separate columns with identical accessors. Only the column
        ''' reference tells them apart.
        ''' </summary>
        Public Property IIAccRW6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccRW6Column), Me.dt740_019.IIAccRW6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IIAccRW6Column), value, Me.dt740_019.IIAccRW6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IIAccRW6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccRW6Column), Me.dt740_019.IIAccRW6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes IIAccRW7Column, with False as the fixed flag on reads.
        ''' </summary>
        Public Property IIAccRW7() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccRW7Column), Me.dt740_019.IIAccRW7Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IIAccRW7Column), value, Me.dt740_019.IIAccRW7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IIAccRW7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccRW7Column), Me.dt740_019.IIAccRW7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reads and writes IIAccTassaEticaColumn through the same helpers, so it behaves like
        ''' every other field on null or converted values.
        ''' </summary>
        Public Property IIAccTassaEtica() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccTassaEticaColumn), Me.dt740_019.IIAccTassaEticaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IIAccTassaEticaColumn), value, Me.dt740_019.IIAccTassaEticaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IIAccTassaEtica(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccTassaEticaColumn), Me.dt740_019.IIAccTassaEticaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last field, backed by IIAccContrMinColumn and independent of IAccContrMin.
        ''' </summary>
        Public Property IIAccContrMin() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccContrMinColumn), Me.dt740_019.IIAccContrMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_019.IIAccContrMinColumn), value, Me.dt740_019.IIAccContrMinColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Final flag-taking overload. Like all the others, it only reads, and it passes
        ''' bolNegative straight to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IIAccContrMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccContrMinColumn), Me.dt740_019.IIAccContrMinColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class

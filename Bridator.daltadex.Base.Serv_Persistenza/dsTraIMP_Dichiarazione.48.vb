' Exposes the cells of one typed data row as named properties, each bound to a single column of
' the dtIMP_088 table through helpers inherited from DataRowBase. Every getter fetches the raw
' cell with the DataRow indexer and hands it, with the column name, to GetFieldString or
' GetFieldShort; every setter hands the current cell, the new value and the column name to
' SetField. The row class keeps no state of its own: the values live in the underlying DataRow,
' and the column objects are looked up on dtIMP_088 at each access. That member must therefore
' refer to a table before any property here is touched, or the column lookup throws.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' All accessors below follow this pattern, where the column object is fetched twice, once
        ''' to index the row and once for its ColumnName. Renaming the column in the table
        ''' definition therefore changes the name the helper receives without any edit here.
        ''' </summary>
        Public Property C_OldContrLib() As String
            Get
                ' Me.Item(column) returns the stored object for the row's current version. On a
                ' deleted row the indexer throws before GetFieldString runs, and a column that
                ' does not belong to this row's table raises an argument error.
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldContrLibColumn), Me.dtIMP_088.C_OldContrLibColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter reads the cell first so that SetField gets both the present and the
                ' new value. As a result, a write on a deleted row fails at that read, not inside
                ' SetField.
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldContrLibColumn), Value, Me.dtIMP_088.C_OldContrLibColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each getter and its setter must name the same column object in both places; if one side
        ''' were pointed at a neighbouring column such as C_OldCompAmmCorrColumn, reads and writes
        ''' of this property would silently address different cells.
        ''' </summary>
        Public Property C_OldCompAmm() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldCompAmmColumn), Me.dtIMP_088.C_OldCompAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldCompAmmColumn), Value, Me.dtIMP_088.C_OldCompAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This accessor is a separate column from C_OldCompAmm despite the shared prefix, and the
        ''' two never read or write each other's cell.
        ''' </summary>
        Public Property C_OldCompAmmCorr() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldCompAmmCorrColumn), Me.dtIMP_088.C_OldCompAmmCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldCompAmmCorrColumn), Value, Me.dtIMP_088.C_OldCompAmmCorrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is handled as String in both directions, so any numeric meaning is up to
        ''' callers and to the column's DataType, not to this accessor.
        ''' </summary>
        Public Property C_OldImpNoPag() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldImpNoPagColumn), Me.dtIMP_088.C_OldImpNoPagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldImpNoPagColumn), Value, Me.dtIMP_088.C_OldImpNoPagColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldImpCompFut() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldImpCompFutColumn), Me.dtIMP_088.C_OldImpCompFutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldImpCompFutColumn), Value, Me.dtIMP_088.C_OldImpCompFutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Access is by column object, not by ordinal, so moving columns within dtIMP_088 does not
        ''' affect this property as long as the column object still exists.
        ''' </summary>
        Public Property C_OldQuiescenza() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldQuiescenzaColumn), Me.dtIMP_088.C_OldQuiescenzaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldQuiescenzaColumn), Value, Me.dtIMP_088.C_OldQuiescenzaColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldCompNeg() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldCompNegColumn), Me.dtIMP_088.C_OldCompNegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldCompNegColumn), Value, Me.dtIMP_088.C_OldCompNegColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldLeaseBack() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldLeaseBackColumn), Me.dtIMP_088.C_OldLeaseBackColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldLeaseBackColumn), Value, Me.dtIMP_088.C_OldLeaseBackColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldRicGen() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldRicGenColumn), Me.dtIMP_088.C_OldRicGenColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldRicGenColumn), Value, Me.dtIMP_088.C_OldRicGenColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldUtPer() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldUtPerColumn), Me.dtIMP_088.C_OldUtPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldUtPerColumn), Value, Me.dtIMP_088.C_OldUtPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every accessor resolves its own column on each call, so, as far as this code goes, the
        ''' properties can be read or written in any order.
        ''' </summary>
        Public Property C_OldAmmAnt() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldAmmAntColumn), Me.dtIMP_088.C_OldAmmAntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldAmmAntColumn), Value, Me.dtIMP_088.C_OldAmmAntColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldPerdFis() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldPerdFisColumn), Me.dtIMP_088.C_OldPerdFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldPerdFisColumn), Value, Me.dtIMP_088.C_OldPerdFisColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldRivCiv() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldRivCivColumn), Me.dtIMP_088.C_OldRivCivColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldRivCivColumn), Value, Me.dtIMP_088.C_OldRivCivColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldSocNoOp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldSocNoOpColumn), Me.dtIMP_088.C_OldSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldSocNoOpColumn), Value, Me.dtIMP_088.C_OldSocNoOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Nothing is cached between calls: two reads in a row each go back to the DataRow, so a
        ''' change made through the table or another row reference is seen on the next read.
        ''' </summary>
        Public Property C_OldIntPass() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldIntPassColumn), Me.dtIMP_088.C_OldIntPassColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldIntPassColumn), Value, Me.dtIMP_088.C_OldIntPassColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldFG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldFGColumn), Me.dtIMP_088.C_OldFGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldFGColumn), Value, Me.dtIMP_088.C_OldFGColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldAltroRS() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldAltroRSColumn), Me.dtIMP_088.C_OldAltroRSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldAltroRSColumn), Value, Me.dtIMP_088.C_OldAltroRSColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldIrapUni() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldIrapUniColumn), Me.dtIMP_088.C_OldIrapUniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldIrapUniColumn), Value, Me.dtIMP_088.C_OldIrapUniColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldRiepFin() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.C_OldRiepFinColumn), Me.dtIMP_088.C_OldRiepFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.C_OldRiepFinColumn), Value, Me.dtIMP_088.C_OldRiepFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler01 to Filler03 are Short and read through GetFieldShort. If the column type ever
        ''' changes, the property type and the getter helper must change with it, because the setter
        ''' passes whatever type the property declares.
        ''' </summary>
        Public Property Filler01() As Short
            Get
                ' GetFieldShort receives the raw object, which may be DBNull for a cell that was
                ' never set. What it returns in that case is decided in DataRowBase, not here.
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_088.Filler01Column), Me.dtIMP_088.Filler01Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Short is boxed when passed to SetField alongside the current cell, so the
                ' column's DataType must accept a Short value for the write to succeed.
                Me.SetField(Me.Item(Me.dtIMP_088.Filler01Column), Value, Me.dtIMP_088.Filler01Column.ColumnName)
            End Set
        End Property

        Public Property Filler02() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_088.Filler02Column), Me.dtIMP_088.Filler02Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler02Column), Value, Me.dtIMP_088.Filler02Column.ColumnName)
            End Set
        End Property

        Public Property Filler03() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIMP_088.Filler03Column), Me.dtIMP_088.Filler03Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler03Column), Value, Me.dtIMP_088.Filler03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From Filler04 onward the fillers are String again and use GetFieldString, like the C_Old
        ''' accessors above.
        ''' </summary>
        Public Property Filler04() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler04Column), Me.dtIMP_088.Filler04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler04Column), Value, Me.dtIMP_088.Filler04Column.ColumnName)
            End Set
        End Property

        Public Property Filler05() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler05Column), Me.dtIMP_088.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler05Column), Value, Me.dtIMP_088.Filler05Column.ColumnName)
            End Set
        End Property

        Public Property Filler06() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler06Column), Me.dtIMP_088.Filler06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler06Column), Value, Me.dtIMP_088.Filler06Column.ColumnName)
            End Set
        End Property

        Public Property Filler07() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler07Column), Me.dtIMP_088.Filler07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler07Column), Value, Me.dtIMP_088.Filler07Column.ColumnName)
            End Set
        End Property

        Public Property Filler08() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler08Column), Me.dtIMP_088.Filler08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler08Column), Value, Me.dtIMP_088.Filler08Column.ColumnName)
            End Set
        End Property

        Public Property Filler09() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler09Column), Me.dtIMP_088.Filler09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler09Column), Value, Me.dtIMP_088.Filler09Column.ColumnName)
            End Set
        End Property

        Public Property Filler10() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler10Column), Me.dtIMP_088.Filler10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler10Column), Value, Me.dtIMP_088.Filler10Column.ColumnName)
            End Set
        End Property

        Public Property Filler11() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler11Column), Me.dtIMP_088.Filler11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler11Column), Value, Me.dtIMP_088.Filler11Column.ColumnName)
            End Set
        End Property

        Public Property Filler12() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler12Column), Me.dtIMP_088.Filler12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler12Column), Value, Me.dtIMP_088.Filler12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RiepStp and UnicoStp sit between the fillers only in declaration order. Since each
        ''' property addresses its column by object, their position here has no bearing on the
        ''' table's column order.
        ''' </summary>
        Public Property RiepStp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.RiepStpColumn), Me.dtIMP_088.RiepStpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.RiepStpColumn), Value, Me.dtIMP_088.RiepStpColumn.ColumnName)
            End Set
        End Property

        Public Property UnicoStp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.UnicoStpColumn), Me.dtIMP_088.UnicoStpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.UnicoStpColumn), Value, Me.dtIMP_088.UnicoStpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler13 is a String accessor and follows the same read-then-write pattern as Filler04
        ''' to Filler12.
        ''' </summary>
        Public Property Filler13() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.Filler13Column), Me.dtIMP_088.Filler13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.Filler13Column), Value, Me.dtIMP_088.Filler13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any accessor added after this one needs a matching column exposed on dtIMP_088. The same
        ''' column must be used in the getter's indexer, its ColumnName argument, and both places in
        ''' the setter.
        ''' </summary>
        Public Property R_Terreni() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_TerreniColumn), Me.dtIMP_088.R_TerreniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.R_TerreniColumn), Value, Me.dtIMP_088.R_TerreniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The final accessor behaves like every String property above: it reads through
        ''' GetFieldString and writes through SetField, with the current cell passed in before the
        ''' new value.
        ''' </summary>
        Public Property R_Fabbricati() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIMP_088.R_FabbricatiColumn), Me.dtIMP_088.R_FabbricatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dtIMP_088.R_FabbricatiColumn), Value, Me.dtIMP_088.R_FabbricatiColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

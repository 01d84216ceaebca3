Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The R_ properties from here to R_RivCiv have the same twelve suffixes, in the same
        ''' order, as the C_ properties from C_CompAmmCorr to C_RivCiv. A new suffix added to one
        ''' group needs its twin added to the other only where both sides carry it, because the two
        ''' groups are not identical overall.
        ''' </summary>
        Public Property R_CompAmmCorr() As String
            Get
                ' Each getter passes two things that must name the same column: the cell read
                ' through the row indexer and that column's ColumnName. If a block is copied and
                ' only one of the three column references is renamed, the property reads one
                ' column but reports another column's name to the helper, and nothing fails at
                ' compile time.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_CompAmmCorrColumn), Me.dtIMP_088.R_CompAmmCorrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter never writes the row itself. It hands SetField the cell's current
                ' content, the new value and the column name, so any write happens inside
                ' SetField. Adding a direct assignment here would bypass whatever SetField does
                ' with the old value.
                Me.SetField(Me(Me.dtIMP_088.R_CompAmmCorrColumn), value, Me.dtIMP_088.R_CompAmmCorrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Me(column) here is the DataRow indexer overload that takes a DataColumn object rather
        ''' than a name or an index, so the lookup is bound to the column instance the table holds;
        ''' a column belonging to another table makes the indexer throw an ArgumentException before
        ''' GetFieldString is ever called.
        ''' </summary>
        Public Property R_ImpNoPag() As String
            Get
                ' All values here are typed as String, both in and out. Parsing amounts and
                ' handling an empty cell are left to the base helpers and the callers, not to
                ' these properties.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ImpNoPagColumn), Me.dtIMP_088.R_ImpNoPagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell is read through the indexer before SetField runs, because
                ' Visual Basic evaluates arguments left to right; on a row in the Deleted state
                ' that read throws, so the setter fails before SetField is entered at all.
                Me.SetField(Me(Me.dtIMP_088.R_ImpNoPagColumn), value, Me.dtIMP_088.R_ImpNoPagColumn.ColumnName)
            End Set
        End Property
        Public Property R_ImpCompFut() As String
            Get
                ' A cell holding no value comes back from the indexer as DBNull.Value rather than
                ' Nothing, so GetFieldString alone decides which String a caller sees for an empty
                ' R_ImpCompFut.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ImpCompFutColumn), Me.dtIMP_088.R_ImpCompFutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' value is passed on exactly as received, so Nothing, an empty string or text with
                ' leading spaces all reach SetField unchanged; the property does no trimming or
                ' format checking of its own.
                Me.SetField(Me(Me.dtIMP_088.R_ImpCompFutColumn), value, Me.dtIMP_088.R_ImpCompFutColumn.ColumnName)
            End Set
        End Property
        Public Property R_Quiescenza() As String
            Get
                ' The getter keeps no cached copy: each read goes back to the row, so two reads of
                ' R_Quiescenza taken before and after a change made elsewhere to the same cell
                ' return different strings.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuiescenzaColumn), Me.dtIMP_088.R_QuiescenzaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The name argument is taken from ColumnName at the moment of each call, so if the
                ' table's column were renamed, SetField would receive the new name while the
                ' indexer still reaches the same cell.
                Me.SetField(Me(Me.dtIMP_088.R_QuiescenzaColumn), value, Me.dtIMP_088.R_QuiescenzaColumn.ColumnName)
            End Set
        End Property
        Public Property R_CompNeg() As String
            Get
                ' dtIMP_088 is dereferenced on every call rather than held in a local; if it is
                ' Nothing, the member access throws a NullReferenceException before the indexer or
                ' GetFieldString run.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_CompNegColumn), Me.dtIMP_088.R_CompNegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' After this setter returns, reading R_CompNeg gives whatever GetFieldString makes
                ' of the cell as SetField left it, which need not be the exact string just
                ' assigned.
                Me.SetField(Me(Me.dtIMP_088.R_CompNegColumn), value, Me.dtIMP_088.R_CompNegColumn.ColumnName)
            End Set
        End Property
        Public Property R_RicGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_RicGenColumn), Me.dtIMP_088.R_RicGenColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' For example, assigning "100" to R_RicGen calls SetField with the cell's old
                ' content first, then "100", then R_RicGenColumn.ColumnName, in that order.
                Me.SetField(Me(Me.dtIMP_088.R_RicGenColumn), value, Me.dtIMP_088.R_RicGenColumn.ColumnName)
            End Set
        End Property
        Public Property R_AmmAnt() As String
            Get
                ' The value comes out as a String, so a caller adding R_AmmAnt to another amount
                ' must convert both first; in Visual Basic "10" + "5" on two strings concatenates
                ' to "105" instead of giving 15.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_AmmAntColumn), Me.dtIMP_088.R_AmmAntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing the cell directly through the row indexer and writing it through this
                ' setter change the same cell, but only this path goes through SetField.
                Me.SetField(Me(Me.dtIMP_088.R_AmmAntColumn), value, Me.dtIMP_088.R_AmmAntColumn.ColumnName)
            End Set
        End Property
        Public Property R_UtPer() As String
            Get
                ' Reading R_UtPer and then C_UtPer makes two separate passes through
                ' GetFieldString, one per column; neither call sees the other's cell.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_UtPerColumn), Me.dtIMP_088.R_UtPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.R_UtPerColumn), value, Me.dtIMP_088.R_UtPerColumn.ColumnName)
            End Set
        End Property
        Public Property R_PerdFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_PerdFisColumn), Me.dtIMP_088.R_PerdFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The property recomputes no totals and raises nothing of its own; any reaction to
                ' a new R_PerdFis happens inside SetField or beyond it.
                Me.SetField(Me(Me.dtIMP_088.R_PerdFisColumn), value, Me.dtIMP_088.R_PerdFisColumn.ColumnName)
            End Set
        End Property
        Public Property R_RiepFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_RiepFinColumn), Me.dtIMP_088.R_RiepFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.R_RiepFinColumn), value, Me.dtIMP_088.R_RiepFinColumn.ColumnName)
            End Set
        End Property
        Public Property R_SocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_SocNoOpColumn), Me.dtIMP_088.R_SocNoOpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.R_SocNoOpColumn), value, Me.dtIMP_088.R_SocNoOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R_RivCiv closes the twelve-suffix run. The four R_-only properties that follow sit
        ''' between it and the C_ block, so code that steps through R_ and C_ properties by position
        ''' falls out of step after this one.
        ''' </summary>
        Public Property R_RivCiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_RivCivColumn), Me.dtIMP_088.R_RivCivColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.R_RivCivColumn), value, Me.dtIMP_088.R_RivCivColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R_FG, R_IrapUni, R_ACE and R_AltroRS have no C_ counterpart in this row. Code that walks
        ''' R_ and C_ fields in pairs has to skip these four.
        ''' </summary>
        Public Property R_FG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_FGColumn), Me.dtIMP_088.R_FGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with every setter here, assigning the string the cell already holds still
                ' goes through SetField; the property does not compare old and new before calling
                ' it.
                Me.SetField(Me(Me.dtIMP_088.R_FGColumn), value, Me.dtIMP_088.R_FGColumn.ColumnName)
            End Set
        End Property
        Public Property R_IrapUni() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_IrapUniColumn), Me.dtIMP_088.R_IrapUniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.R_IrapUniColumn), value, Me.dtIMP_088.R_IrapUniColumn.ColumnName)
            End Set
        End Property
        Public Property R_ACE() As String
            Get
                ' Visual Basic resolves member names without regard to case, so a caller writing
                ' r_ace or R_Ace still reaches this property and its R_ACEColumn cell.
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_ACEColumn), Me.dtIMP_088.R_ACEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.R_ACEColumn), value, Me.dtIMP_088.R_ACEColumn.ColumnName)
            End Set
        End Property
        Public Property R_AltroRS() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_AltroRSColumn), Me.dtIMP_088.R_AltroRSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.R_AltroRSColumn), value, Me.dtIMP_088.R_AltroRSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' C_PlusPatr through C_CompAmm, eight properties, exist only on the C_ side. Together with
        ''' the twelve shared suffixes below, they give 20 C_ properties against 16 R_ ones.
        ''' </summary>
        Public Property C_PlusPatr() As String
            Get
                ' C_PlusPatr is the first C_ property in this row, so the C_ list starts eight
                ' places ahead of the shared suffixes instead of with a twin of R_CompAmmCorr.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_PlusPatrColumn), Me.dtIMP_088.C_PlusPatrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_PlusPatrColumn), value, Me.dtIMP_088.C_PlusPatrColumn.ColumnName)
            End Set
        End Property
        Public Property C_LeaseBack() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_LeaseBackColumn), Me.dtIMP_088.C_LeaseBackColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_LeaseBackColumn), value, Me.dtIMP_088.C_LeaseBackColumn.ColumnName)
            End Set
        End Property
        Public Property C_SoprAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_SoprAttColumn), Me.dtIMP_088.C_SoprAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_SoprAttColumn), value, Me.dtIMP_088.C_SoprAttColumn.ColumnName)
            End Set
        End Property
        Public Property C_SpeEs() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_SpeEsColumn), Me.dtIMP_088.C_SpeEsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_SpeEsColumn), value, Me.dtIMP_088.C_SpeEsColumn.ColumnName)
            End Set
        End Property
        Public Property C_SpeStu() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_SpeStuColumn), Me.dtIMP_088.C_SpeStuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_SpeStuColumn), value, Me.dtIMP_088.C_SpeStuColumn.ColumnName)
            End Set
        End Property
        Public Property C_Manut() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_ManutColumn), Me.dtIMP_088.C_ManutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_ManutColumn), value, Me.dtIMP_088.C_ManutColumn.ColumnName)
            End Set
        End Property
        Public Property C_ContrLib() As String
            Get
                ' C_ContrLib is the seventh C_-only property; a new C_-only property placed after
                ' it and before C_CompAmmCorr keeps the twelve mirrored suffixes together at the
                ' end of the list.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_ContrLibColumn), Me.dtIMP_088.C_ContrLibColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_ContrLibColumn), value, Me.dtIMP_088.C_ContrLibColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' C_CompAmm and C_CompAmmCorr are separate columns with separate getters and setters.
        ''' Writing one leaves the other unchanged.
        ''' </summary>
        Public Property C_CompAmm() As String
            Get
                ' C_CompAmm is the eighth and last C_-only property, so no R_CompAmm exists in
                ' this row, while its neighbour C_CompAmmCorr does have an R_ twin.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_CompAmmColumn), Me.dtIMP_088.C_CompAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_CompAmmColumn), value, Me.dtIMP_088.C_CompAmmColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the start of the C_ block that mirrors the R_ block from R_CompAmmCorr. The
        ''' names match suffix for suffix, for example R_PerdFis and C_PerdFis, but each reads and
        ''' writes its own column.
        ''' </summary>
        Public Property C_CompAmmCorr() As String
            Get
                ' By position, C_CompAmmCorr is the ninth C_ property and R_CompAmmCorr the first
                ' R_ one, so a shared suffix sits at R_ position k and C_ position k + 8; for
                ' R_RivCiv, k = 12 gives C_ position 20, which is C_RivCiv.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_CompAmmCorrColumn), Me.dtIMP_088.C_CompAmmCorrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_CompAmmCorrColumn), value, Me.dtIMP_088.C_CompAmmCorrColumn.ColumnName)
            End Set
        End Property
        Public Property C_ImpNoPag() As String
            Get
                ' C_ImpNoPag pairs with R_ImpNoPag: second of the shared twelve on the R_ side,
                ' tenth C_ property counting the eight C_-only ones before it.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_ImpNoPagColumn), Me.dtIMP_088.C_ImpNoPagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_ImpNoPagColumn), value, Me.dtIMP_088.C_ImpNoPagColumn.ColumnName)
            End Set
        End Property
        Public Property C_ImpCompFut() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_ImpCompFutColumn), Me.dtIMP_088.C_ImpCompFutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_ImpCompFutColumn), value, Me.dtIMP_088.C_ImpCompFutColumn.ColumnName)
            End Set
        End Property
        Public Property C_Quiescenza() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuiescenzaColumn), Me.dtIMP_088.C_QuiescenzaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_QuiescenzaColumn), value, Me.dtIMP_088.C_QuiescenzaColumn.ColumnName)
            End Set
        End Property
        Public Property C_CompNeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_CompNegColumn), Me.dtIMP_088.C_CompNegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_CompNegColumn), value, Me.dtIMP_088.C_CompNegColumn.ColumnName)
            End Set
        End Property
        Public Property C_RicGen() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_RicGenColumn), Me.dtIMP_088.C_RicGenColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_RicGenColumn), value, Me.dtIMP_088.C_RicGenColumn.ColumnName)
            End Set
        End Property
        Public Property C_AmmAnt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_AmmAntColumn), Me.dtIMP_088.C_AmmAntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_AmmAntColumn), value, Me.dtIMP_088.C_AmmAntColumn.ColumnName)
            End Set
        End Property
        Public Property C_UtPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_UtPerColumn), Me.dtIMP_088.C_UtPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_UtPerColumn), value, Me.dtIMP_088.C_UtPerColumn.ColumnName)
            End Set
        End Property
        Public Property C_PerdFis() As String
            Get
                ' Comparing R_PerdFis with C_PerdFis as returned compares strings, so "5" and
                ' "5.00" count as different even though they stand for the same amount; a numeric
                ' comparison needs the caller to convert both values.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_PerdFisColumn), Me.dtIMP_088.C_PerdFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_PerdFisColumn), value, Me.dtIMP_088.C_PerdFisColumn.ColumnName)
            End Set
        End Property
        Public Property C_RiepFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_RiepFinColumn), Me.dtIMP_088.C_RiepFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_RiepFinColumn), value, Me.dtIMP_088.C_RiepFinColumn.ColumnName)
            End Set
        End Property
        Public Property C_SocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_SocNoOpColumn), Me.dtIMP_088.C_SocNoOpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_SocNoOpColumn), value, Me.dtIMP_088.C_SocNoOpColumn.ColumnName)
            End Set
        End Property
        Public Property C_RivCiv() As String
            Get
                ' C_RivCiv is the twentieth and last C_ property and the twelfth shared suffix,
                ' matching R_RivCiv; a suffix added to both sides goes after R_RivCiv and after
                ' C_RivCiv, which keeps the k and k + 8 positions aligned.
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_RivCivColumn), Me.dtIMP_088.C_RivCivColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like every setter in this row, it neither returns nor inspects a result from
                ' SetField, so the outcome of SetField is not visible to the caller through this
                ' property.
                Me.SetField(Me(Me.dtIMP_088.C_RivCivColumn), value, Me.dtIMP_088.C_RivCivColumn.ColumnName)
            End Set
        End Property
    End Class

End Class

' Adds String properties to the _IMP_088Row typed row of dsTraIMP_Anagrafica, each bound to one
' column of the IMP_088 table that dtIMP_088 exposes. Every getter reads the current cell through
' the row's DataColumn indexer and passes it, with that column's own name, to GetFieldString from
' DataRowBase. Every setter passes the current cell, the new value and the same name to SetField.
' The properties keep no state of their own: values live in the DataRow, so any code reading the
' same row sees them. They fall into R_ and C_ groups, and many share a suffix while each targets
' its own column.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

#Region " Business Object Names "
    Partial Public Class _IMP_088Row
        Inherits DataRowBase

#Region " Cols "

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_CompAmmCorr
        '''</summary>
        Public Property R_CompAmmCorr() As String
            Get
                ' Me(column) is the ADO.NET DataRow indexer, which returns the current version of
                ' the cell. On a row marked Deleted that read throws, so the getter fails before
                ' GetFieldString runs. Otherwise GetFieldString produces the String this property
                ' returns.
                Return GetFieldString(Me(dtIMP_088.R_CompAmmCorrColumn), dtIMP_088.R_CompAmmCorrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Arguments are evaluated left to right, so the current cell is read first. On a
                ' deleted row that read throws and SetField never runs. If SetField declares its
                ' first parameter ByRef, VB copies the final value back through Me(column) after
                ' the call.
                SetField(Me(dtIMP_088.R_CompAmmCorrColumn), value, dtIMP_088.R_CompAmmCorrColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_ImpNoPag
        '''</summary>
        Public Property R_ImpNoPag() As String
            Get
                ' The name comes from the same column object's ColumnName rather than a literal.
                ' The name given to GetFieldString therefore stays in step with the column if the
                ' schema renames it.
                Return GetFieldString(Me(dtIMP_088.R_ImpNoPagColumn), dtIMP_088.R_ImpNoPagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Getter and setter must use the same column member. If one is edited to point
                ' elsewhere, the property reads one cell and writes another, and the compiler
                ' cannot notice because every accessor here has the same shape and type.
                SetField(Me(dtIMP_088.R_ImpNoPagColumn), value, dtIMP_088.R_ImpNoPagColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_ImpCompFut
        '''</summary>
        Public Property R_ImpCompFut() As String
            Get
                ' The DataRow indexer throws ArgumentException for a DataColumn that belongs to
                ' another table. dtIMP_088 must therefore refer to the table that owns this row,
                ' or every accessor fails at run time.
                Return GetFieldString(Me(dtIMP_088.R_ImpCompFutColumn), dtIMP_088.R_ImpCompFutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The property does no checking of its own. Whatever rules apply to the written
                ' text, including a Nothing value, come from SetField and from the column's own
                ' constraints.
                SetField(Me(dtIMP_088.R_ImpCompFutColumn), value, dtIMP_088.R_ImpCompFutColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_Quiescenza
        '''</summary>
        Public Property R_Quiescenza() As String
            Get
                Return GetFieldString(Me(dtIMP_088.R_QuiescenzaColumn), dtIMP_088.R_QuiescenzaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_QuiescenzaColumn), value, dtIMP_088.R_QuiescenzaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_CompNeg
        '''</summary>
        Public Property R_CompNeg() As String
            Get
                ' The property always exposes String, whatever DataType the underlying column has.
                ' Any conversion from the stored value is done inside GetFieldString, not here.
                Return GetFieldString(Me(dtIMP_088.R_CompNegColumn), dtIMP_088.R_CompNegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_CompNegColumn), value, dtIMP_088.R_CompNegColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_RicGen
        '''</summary>
        Public Property R_RicGen() As String
            Get
                ' R_RicGen and C_RicGen share a suffix but use R_RicGenColumn and C_RicGenColumn.
                ' Setting R_RicGen to a value therefore leaves C_RicGen as it was, and the reverse
                ' also holds.
                Return GetFieldString(Me(dtIMP_088.R_RicGenColumn), dtIMP_088.R_RicGenColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_RicGenColumn), value, dtIMP_088.R_RicGenColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_AmmAnt
        '''</summary>
        Public Property R_AmmAnt() As String
            Get
                Return GetFieldString(Me(dtIMP_088.R_AmmAntColumn), dtIMP_088.R_AmmAntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_AmmAntColumn), value, dtIMP_088.R_AmmAntColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_UtPer
        '''</summary>
        Public Property R_UtPer() As String
            Get
                ' Nothing is cached. Each read goes back to the row, so a value written to
                ' R_UtPerColumn by another path, such as a direct indexer assignment on the
                ' DataRow, shows up on the next read.
                Return GetFieldString(Me(dtIMP_088.R_UtPerColumn), dtIMP_088.R_UtPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_UtPerColumn), value, dtIMP_088.R_UtPerColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_PerdFis
        '''</summary>
        Public Property R_PerdFis() As String
            Get
                Return GetFieldString(Me(dtIMP_088.R_PerdFisColumn), dtIMP_088.R_PerdFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setter for R_PerdFis. Its counterpart C_PerdFis uses C_PerdFisColumn, so the two
                ' values can differ freely within one row.
                SetField(Me(dtIMP_088.R_PerdFisColumn), value, dtIMP_088.R_PerdFisColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_RiepFin
        '''</summary>
        Public Property R_RiepFin() As String
            Get
                Return GetFieldString(Me(dtIMP_088.R_RiepFinColumn), dtIMP_088.R_RiepFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_RiepFinColumn), value, dtIMP_088.R_RiepFinColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_SocNoOp
        '''</summary>
        Public Property R_SocNoOp() As String
            Get
                Return GetFieldString(Me(dtIMP_088.R_SocNoOpColumn), dtIMP_088.R_SocNoOpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_SocNoOpColumn), value, dtIMP_088.R_SocNoOpColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_RivCiv
        '''</summary>
        Public Property R_RivCiv() As String
            Get
                ' R_RivCiv follows the shared pattern. Its C_ partner, C_RivCiv, closes this
                ' region.
                Return GetFieldString(Me(dtIMP_088.R_RivCivColumn), dtIMP_088.R_RivCivColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_RivCivColumn), value, dtIMP_088.R_RivCivColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_FG
        '''</summary>
        Public Property R_FG() As String
            Get
                ' R_FGColumn must exist as a member of dtIMP_088 for this line to compile.
                ' Removing or renaming that column member breaks the build here, not at run time.
                Return GetFieldString(Me(dtIMP_088.R_FGColumn), dtIMP_088.R_FGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_FGColumn), value, dtIMP_088.R_FGColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_IrapUni
        '''</summary>
        Public Property R_IrapUni() As String
            Get
                ' Each summary comment names an IMP_088 column, but the binding is set by the
                ' Column member used in the code. If the two ever diverge, the code decides which
                ' cell is read and written.
                Return GetFieldString(Me(dtIMP_088.R_IrapUniColumn), dtIMP_088.R_IrapUniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_IrapUniColumn), value, dtIMP_088.R_IrapUniColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_ACE
        '''</summary>
        Public Property R_ACE() As String
            Get
                Return GetFieldString(Me(dtIMP_088.R_ACEColumn), dtIMP_088.R_ACEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_ACEColumn), value, dtIMP_088.R_ACEColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.R_AltroRS
        '''</summary>
        Public Property R_AltroRS() As String
            Get
                ' R_AltroRS is the last R_ property. The C_ group that follows uses the same pair
                ' of calls, GetFieldString for reads and SetField for writes.
                Return GetFieldString(Me(dtIMP_088.R_AltroRSColumn), dtIMP_088.R_AltroRSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.R_AltroRSColumn), value, dtIMP_088.R_AltroRSColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_PlusPatr
        '''</summary>
        Public Property C_PlusPatr() As String
            Get
                ' A new column property should copy this pattern exactly. Both accessors point at
                ' the new column member, and its ColumnName is passed alongside the cell.
                Return GetFieldString(Me(dtIMP_088.C_PlusPatrColumn), dtIMP_088.C_PlusPatrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_PlusPatrColumn), value, dtIMP_088.C_PlusPatrColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_LeaseBack
        '''</summary>
        Public Property C_LeaseBack() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_LeaseBackColumn), dtIMP_088.C_LeaseBackColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter returns nothing and adds no error handling. Any failure reaches the
                ' caller as an exception from the row indexer or from SetField.
                SetField(Me(dtIMP_088.C_LeaseBackColumn), value, dtIMP_088.C_LeaseBackColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_SoprAtt
        '''</summary>
        Public Property C_SoprAtt() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_SoprAttColumn), dtIMP_088.C_SoprAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_SoprAttColumn), value, dtIMP_088.C_SoprAttColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_SpeEs
        '''</summary>
        Public Property C_SpeEs() As String
            Get
                ' The getter itself has no side effects. Anything beyond reading the cell, such as
                ' formatting or substitution of empty values, happens inside GetFieldString.
                Return GetFieldString(Me(dtIMP_088.C_SpeEsColumn), dtIMP_088.C_SpeEsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_SpeEsColumn), value, dtIMP_088.C_SpeEsColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_SpeStu
        '''</summary>
        Public Property C_SpeStu() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_SpeStuColumn), dtIMP_088.C_SpeStuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_SpeStuColumn), value, dtIMP_088.C_SpeStuColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_Manut
        '''</summary>
        Public Property C_Manut() As String
            Get
                ' C_Manut reads C_ManutColumn. The getter and setter pair is identical in shape to
                ' every other property here, and only the column member changes.
                Return GetFieldString(Me(dtIMP_088.C_ManutColumn), dtIMP_088.C_ManutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_ManutColumn), value, dtIMP_088.C_ManutColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_ContrLib
        '''</summary>
        Public Property C_ContrLib() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_ContrLibColumn), dtIMP_088.C_ContrLibColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_ContrLibColumn), value, dtIMP_088.C_ContrLibColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_CompAmm
        '''</summary>
        Public Property C_CompAmm() As String
            Get
                ' C_CompAmm and C_CompAmmCorr are two separate columns. Writing one never touches
                ' the other, and R_CompAmmCorr pairs with C_CompAmmCorr, not with C_CompAmm.
                Return GetFieldString(Me(dtIMP_088.C_CompAmmColumn), dtIMP_088.C_CompAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_CompAmmColumn), value, dtIMP_088.C_CompAmmColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_CompAmmCorr
        '''</summary>
        Public Property C_CompAmmCorr() As String
            Get
                ' C_CompAmmCorr has the same suffix as R_CompAmmCorr, the first property of this
                ' region. Reading both gives two independent cells of the same row.
                Return GetFieldString(Me(dtIMP_088.C_CompAmmCorrColumn), dtIMP_088.C_CompAmmCorrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_CompAmmCorrColumn), value, dtIMP_088.C_CompAmmCorrColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_ImpNoPag
        '''</summary>
        Public Property C_ImpNoPag() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_ImpNoPagColumn), dtIMP_088.C_ImpNoPagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_ImpNoPagColumn), value, dtIMP_088.C_ImpNoPagColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_ImpCompFut
        '''</summary>
        Public Property C_ImpCompFut() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_ImpCompFutColumn), dtIMP_088.C_ImpCompFutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_ImpCompFutColumn), value, dtIMP_088.C_ImpCompFutColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_Quiescenza
        '''</summary>
        Public Property C_Quiescenza() As String
            Get
                ' C_Quiescenza mirrors R_Quiescenza and uses its own C_QuiescenzaColumn.
                Return GetFieldString(Me(dtIMP_088.C_QuiescenzaColumn), dtIMP_088.C_QuiescenzaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_QuiescenzaColumn), value, dtIMP_088.C_QuiescenzaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_CompNeg
        '''</summary>
        Public Property C_CompNeg() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_CompNegColumn), dtIMP_088.C_CompNegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_CompNegColumn), value, dtIMP_088.C_CompNegColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_RicGen
        '''</summary>
        Public Property C_RicGen() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_RicGenColumn), dtIMP_088.C_RicGenColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_RicGenColumn), value, dtIMP_088.C_RicGenColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_AmmAnt
        '''</summary>
        Public Property C_AmmAnt() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_AmmAntColumn), dtIMP_088.C_AmmAntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_AmmAntColumn), value, dtIMP_088.C_AmmAntColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_UtPer
        '''</summary>
        Public Property C_UtPer() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_UtPerColumn), dtIMP_088.C_UtPerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Example of the separate columns: setting C_UtPer to "10" writes C_UtPerColumn
                ' only. A following read of R_UtPer still returns whatever R_UtPerColumn holds.
                SetField(Me(dtIMP_088.C_UtPerColumn), value, dtIMP_088.C_UtPerColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_PerdFis
        '''</summary>
        Public Property C_PerdFis() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_PerdFisColumn), dtIMP_088.C_PerdFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_PerdFisColumn), value, dtIMP_088.C_PerdFisColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_RiepFin
        '''</summary>
        Public Property C_RiepFin() As String
            Get
                ' C_RiepFin pairs with R_RiepFin and uses the same get and set calls on
                ' C_RiepFinColumn.
                Return GetFieldString(Me(dtIMP_088.C_RiepFinColumn), dtIMP_088.C_RiepFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_RiepFinColumn), value, dtIMP_088.C_RiepFinColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_SocNoOp
        '''</summary>
        Public Property C_SocNoOp() As String
            Get
                Return GetFieldString(Me(dtIMP_088.C_SocNoOpColumn), dtIMP_088.C_SocNoOpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_088.C_SocNoOpColumn), value, dtIMP_088.C_SocNoOpColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Get\Set per colonna IMP_088.C_RivCiv
        '''</summary>
        Public Property C_RivCiv() As String
            Get
                ' C_RivCiv is the last property of the row class in this region. It pairs with
                ' R_RivCiv and reads C_RivCivColumn.
                Return GetFieldString(Me(dtIMP_088.C_RivCivColumn), dtIMP_088.C_RivCivColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The write goes to C_RivCivColumn through SetField, with the same left-to-right
                ' argument order as every other setter in the class.
                SetField(Me(dtIMP_088.C_RivCivColumn), value, dtIMP_088.C_RivCivColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region


End Class

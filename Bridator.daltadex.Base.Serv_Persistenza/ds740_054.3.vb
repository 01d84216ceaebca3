Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_054
    Inherits DataSetBase

    Partial Public Class _740_054Row
        Inherits DataRowBase


        ''' <summary>
        ''' Each numeric column is exposed twice under one name. This parameterless form reads and
        ''' writes, and an overload taking bolNegative is read-only. Visual Basic picks between them
        ''' by argument count, so a call with no argument always lands here.
        ''' </summary>
        Property TotSogliaCPBc3_I() As Int64
            Get
                ' Passing False fixes the negative-value handling for plain reads, so
                ' TotSogliaCPBc3_I returns the same as TotSogliaCPBc3_I(False). Callers who want
                ' the other handling must use the overload, and the same holds for every Int64 and
                ' Decimal property in this row.
                Return GetFieldlong(Me(dt740_054.TotSogliaCPBc3_IColumn), dt740_054.TotSogliaCPBc3_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The same column object both indexes the row and supplies the ColumnName passed
                ' alongside, so the two cannot disagree. Keep that pairing if a column is renamed
                ' or replaced.
                SetField(Me(dt740_054.TotSogliaCPBc3_IColumn), value, dt740_054.TotSogliaCPBc3_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no setter, so writes go only through the parameterless property. The flag
        ''' therefore shapes reads alone and is never stored in the row.
        ''' </summary>
        ReadOnly Property TotSogliaCPBc3_I(ByVal bolNegative As Boolean) As Int64
            Get
                ' Me(column) gives GetFieldlong the cell's content as an Object rather than a
                ' typed value, and that Object is DBNull.Value for an empty cell; the conversion
                ' to Int64 and the handling of that empty case both happen inside GetFieldlong.
                Return GetFieldlong(Me(dt740_054.TotSogliaCPBc3_IColumn), dt740_054.TotSogliaCPBc3_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This and the following Int64 columns repeat the TotSogliaCPBc3_I pattern exactly. A new
        ''' column needs the same three calls, each naming its own column in all three places.
        ''' </summary>
        Property RedMin_II() As Int64
            Get
                ' Int64 is the same type as Visual Basic's Long, so these accessors return exactly
                ' the type of the Long accessors in the other part of the class, and their values
                ' combine without any conversion.
                Return GetFieldlong(Me(dt740_054.RedMin_IIColumn), dt740_054.RedMin_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The first argument is the value already in the cell, read through the indexer,
                ' and not the column object, so SetField receives the old value, the new value and
                ' the column name together.
                SetField(Me(dt740_054.RedMin_IIColumn), value, dt740_054.RedMin_IIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A property in a class with no access modifier is Public, like the accessors marked
        ''' Public in the other part. Because this form is read-only, RedMin_II(True) = 5 does not
        ''' compile.
        ''' </summary>
        ReadOnly Property RedMin_II(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is passed on untouched, so RedMin_II(True) and
                ' RedMin_II(False) differ only in what GetFieldlong does with it; nothing here
                ' checks the flag.
                Return GetFieldlong(Me(dt740_054.RedMin_IIColumn), dt740_054.RedMin_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotCod1_II() As Int64
            Get
                ' TotCod1_II and TotCod1_II() both bind to this parameterless form, because the
                ' only other overload needs a Boolean argument.
                Return GetFieldlong(Me(dt740_054.TotCod1_IIColumn), dt740_054.TotCod1_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The DataRow indexer throws ArgumentException when the column belongs to a
                ' different table, so dt740_054 must refer to the table that owns this row before
                ' the setter can reach SetField.
                SetField(Me(dt740_054.TotCod1_IIColumn), value, dt740_054.TotCod1_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotCod1_II(ByVal bolNegative As Boolean) As Int64
            Get
                ' This overload reads the same column as the read-write TotCod1_II above, so a
                ' value set there is what both forms read back.
                Return GetFieldlong(Me(dt740_054.TotCod1_IIColumn), dt740_054.TotCod1_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotRedParCPB_II() As Int64
            Get
                ' TotRedParCPB_II is a different column from TotPerParCPB_II further down, even
                ' though the names are close, and each of its accessors must keep both references
                ' on TotRedParCPB_IIColumn.
                Return GetFieldlong(Me(dt740_054.TotRedParCPB_IIColumn), dt740_054.TotRedParCPB_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotRedParCPB_IIColumn), value, dt740_054.TotRedParCPB_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotRedParCPB_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotRedParCPB_IIColumn), dt740_054.TotRedParCPB_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotCod1Perdite_II() As Int64
            Get
                ' This column has both a read-write form and a flag form, whereas TotCod1Perdite
                ' in the other part declares only the flag form in its block, so callers cannot
                ' expect the two to be settable in the same way.
                Return GetFieldlong(Me(dt740_054.TotCod1Perdite_IIColumn), dt740_054.TotCod1Perdite_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotCod1Perdite_IIColumn), value, dt740_054.TotCod1Perdite_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotCod1Perdite_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotCod1Perdite_IIColumn), dt740_054.TotCod1Perdite_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotPerPar_II() As Int64
            Get
                ' TotPerPar_II and TotPerParCPB_II below differ only by CPB but name separate
                ' columns, so a value written through one never appears when the other is read.
                Return GetFieldlong(Me(dt740_054.TotPerPar_IIColumn), dt740_054.TotPerPar_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotPerPar_IIColumn), value, dt740_054.TotPerPar_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotPerPar_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotPerPar_IIColumn), dt740_054.TotPerPar_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotPerParCPB_II() As Int64
            Get
                ' The _II suffix marks a column separate from TotPerParCPB in the other part of
                ' the class, and swapping the two column references still compiles while moving
                ' data between them.
                Return GetFieldlong(Me(dt740_054.TotPerParCPB_IIColumn), dt740_054.TotPerParCPB_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotPerParCPB_IIColumn), value, dt740_054.TotPerParCPB_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotPerParCPB_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotPerParCPB_IIColumn), dt740_054.TotPerParCPB_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property H17_II() As Int64
            Get
                ' H17_II reads H17_IIColumn and not H17_IColumn; an accessor copied from the _I
                ' set must have every column reference changed, or it keeps reading the _I value.
                Return GetFieldlong(Me(dt740_054.H17_IIColumn), dt740_054.H17_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.H17_IIColumn), value, dt740_054.H17_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property H17_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.H17_IIColumn), dt740_054.H17_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property H18c2_II() As Int64
            Get
                ' H18c2_II and H18_II below sit next to each other and differ only by c2; like
                ' their _I counterparts, they are separate columns and must not share a reference.
                Return GetFieldlong(Me(dt740_054.H18c2_IIColumn), dt740_054.H18c2_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.H18c2_IIColumn), value, dt740_054.H18c2_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property H18c2_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.H18c2_IIColumn), dt740_054.H18c2_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property H18_II() As Int64
            Get
                ' When the cell holds DBNull, this getter still passes the Object to GetFieldlong,
                ' and that method alone decides how it becomes an Int64, the same way for every
                ' Int64 accessor.
                Return GetFieldlong(Me(dt740_054.H18_IIColumn), dt740_054.H18_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.H18_IIColumn), value, dt740_054.H18_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property H18_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.H18_IIColumn), dt740_054.H18_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property H21_II() As Int64
            Get
                ' On a row in the Deleted state, the indexer throws
                ' DeletedRowInaccessibleException before GetFieldlong runs. Such a row can be read
                ' only through its Original version, which these accessors do not request.
                Return GetFieldlong(Me(dt740_054.H21_IIColumn), dt740_054.H21_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.H21_IIColumn), value, dt740_054.H21_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property H21_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.H21_IIColumn), dt740_054.H21_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property ImpContrEst_II() As Int64
            Get
                ' ImpContrEst_II is a separate column from ImpContrEst_I in the other part, so
                ' reading one never returns the other's value.
                Return GetFieldlong(Me(dt740_054.ImpContrEst_IIColumn), dt740_054.ImpContrEst_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.ImpContrEst_IIColumn), value, dt740_054.ImpContrEst_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property ImpContrEst_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.ImpContrEst_IIColumn), dt740_054.ImpContrEst_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotSoggIvs_II() As Int64
            Get
                ' TotSoggIvs_II, TotSogg10_II and TotSoggArtComm_II follow one another with the
                ' same shape and differ only in their column reference, so a change to one should
                ' be checked against the other two.
                Return GetFieldlong(Me(dt740_054.TotSoggIvs_IIColumn), dt740_054.TotSoggIvs_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotSoggIvs_IIColumn), value, dt740_054.TotSoggIvs_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotSoggIvs_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotSoggIvs_IIColumn), dt740_054.TotSoggIvs_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotSogg10_II() As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotSogg10_IIColumn), dt740_054.TotSogg10_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotSogg10_IIColumn), value, dt740_054.TotSogg10_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotSogg10_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotSogg10_IIColumn), dt740_054.TotSogg10_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotSoggArtComm_II() As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotSoggArtComm_IIColumn), dt740_054.TotSoggArtComm_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotSoggArtComm_IIColumn), value, dt740_054.TotSoggArtComm_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotSoggArtComm_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotSoggArtComm_IIColumn), dt740_054.TotSoggArtComm_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotReddOrd_II_ZFU() As Int64
            Get
                ' The three _II_ZFU columns here are separate from the _I_ZFU columns in the other
                ' part and from the unsuffixed names. The suffix is part of which column is meant,
                ' not a variant spelling.
                Return GetFieldlong(Me(dt740_054.TotReddOrd_II_ZFUColumn), dt740_054.TotReddOrd_II_ZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotReddOrd_II_ZFUColumn), value, dt740_054.TotReddOrd_II_ZFUColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotReddOrd_II_ZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotReddOrd_II_ZFUColumn), dt740_054.TotReddOrd_II_ZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotPerdOrdIll_II_ZFU() As Int64
            Get
                ' TotPerdOrdIll_II_ZFU and TotPerdOrd_II_ZFU below differ only by Ill, another
                ' near-identical pair in which each accessor must keep its own column.
                Return GetFieldlong(Me(dt740_054.TotPerdOrdIll_II_ZFUColumn), dt740_054.TotPerdOrdIll_II_ZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotPerdOrdIll_II_ZFUColumn), value, dt740_054.TotPerdOrdIll_II_ZFUColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotPerdOrdIll_II_ZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotPerdOrdIll_II_ZFUColumn), dt740_054.TotPerdOrdIll_II_ZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotPerdOrd_II_ZFU() As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotPerdOrd_II_ZFUColumn), dt740_054.TotPerdOrd_II_ZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotPerdOrd_II_ZFUColumn), value, dt740_054.TotPerdOrd_II_ZFUColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotPerdOrd_II_ZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotPerdOrd_II_ZFUColumn), dt740_054.TotPerdOrd_II_ZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the only Decimal column in the row. Both getters use GetFieldDec and the setter
        ''' takes Decimal, so a change to the column's type must update all three accessors
        ''' together.
        ''' </summary>
        Property TotQuoMaggAcc_II_CPB() As Decimal
            Get
                ' As with the Int64 columns, plain reads fix the flag to False, and the overload
                ' below is the only way to pass True.
                Return GetFieldDec(Me(dt740_054.TotQuoMaggAcc_II_CPBColumn), dt740_054.TotQuoMaggAcc_II_CPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' An Int64 argument widens to Decimal on its own, so callers may assign a Long
                ' total here. Copying this value into a Long property needs CLng, which uses
                ' banker's rounding and turns 12.5 into 12 and 13.5 into 14.
                SetField(Me(dt740_054.TotQuoMaggAcc_II_CPBColumn), value, dt740_054.TotQuoMaggAcc_II_CPBColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotQuoMaggAcc_II_CPB(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Unlike the Int64 overloads, this flag form returns Decimal, so any fractional
                ' part that GetFieldDec returns reaches the caller.
                Return GetFieldDec(Me(dt740_054.TotQuoMaggAcc_II_CPBColumn), dt740_054.TotQuoMaggAcc_II_CPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Property TotSogliaCPB_II() As Int64
            Get
                ' TotSogliaCPBc3_I at the top of this block and the c2 variant in the other part
                ' are separate columns from this one, even though all three share the TotSogliaCPB
                ' stem.
                Return GetFieldlong(Me(dt740_054.TotSogliaCPB_IIColumn), dt740_054.TotSogliaCPB_IIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt740_054.TotSogliaCPB_IIColumn), value, dt740_054.TotSogliaCPB_IIColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property TotSogliaCPB_II(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt740_054.TotSogliaCPB_IIColumn), dt740_054.TotSogliaCPB_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GetFieldString takes no negative-value flag, so this text column has a single read-write
        ''' property and no read-only overload.
        ''' </summary>
        Property PartecipazioneISA() As String
            Get
                ' GetFieldString receives only the cell Object and the column name, so the result
                ' for an empty cell is fixed there and the caller has no flag to change it, unlike
                ' the numeric accessors.
                Return GetFieldString(Me(dt740_054.PartecipazioneISAColumn), dt740_054.PartecipazioneISAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String goes to SetField exactly as given, including Nothing or an empty
                ' string; this property does no trimming and no length check.
                SetField(Me(dt740_054.PartecipazioneISAColumn), value, dt740_054.PartecipazioneISAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column follows the same paired pattern as the Int64 columns above, with False as
        ''' the default flag for plain reads.
        ''' </summary>
        Property H7ReddMin() As Int64
            Get
                ' This getter and the setter below use the same H7ReddMinColumn reference, so a
                ' value set through H7ReddMin reads back here unless SetField or GetFieldlong
                ' changes it.
                Return GetFieldlong(Me(dt740_054.H7ReddMinColumn), dt740_054.H7ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The value reaches SetField as an Int64; an Integer argument widens to it on its
                ' own, while a Decimal needs an explicit conversion when Option Strict is On.
                SetField(Me(dt740_054.H7ReddMinColumn), value, dt740_054.H7ReddMinColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property H7ReddMin(ByVal bolNegative As Boolean) As Int64
            Get
                ' H7ReddMin(True) and H7ReddMin(False) read the same cell, so any difference in
                ' their results comes only from how GetFieldlong uses the flag.
                Return GetFieldlong(Me(dt740_054.H7ReddMinColumn), dt740_054.H7ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

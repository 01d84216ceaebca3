' Gives typed read and write access to the columns of a single row of the dtIMP_072 table inside a
' typed dataset. Each accessor indexes the row with that table's column object and passes the raw
' cell to a base-class helper together with the column name. For reads, GetFieldlong is used, or
' GetFieldShort for the single Short column. For writes, SetField is used. Most Long columns come
' in pairs: a read-write property with no arguments that hard-codes False as the Boolean flag, and
' a read-only overload of the same name that takes the flag from the caller.
Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only accessor whose caller decides bolNegative. No parameterless form of
        ''' PlusvDim_c1 is declared in this class, so every read of this column shown here passes
        ''' the flag explicitly.
        ''' </summary>
        Public ReadOnly Property PlusvDim_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the standard DataRow indexer, so it returns the stored object,
                ' which is DBNull.Value when the cell is null. Any conversion of null to a Long
                ' therefore happens inside GetFieldlong, not here.
                Return GetFieldlong(Me(dtIMP_072.PlusvDim_c1Column), dtIMP_072.PlusvDim_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write form of the column. Because its getter passes a literal False, PlusvDim and
        ''' PlusvDim(False) reach GetFieldlong with identical arguments and yield the same value.
        ''' </summary>
        Public Property PlusvDim() As Long
            Get
                ' The cell is fetched before GetFieldlong runs. On a row that has been deleted
                ' from its table, the DataRow indexer throws at this point, before the helper is
                ' ever called.
                Return GetFieldlong(Me(dtIMP_072.PlusvDimColumn), dtIMP_072.PlusvDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell as read through the indexer, then the new Long and
                ' then the column name. Whether and how the row is updated is decided inside
                ' SetField.
                SetField(Me(dtIMP_072.PlusvDimColumn), value, dtIMP_072.PlusvDimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares the name PlusvDim with the read-write property and is selected only
        ''' when the caller supplies a Boolean. It has no setter, so assignments must go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property PlusvDim(ByVal bolNegative As Boolean) As Long
            Get
                ' Differs from the getter above only in forwarding the caller's bolNegative
                ' instead of False, so both forms read the same column.
                Return GetFieldlong(Me(dtIMP_072.PlusvDimColumn), dtIMP_072.PlusvDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler03 follows the same read-write and flag-overload pattern as the other Long
        ''' columns.
        ''' </summary>
        Public Property Filler03() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Filler03Column), dtIMP_072.Filler03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column object and the column name passed here both come from
                ' dtIMP_072.Filler03Column, so the two always refer to the same column.
                SetField(Me(dtIMP_072.Filler03Column), value, dtIMP_072.Filler03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Filler03Column), dtIMP_072.Filler03Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtiPar is a read-write Long accessor; its getter fixes the flag to False.
        ''' </summary>
        Public Property UtiPar() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiParColumn), dtIMP_072.UtiParColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.UtiParColumn), value, dtIMP_072.UtiParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag-taking overload lets callers request GetFieldlong's bolNegative behaviour for
        ''' UtiPar without changing the stored value.
        ''' </summary>
        Public ReadOnly Property UtiPar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiParColumn), dtIMP_072.UtiParColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike its neighbours, this column is typed Short. It has a single read-write property
        ''' and no bolNegative overload.
        ''' </summary>
        Public Property PMarittime_flag() As Short
            Get
                ' GetFieldShort is called with only the cell and the column name, so there is no
                ' flag to pass for this column.
                Return GetFieldShort(Me(dtIMP_072.PMarittime_flagColumn), dtIMP_072.PMarittime_flagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The Short value reaches the same SetField helper used by the Long columns, so
                ' writes follow the same path whatever the property type.
                SetField(Me(dtIMP_072.PMarittime_flagColumn), value, dtIMP_072.PMarittime_flagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PerdMarittUnico uses the usual pair: this read-write form passes False, and the overload
        ''' below forwards the caller's choice.
        ''' </summary>
        Public Property PerdMarittUnico() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.PerdMarittUnicoColumn), dtIMP_072.PerdMarittUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.PerdMarittUnicoColumn), value, dtIMP_072.PerdMarittUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdMarittUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.PerdMarittUnicoColumn), dtIMP_072.PerdMarittUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtiTraspUnico is read through the same GetFieldlong helper, so null handling and flag
        ''' behaviour match the other Long columns.
        ''' </summary>
        Public Property UtiTraspUnico() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiTraspUnicoColumn), dtIMP_072.UtiTraspUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.UtiTraspUnicoColumn), value, dtIMP_072.UtiTraspUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiTraspUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiTraspUnicoColumn), dtIMP_072.UtiTraspUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ProvImmNoStrum: both forms address ProvImmNoStrumColumn, so writing through this
        ''' property changes what the flag overload then reads.
        ''' </summary>
        Public Property ProvImmNoStrum() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.ProvImmNoStrumColumn), dtIMP_072.ProvImmNoStrumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.ProvImmNoStrumColumn), value, dtIMP_072.ProvImmNoStrumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvImmNoStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.ProvImmNoStrumColumn), dtIMP_072.ProvImmNoStrumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Util95c6 follows the same pattern; its setter and both getters share one column object.
        ''' </summary>
        Public Property Util95c6() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Util95c6Column), dtIMP_072.Util95c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.Util95c6Column), value, dtIMP_072.Util95c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Util95c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Util95c6Column), dtIMP_072.Util95c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Comp95c5 and the three Comp95c5_ columns after it are separate cells. No property here
        ''' derives one from another, so any total must be set explicitly by the caller.
        ''' </summary>
        Public Property Comp95c5() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Comp95c5Column), dtIMP_072.Comp95c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.Comp95c5Column), value, dtIMP_072.Comp95c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Comp95c5Column), dtIMP_072.Comp95c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp95c5_NoSoc() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Comp95c5_NoSocColumn), dtIMP_072.Comp95c5_NoSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.Comp95c5_NoSocColumn), value, dtIMP_072.Comp95c5_NoSocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5_NoSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Comp95c5_NoSocColumn), dtIMP_072.Comp95c5_NoSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp95c5_Prof() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Comp95c5_ProfColumn), dtIMP_072.Comp95c5_ProfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.Comp95c5_ProfColumn), value, dtIMP_072.Comp95c5_ProfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5_Prof(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Comp95c5_ProfColumn), dtIMP_072.Comp95c5_ProfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp95c5_CoCoCo() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Comp95c5_CoCoCoColumn), dtIMP_072.Comp95c5_CoCoCoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.Comp95c5_CoCoCoColumn), value, dtIMP_072.Comp95c5_CoCoCoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5_CoCoCo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Comp95c5_CoCoCoColumn), dtIMP_072.Comp95c5_CoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtiCompTOT is stored as its own column and returned as read. It is not computed from the
        ''' Comp95c5 properties in this class.
        ''' </summary>
        Public Property UtiCompTOT() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiCompTOTColumn), dtIMP_072.UtiCompTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.UtiCompTOTColumn), value, dtIMP_072.UtiCompTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiCompTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.UtiCompTOTColumn), dtIMP_072.UtiCompTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sval_106TOT is likewise a stored value, read and written directly.
        ''' </summary>
        Public Property Sval_106TOT() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Sval_106TOTColumn), dtIMP_072.Sval_106TOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.Sval_106TOTColumn), value, dtIMP_072.Sval_106TOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Sval_106TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.Sval_106TOTColumn), dtIMP_072.Sval_106TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RisSinistriAltro() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisSinistriAltroColumn), dtIMP_072.RisSinistriAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.RisSinistriAltroColumn), value, dtIMP_072.RisSinistriAltroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisSinistriAltroColumn), dtIMP_072.RisSinistriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RisSinistriC3 belongs to the RisSinistri group, each member of which maps to its own
        ''' column.
        ''' </summary>
        Public Property RisSinistriC3() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisSinistriC3Column), dtIMP_072.RisSinistriC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.RisSinistriC3Column), value, dtIMP_072.RisSinistriC3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisSinistriC3Column), dtIMP_072.RisSinistriC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RisSinistriPerPrec() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisSinistriPerPrecColumn), dtIMP_072.RisSinistriPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.RisSinistriPerPrecColumn), value, dtIMP_072.RisSinistriPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisSinistriPerPrecColumn), dtIMP_072.RisSinistriPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RisTecniche_c3() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisTecniche_c3Column), dtIMP_072.RisTecniche_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.RisTecniche_c3Column), value, dtIMP_072.RisTecniche_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisTecniche_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisTecniche_c3Column), dtIMP_072.RisTecniche_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RisSinistriTOT is another stored cell. Setting the individual RisSinistri columns above
        ''' does not update it here.
        ''' </summary>
        Public Property RisSinistriTOT() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisSinistriTOTColumn), dtIMP_072.RisSinistriTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.RisSinistriTOTColumn), value, dtIMP_072.RisSinistriTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisSinistriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.RisSinistriTOTColumn), dtIMP_072.RisSinistriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeNewCostDed is exposed in both forms, read-write with False and read-only with a
        ''' caller-supplied flag.
        ''' </summary>
        Public Property SpeNewCostDed() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.SpeNewCostDedColumn), dtIMP_072.SpeNewCostDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.SpeNewCostDedColumn), value, dtIMP_072.SpeNewCostDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeNewCostDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.SpeNewCostDedColumn), dtIMP_072.SpeNewCostDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpesePiuEsDim: the getter with no arguments and SpesePiuEsDim(False) produce the same
        ''' GetFieldlong call.
        ''' </summary>
        Public Property SpesePiuEsDim() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.SpesePiuEsDimColumn), dtIMP_072.SpesePiuEsDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIMP_072.SpesePiuEsDimColumn), value, dtIMP_072.SpesePiuEsDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesePiuEsDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.SpesePiuEsDimColumn), dtIMP_072.SpesePiuEsDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltreSpeseDim is declared here only in its read-write form, so reads of it in this class
        ''' pass False to GetFieldlong.
        ''' </summary>
        Public Property AltreSpeseDim() As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.AltreSpeseDimColumn), dtIMP_072.AltreSpeseDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with the other setters, the new value goes to SetField together with the
                ' current cell and the column name.
                SetField(Me(dtIMP_072.AltreSpeseDimColumn), value, dtIMP_072.AltreSpeseDimColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

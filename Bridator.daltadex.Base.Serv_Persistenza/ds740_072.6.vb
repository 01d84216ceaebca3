' Gives each row of the ds740_072 data set typed read and write access to the columns of the
' dt740_072 table, with one property per column. Every getter fetches the cell with Me.Item on
' that table's column object. It hands the cell and the column's name to a DataRowBase helper
' picked by the property type: GetFieldString, GetFieldShort, GetFieldDec or GetFieldLong. Every
' setter passes the same cell, the new value and the column name to SetField(Of T). The Long and
' Decimal columns also have a read-only overload taking bolNegative, which is forwarded to the
' helper, while their plain getter passes False.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_072
    Inherits DataSetBase

    Partial Public Class _740_072Row
        Inherits DataRowBase

#Region "Properties"

        ''' <summary>
        ''' String column with no bolNegative overload, because GetFieldString takes only the cell
        ''' and the column name.
        ''' </summary>
        Public Property ImpFam() As String
            Get
                ' The column name comes from the same column object used to index the row, so the
                ' two arguments stay matched if the table's column is renamed.
                Return MyBase.GetFieldString(Me.Item(Me.dt740_072.ImpFamColumn), Me.dt740_072.ImpFamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This class writes nothing to the cell itself: the helper receives the current
                ' cell, the new value and the name, and any conversion or storage of Value happens
                ' inside SetField.
                MyBase.SetField(Of String)(Me.Item(Me.dt740_072.ImpFamColumn), Value, Me.dt740_072.ImpFamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as ImpFam over the AzCong column; getter and setter each resolve the column
        ''' separately, so a change of column must be made in both.
        ''' </summary>
        Public Property AzCong() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_072.AzCongColumn), Me.dt740_072.AzCongColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dt740_072.AzCongColumn), Value, Me.dt740_072.AzCongColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Decimal column in the row; reading this overload makes the same GetFieldDec
        ''' call as QuotaImpresa(False).
        ''' </summary>
        Public Property QuotaImpresa() As Decimal
            Get
                ' The third argument is fixed to False, so callers wanting the other GetFieldDec
                ' behaviour must use the parameterised overload below.
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_072.QuotaImpresaColumn), Me.dt740_072.QuotaImpresaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Only the parameterless overload has a setter, so an assignment such as
                ' row.QuotaImpresa = x always resolves to this one.
                MyBase.SetField(Of Decimal)(Me.Item(Me.dt740_072.QuotaImpresaColumn), Value, Me.dt740_072.QuotaImpresaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same QuotaImpresa column as the property above and differs only in the flag
        ''' given to GetFieldDec; VB picks this overload when an argument is supplied, as in
        ''' row.QuotaImpresa(True).
        ''' </summary>
        Public ReadOnly Property QuotaImpresa(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed through unchanged, so its effect on the returned value is
                ' decided entirely inside GetFieldDec.
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_072.QuotaImpresaColumn), Me.dt740_072.QuotaImpresaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns such as this one get no bolNegative overload, matching GetFieldShort,
        ''' which takes no flag.
        ''' </summary>
        Public Property NumModACE() As Short
            Get
                ' The Short helper is called with only the cell and the column name, unlike the
                ' Long and Decimal helpers, which also take a flag.
                Return MyBase.GetFieldShort(Me.Item(Me.dt740_072.NumModACEColumn), Me.dt740_072.NumModACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me.Item(Me.dt740_072.NumModACEColumn), Value, Me.dt740_072.NumModACEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Text column read and written the same way as ImpFam and AzCong, through GetFieldString
        ''' and SetField(Of String).
        ''' </summary>
        Public Property RegForfSucc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_072.RegForfSuccColumn), Me.dt740_072.RegForfSuccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me.Item(Me.dt740_072.RegForfSuccColumn), Value, Me.dt740_072.RegForfSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the Long columns: from here on each Long column has a read-write property
        ''' calling GetFieldLong with False, plus a read-only overload that forwards bolNegative.
        ''' </summary>
        Public Property MaggIVATot() As Long
            Get
                ' With the third argument fixed to False, row.MaggIVATot and row.MaggIVATot(False)
                ' make the identical GetFieldLong call.
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.MaggIVATotColumn), Me.dt740_072.MaggIVATotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.MaggIVATotColumn), Value, Me.dt740_072.MaggIVATotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only twin of MaggIVATot over the same column; no setter takes bolNegative, so
        ''' writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property MaggIVATot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.MaggIVATotColumn), Me.dt740_072.MaggIVATotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair of a read-write property and a flagged read as MaggIVATot, here over the
        ''' MaggIVAPar column.
        ''' </summary>
        Public Property MaggIVAPar() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.MaggIVAParColumn), Me.dt740_072.MaggIVAParColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.MaggIVAParColumn), Value, Me.dt740_072.MaggIVAParColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MaggIVAPar(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.MaggIVAParColumn), Me.dt740_072.MaggIVAParColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' UtileEserc and PerditaEserc are separate columns with separate accessors; neither
        ''' property reads or adjusts the other.
        ''' </summary>
        Public Property UtileEserc() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.UtileEsercColumn), Me.dt740_072.UtileEsercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.UtileEsercColumn), Value, Me.dt740_072.UtileEsercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtileEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.UtileEsercColumn), Me.dt740_072.UtileEsercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored in its own column; this row class enforces no relation between this value and
        ''' UtileEserc.
        ''' </summary>
        Public Property PerditaEserc() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.PerditaEsercColumn), Me.dt740_072.PerditaEsercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.PerditaEsercColumn), Value, Me.dt740_072.PerditaEsercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditaEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.PerditaEsercColumn), Me.dt740_072.PerditaEsercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CompPos_ properties map to four independent Long columns. CompPos_TotUnico is stored
        ''' rather than computed from the other three here, so setting a component leaves the total
        ''' unchanged.
        ''' </summary>
        Public Property CompPos_AmmortUnico() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.CompPos_AmmortUnicoColumn), Me.dt740_072.CompPos_AmmortUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.CompPos_AmmortUnicoColumn), Value, Me.dt740_072.CompPos_AmmortUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_AmmortUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.CompPos_AmmortUnicoColumn), Me.dt740_072.CompPos_AmmortUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same accessor pair as CompPos_AmmortUnico; only the column object differs.
        ''' </summary>
        Public Property CompPos_RettifUnico() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.CompPos_RettifUnicoColumn), Me.dt740_072.CompPos_RettifUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.CompPos_RettifUnicoColumn), Value, Me.dt740_072.CompPos_RettifUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_RettifUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.CompPos_RettifUnicoColumn), Me.dt740_072.CompPos_RettifUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like the other CompPos_ components, writing here touches only CompPos_AccantUnicoColumn.
        ''' </summary>
        Public Property CompPos_AccantUnico() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.CompPos_AccantUnicoColumn), Me.dt740_072.CompPos_AccantUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.CompPos_AccantUnicoColumn), Value, Me.dt740_072.CompPos_AccantUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_AccantUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.CompPos_AccantUnicoColumn), Me.dt740_072.CompPos_AccantUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read straight from its own column, like the components, so keeping it consistent with
        ''' them is left to the code that sets these fields.
        ''' </summary>
        Public Property CompPos_TotUnico() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.CompPos_TotUnicoColumn), Me.dt740_072.CompPos_TotUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.CompPos_TotUnicoColumn), Value, Me.dt740_072.CompPos_TotUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_TotUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.CompPos_TotUnicoColumn), Me.dt740_072.CompPos_TotUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PlusvAut_c1 and PlusvAut map to two distinct columns, so writing one does not change the
        ''' other.
        ''' </summary>
        Public Property PlusvAut_c1() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.PlusvAut_c1Column), Me.dt740_072.PlusvAut_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.PlusvAut_c1Column), Value, Me.dt740_072.PlusvAut_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.PlusvAut_c1Column), Me.dt740_072.PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvAut() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.PlusvAutColumn), Me.dt740_072.PlusvAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.PlusvAutColumn), Value, Me.dt740_072.PlusvAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.PlusvAutColumn), Me.dt740_072.PlusvAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column with the usual pair: the plain getter passes False, and the overload below
        ''' forwards the caller's flag to GetFieldLong.
        ''' </summary>
        Public Property ContrAut() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.ContrAutColumn), Me.dt740_072.ContrAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.ContrAutColumn), Value, Me.dt740_072.ContrAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.ContrAutColumn), Me.dt740_072.ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ReddTerreni, ReddFabb and ReddImmobiliTOT are each read from their own column, and
        ''' ReddImmobiliTOT is not derived from the other two in this class.
        ''' </summary>
        Public Property ReddTerreni() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.ReddTerreniColumn), Me.dt740_072.ReddTerreniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.ReddTerreniColumn), Value, Me.dt740_072.ReddTerreniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTerreni(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.ReddTerreniColumn), Me.dt740_072.ReddTerreniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFabb() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.ReddFabbColumn), Me.dt740_072.ReddFabbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.ReddFabbColumn), Value, Me.dt740_072.ReddFabbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFabb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.ReddFabbColumn), Me.dt740_072.ReddFabbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column like NumModACE, so it has no bolNegative overload, and GetFieldShort gets
        ''' only the cell and the column name.
        ''' </summary>
        Public Property TerrFabbr_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt740_072.TerrFabbr_FlagColumn), Me.dt740_072.TerrFabbr_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me.Item(Me.dt740_072.TerrFabbr_FlagColumn), Value, Me.dt740_072.TerrFabbr_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this property writes only ReddImmobiliTOTColumn; values set in ReddTerreni or
        ''' ReddFabb are not carried into it here.
        ''' </summary>
        Public Property ReddImmobiliTOT() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.ReddImmobiliTOTColumn), Me.dt740_072.ReddImmobiliTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.ReddImmobiliTOTColumn), Value, Me.dt740_072.ReddImmobiliTOTColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImmobiliTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.ReddImmobiliTOTColumn), Me.dt740_072.ReddImmobiliTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column with a read-write property and a flagged read-only overload over the same
        ''' SpeImmobiliColumn cell.
        ''' </summary>
        Public Property SpeImmobili() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.SpeImmobiliColumn), Me.dt740_072.SpeImmobiliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.SpeImmobiliColumn), Value, Me.dt740_072.SpeImmobiliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeImmobili(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.SpeImmobiliColumn), Me.dt740_072.SpeImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same accessor pattern; both overloads must keep pointing at RicAltroColumn so the
        ''' flagged read returns what the setter stored.
        ''' </summary>
        Public Property RicAltro() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.RicAltroColumn), Me.dt740_072.RicAltroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.RicAltroColumn), Value, Me.dt740_072.RicAltroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.RicAltroColumn), Me.dt740_072.RicAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each getter and setter builds its own Me.Item lookup, so the column object is resolved
        ''' again on every access rather than cached in the row.
        ''' </summary>
        Public Property AdegParStudi() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.AdegParStudiColumn), Me.dt740_072.AdegParStudiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.AdegParStudiColumn), Value, Me.dt740_072.AdegParStudiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AdegParStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.AdegParStudiColumn), Me.dt740_072.AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last column of the row; like the other Long columns, its flagged overload below reads
        ''' the same cell as this property.
        ''' </summary>
        Public Property RicNoAnnotati() As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.RicNoAnnotatiColumn), Me.dt740_072.RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me.Item(Me.dt740_072.RicNoAnnotatiColumn), Value, Me.dt740_072.RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A new column added to the table needs its own accessor pair written the same way, with
        ''' one column object used both for Me.Item and for ColumnName.
        ''' </summary>
        Public ReadOnly Property RicNoAnnotati(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me.Item(Me.dt740_072.RicNoAnnotatiColumn), Me.dt740_072.RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class


End Class

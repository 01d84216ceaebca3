' Exposes the cells of one row of the 740_004 table as typed properties, inside a partial row
' class nested in the partial ds740_004 dataset. Every property finds its cell through Me.Item
' using a column object taken from dt740_004, then hands the raw value and that column's name to
' GetFieldlong or GetFieldShort from the base row. Writes go through SetField with the current
' cell value, the new value and the column name. Most Long columns come as a pair: a read-write
' property with no argument and a read-only overload that takes a flag. Option Strict Off allows
' implicit narrowing conversions and late binding throughout this file.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_004
    Inherits DataSetBase

#Region "Classi DataRow"
    Partial Public Class _740_004Row
        Inherits DataRowBase

#Region "Get della chiave primaria"
#End Region

#Region "dichiarazioni dei field delle colonne: che possono essere campi database oppure calcolati"

        ''' <summary>
        ''' Read-only accessor with a caller-chosen flag; in this file RendACE has no setter, so the
        ''' column cannot be assigned through this class here.
        ''' </summary>
        Public ReadOnly Property RendACE(ByVal bolNegative As Boolean) As Long
            Get
                ' The column name is read from the column object rather than written as a literal,
                ' so the name passed to GetFieldlong always matches the column actually read.
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.RendACEColumn), Me.dt740_004.RendACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor for the column; the getter always passes False as the flag, so
        ''' row.AV_CreFondC2 gives the same result as row.AV_CreFondC2(False).
        ''' </summary>
        Public Property AV_CreFondC2() As Long
            Get
                ' Reads through the same column object as the setter below, so a value stored with
                ' the setter is the one read back here.
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_CreFondC2Column), Me.dt740_004.AV_CreFondC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives three things: the cell's current content (not the cell
                ' itself), the new Long and the column name.
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.AV_CreFondC2Column), Value, Me.dt740_004.AV_CreFondC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets a property be overloaded by its parameter list: row.AV_CreFondC2 = 5 binds to
        ''' the read-write form above, while row.AV_CreFondC2(True) can only be read. The flag goes
        ''' unchanged to GetFieldlong, so the two forms can differ only in what GetFieldlong does
        ''' with that flag.
        ''' </summary>
        Public ReadOnly Property AV_CreFondC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_CreFondC2Column), Me.dt740_004.AV_CreFondC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pair layout as AV_CreFondC2; the column object comes from
        ''' AV_CreEsteroC2Column for both reading and writing.
        ''' </summary>
        Public Property AV_CreEsteroC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_CreEsteroC2Column), Me.dt740_004.AV_CreEsteroC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.AV_CreEsteroC2Column), Value, Me.dt740_004.AV_CreEsteroC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is the only input that separates this overload from the parameterless getter;
        ''' both read the AV_CreEsteroC2Column cell.
        ''' </summary>
        Public ReadOnly Property AV_CreEsteroC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_CreEsteroC2Column), Me.dt740_004.AV_CreEsteroC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Because the getter hard-codes False, code that needs the other flag value must call the
        ''' parameterized overload below; assigning through that overload does not compile.
        ''' </summary>
        Public Property AV_CreAltriC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_CreAltriC2Column), Me.dt740_004.AV_CreAltriC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.AV_CreAltriC2Column), Value, Me.dt740_004.AV_CreAltriC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AV_CreAltriC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_CreAltriC2Column), Me.dt740_004.AV_CreAltriC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Example: after row.AV_RitC2 = 150, both row.AV_RitC2 and row.AV_RitC2(False) pass the
        ''' stored 150 and the flag False to GetFieldlong, so they return the same value.
        ''' </summary>
        Public Property AV_RitC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_RitC2Column), Me.dt740_004.AV_RitC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.AV_RitC2Column), Value, Me.dt740_004.AV_RitC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AV_RitC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_RitC2Column), Me.dt740_004.AV_RitC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' When a column is added in this pattern, its getter, setter and read-only overload must
        ''' all name the same ...Column member. A mismatch would make a value written to one cell be
        ''' read back from another.
        ''' </summary>
        Public Property AV_EccTrasC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_EccTrasC2Column), Me.dt740_004.AV_EccTrasC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.AV_EccTrasC2Column), Value, Me.dt740_004.AV_EccTrasC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AV_EccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_EccTrasC2Column), Me.dt740_004.AV_EccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor for AV_AccTrasC2Column, with its flagged read-only twin following.
        ''' </summary>
        Public Property AV_AccTrasC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_AccTrasC2Column), Me.dt740_004.AV_AccTrasC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.AV_AccTrasC2Column), Value, Me.dt740_004.AV_AccTrasC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AV_AccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.AV_AccTrasC2Column), Me.dt740_004.AV_AccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column read with GetFieldShort, which takes no flag, so Situazione has no
        ''' overload. Its values are limited to the Short range −32768 to 32767.
        ''' </summary>
        Public Property Situazione() As Short
            Get
                ' Unlike the Long getters, only the cell value and the column name are passed
                ' here.
                Return Me.GetFieldShort(Me.Item(Me.dt740_004.SituazioneColumn), Me.dt740_004.SituazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dt740_004.SituazioneColumn), Value, Me.dt740_004.SituazioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First of the _Ires columns; it keeps the same getter/setter/flag-overload layout as the
        ''' AV_ columns.
        ''' </summary>
        Public Property ReddPart_c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ReddPart_c1_IresColumn), Me.dt740_004.ReddPart_c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ReddPart_c1_IresColumn), Value, Me.dt740_004.ReddPart_c1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ReddPart_c1_IresColumn), Me.dt740_004.ReddPart_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Setter and both getters use ReddPart_c2_IresColumn; the column object is looked up on
        ''' dt740_004 on every access.
        ''' </summary>
        Public Property ReddPart_c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ReddPart_c2_IresColumn), Me.dt740_004.ReddPart_c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ReddPart_c2_IresColumn), Value, Me.dt740_004.ReddPart_c2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPart_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ReddPart_c2_IresColumn), Me.dt740_004.ReddPart_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The stored value is a Long, so only whole numbers are held; any fractional input would
        ''' have to be converted before it reaches the setter.
        ''' </summary>
        Public Property PerdPart_c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdPart_c1_IresColumn), Me.dt740_004.PerdPart_c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.PerdPart_c1_IresColumn), Value, Me.dt740_004.PerdPart_c1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPart_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdPart_c1_IresColumn), Me.dt740_004.PerdPart_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdPart_c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdPart_c2_IresColumn), Me.dt740_004.PerdPart_c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.PerdPart_c2_IresColumn), Value, Me.dt740_004.PerdPart_c2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPart_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdPart_c2_IresColumn), Me.dt740_004.PerdPart_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Plain read-write accessor; the flagged form that follows calls GetFieldlong with the
        ''' same column and the caller's flag.
        ''' </summary>
        Public Property PerdNoCompIll_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdNoCompIll_IresColumn), Me.dt740_004.PerdNoCompIll_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.PerdNoCompIll_IresColumn), Value, Me.dt740_004.PerdNoCompIll_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdNoCompIll_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdNoCompIll_IresColumn), Me.dt740_004.PerdNoCompIll_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor whose getter fixes the flag to False, like every parameterless Long
        ''' getter in this class.
        ''' </summary>
        Public Property ErogLib_c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ErogLib_c1_IresColumn), Me.dt740_004.ErogLib_c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ErogLib_c1_IresColumn), Value, Me.dt740_004.ErogLib_c1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ErogLib_c1_IresColumn), Me.dt740_004.ErogLib_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same three-member layout as the columns above; renaming the column in the table changes
        ''' nothing here because the name comes from ProvEse_c1_IresColumn.ColumnName.
        ''' </summary>
        Public Property ProvEse_c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ProvEse_c1_IresColumn), Me.dt740_004.ProvEse_c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ProvEse_c1_IresColumn), Value, Me.dt740_004.ProvEse_c1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ProvEse_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ProvEse_c1_IresColumn), Me.dt740_004.ProvEse_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The read-only overload below cannot be assigned, so writes to this column must use this
        ''' parameterless property.
        ''' </summary>
        Public Property PerdTrasfLim_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdTrasfLim_IresColumn), Me.dt740_004.PerdTrasfLim_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.PerdTrasfLim_IresColumn), Value, Me.dt740_004.PerdTrasfLim_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfLim_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdTrasfLim_IresColumn), Me.dt740_004.PerdTrasfLim_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdTrasfPiena_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdTrasfPiena_IresColumn), Me.dt740_004.PerdTrasfPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.PerdTrasfPiena_IresColumn), Value, Me.dt740_004.PerdTrasfPiena_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdTrasfPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.PerdTrasfPiena_IresColumn), Me.dt740_004.PerdTrasfPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both accessors for this column read from ACE_SP_IresColumn, so a value set here is
        ''' visible to the flagged overload below.
        ''' </summary>
        Public Property ACE_SP_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ACE_SP_IresColumn), Me.dt740_004.ACE_SP_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ACE_SP_IresColumn), Value, Me.dt740_004.ACE_SP_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ACE_SP_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ACE_SP_IresColumn), Me.dt740_004.ACE_SP_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Standard pair: no-argument read-write property plus the flagged read-only overload.
        ''' </summary>
        Public Property ConiugalePF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ConiugalePF_IresColumn), Me.dt740_004.ConiugalePF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ConiugalePF_IresColumn), Value, Me.dt740_004.ConiugalePF_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConiugalePF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ConiugalePF_IresColumn), Me.dt740_004.ConiugalePF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddImprPF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ReddImprPF_IresColumn), Me.dt740_004.ReddImprPF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ReddImprPF_IresColumn), Value, Me.dt740_004.ReddImprPF_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImprPF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ReddImprPF_IresColumn), Me.dt740_004.ReddImprPF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Values written here are handed to SetField together with the previous cell content, so
        ''' SetField has both the old and the new value for this column.
        ''' </summary>
        Public Property ConReddMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ConReddMin_IresColumn), Me.dt740_004.ConReddMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ConReddMin_IresColumn), Value, Me.dt740_004.ConReddMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ConReddMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ConReddMin_IresColumn), Me.dt740_004.ConReddMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImprReddMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ImprReddMin_IresColumn), Me.dt740_004.ImprReddMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ImprReddMin_IresColumn), Value, Me.dt740_004.ImprReddMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImprReddMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ImprReddMin_IresColumn), Me.dt740_004.ImprReddMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last column in this part of the class; it has only the read-write form, with no flagged
        ''' read-only overload, so it is always read with the flag set to False.
        ''' </summary>
        Public Property ConPerdNoComp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_004.ConPerdNoComp_IresColumn), Me.dt740_004.ConPerdNoComp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dt740_004.ConPerdNoComp_IresColumn), Value, Me.dt740_004.ConPerdNoComp_IresColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class 'fine classe _740_004Row 

#End Region

End Class 'fine classe 

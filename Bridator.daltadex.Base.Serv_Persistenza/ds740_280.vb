' Extends the typed data set with a nested row class whose properties read and write Long values
' in columns of its table. Each getter fetches the raw cell through the row indexer, keyed by the
' column object held on dt740_280, and hands it to the inherited GetFieldlong along with the
' column's name and a Boolean flag. Each setter passes the cell, the new value and the column name
' to the inherited generic SetField. Most columns get two same-named properties: a read/write one
' that always passes False as the flag, and a read-only parameterized overload that forwards the
' caller's flag. Conversion, null handling and the flag's meaning live in the base classes.
Partial Public Class ds740_280
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_280Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column is exposed here only through the parameterized read-only form, so every
        ''' caller of this class must choose the flag and cannot assign the value through it.
        ''' </summary>
        Public ReadOnly Property Comp95c5NoSocCo_Es(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer, so the raw stored object (DBNull.Value for an
                ' empty cell) is what GetFieldlong receives; the column name goes along with it,
                ' and bolNegative is forwarded unchanged.
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Comp95c5NoSocCo_EsColumn), Me.dt740_280.Comp95c5NoSocCo_EsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write form. VB lets it share its name with the overload below because their
        ''' parameter lists differ, so a caller writing row.SpeTrasf without arguments binds to this
        ''' one.
        ''' </summary>
        Public Property SpeTrasf As Long
            Get
                ' The flag is fixed at False, so this getter returns exactly what SpeTrasf(False)
                ' returns, since both make the same call.
                Return MyBase.GetFieldlong(Me(Me.dt740_280.SpeTrasfColumn), Me.dt740_280.SpeTrasfColumn.ColumnName, False)
            End Get
            Set
                ' Of Long fixes the generic type so the value reaches SetField as a Long. The
                ' unqualified dt740_280 resolves to the same member as Me.dt740_280 in the getter.
                MyBase.SetField(Of Long)(Me(Me.dt740_280.SpeTrasfColumn), value, dt740_280.SpeTrasfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parameterized overload with no setter: it can only read, and lets a caller pass True, as
        ''' in SpeTrasf(True), to get GetFieldlong's flagged result for the same cell.
        ''' </summary>
        Public ReadOnly Property SpeTrasf(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.SpeTrasfColumn), Me.dt740_280.SpeTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern: within this class the unparameterized property is the only way to write
        ''' ImpIndirEsCorrColumn, and its read uses the flag fixed at False.
        ''' </summary>
        Public Property ImpIndirEsCorr As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.ImpIndirEsCorrColumn), Me.dt740_280.ImpIndirEsCorrColumn.ColumnName, False)
            End Get
            Set
                ' The cell and the column name must refer to the same column, because nothing here
                ' checks that they match; copying a pair and changing only one of them would hand
                ' SetField a mismatched name.
                MyBase.SetField(Of Long)(Me(Me.dt740_280.ImpIndirEsCorrColumn), value, dt740_280.ImpIndirEsCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIndirEsCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.ImpIndirEsCorrColumn), Me.dt740_280.ImpIndirEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The cell is looked up by the DataColumn object rather than by a string, so the lookup
        ''' depends on the column existing in dt740_280's table, not on the spelling of its name.
        ''' </summary>
        Public Property IMU_IRAP_Ded As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.IMU_IRAP_DedColumn), Me.dt740_280.IMU_IRAP_DedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.IMU_IRAP_DedColumn), value, dt740_280.IMU_IRAP_DedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IMU_IRAP_Ded(False) gives the same value as the plain getter above; only True changes
        ''' what is asked of GetFieldlong.
        ''' </summary>
        Public ReadOnly Property IMU_IRAP_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.IMU_IRAP_DedColumn), Me.dt740_280.IMU_IRAP_DedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter, the setter and the overload each resolve DedAutoColumn through dt740_280 on
        ''' every call, so that member must be available whenever the row is used.
        ''' </summary>
        Public Property DedAuto As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.DedAutoColumn), Me.dt740_280.DedAutoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.DedAutoColumn), value, dt740_280.DedAutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag influences reads only; a value stored through the setter above carries no flag.
        ''' </summary>
        Public ReadOnly Property DedAuto(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.DedAutoColumn), Me.dt740_280.DedAutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Exposes CostiEsCorrColumn as a Long. How the stored object, including an empty cell,
        ''' becomes a Long is decided entirely by GetFieldlong.
        ''' </summary>
        Public Property CostiEsCorr As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.CostiEsCorrColumn), Me.dt740_280.CostiEsCorrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.CostiEsCorrColumn), value, dt740_280.CostiEsCorrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged view of the same cell that the property above writes.
        ''' </summary>
        Public ReadOnly Property CostiEsCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.CostiEsCorrColumn), Me.dt740_280.CostiEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Built exactly like its neighbours. Adding another column means copying a pair and
        ''' replacing every column reference in the getter, setter and overload, six references in
        ''' all.
        ''' </summary>
        Public Property DivInded As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.DivIndedColumn), Me.dt740_280.DivIndedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.DivIndedColumn), value, dt740_280.DivIndedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same cell as DivInded; only the flag passed to the base reader differs.
        ''' </summary>
        Public ReadOnly Property DivInded(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.DivIndedColumn), Me.dt740_280.DivIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write accessor over DivBlackList_IndColumn, following the shared
        ''' get-through-GetFieldlong and set-through-SetField pattern.
        ''' </summary>
        Public Property DivBlackList_Ind As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.DivBlackList_IndColumn), Me.dt740_280.DivBlackList_IndColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.DivBlackList_IndColumn), value, dt740_280.DivBlackList_IndColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing still goes through the plain property above, which has no flag argument.
        ''' </summary>
        Public ReadOnly Property DivBlackList_Ind(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.DivBlackList_IndColumn), Me.dt740_280.DivBlackList_IndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain accessors read with False; use the overload below when the caller needs to choose
        ''' the flag.
        ''' </summary>
        Public Property Ind_RicAltro As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Ind_RicAltroColumn), Me.dt740_280.Ind_RicAltroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.Ind_RicAltroColumn), value, dt740_280.Ind_RicAltroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong without changing it, so True and False reach the
        ''' base reader as given.
        ''' </summary>
        Public ReadOnly Property Ind_RicAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Ind_RicAltroColumn), Me.dt740_280.Ind_RicAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both directions go through the base class, so any validation or change tracking on write
        ''' happens inside SetField, not here.
        ''' </summary>
        Public Property Ind_RicRemTit As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Ind_RicRemTitColumn), Me.dt740_280.Ind_RicRemTitColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.Ind_RicRemTitColumn), value, dt740_280.Ind_RicRemTitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion of Ind_RicRemTit for flagged reads.
        ''' </summary>
        Public ReadOnly Property Ind_RicRemTit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.Ind_RicRemTitColumn), Me.dt740_280.Ind_RicRemTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Getter and setter for IntPass_IndColumn; the setter's Long value is handed to SetField
        ''' along with the current cell object.
        ''' </summary>
        Public Property IntPass_Ind As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.IntPass_IndColumn), Me.dt740_280.IntPass_IndColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.IntPass_IndColumn), value, dt740_280.IntPass_IndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntPass_Ind(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.IntPass_IndColumn), Me.dt740_280.IntPass_IndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same shape as the other pairs; the getter's fixed False makes row.SpRappr and
        ''' row.SpRappr(False) interchangeable.
        ''' </summary>
        Public Property SpRappr As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.SpRapprColumn), Me.dt740_280.SpRapprColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.SpRapprColumn), value, dt740_280.SpRapprColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpRappr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.SpRapprColumn), Me.dt740_280.SpRapprColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write Long over RicaviLettFColumn, stored and read through the inherited helpers.
        ''' </summary>
        Public Property RicaviLettF As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.RicaviLettFColumn), Me.dt740_280.RicaviLettFColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.RicaviLettFColumn), value, dt740_280.RicaviLettFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicaviLettF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.RicaviLettFColumn), Me.dt740_280.RicaviLettFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessors for AltriProvRicColumn; the column object and its ColumnName both come from
        ''' dt740_280, so they stay consistent.
        ''' </summary>
        Public Property AltriProvRic As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.AltriProvRicColumn), Me.dt740_280.AltriProvRicColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.AltriProvRicColumn), value, dt740_280.AltriProvRicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriProvRic(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.AltriProvRicColumn), Me.dt740_280.AltriProvRicColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Exposes IncrLavIntColumn; to change how values are converted, change the base helpers
        ''' rather than the individual properties.
        ''' </summary>
        Public Property IncrLavInt As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.IncrLavIntColumn), Me.dt740_280.IncrLavIntColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.IncrLavIntColumn), value, dt740_280.IncrLavIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IncrLavInt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.IncrLavIntColumn), Me.dt740_280.IncrLavIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write Long over RicAggioFissoColumn, mirroring the other pairs.
        ''' </summary>
        Public Property RicAggioFisso As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.RicAggioFissoColumn), Me.dt740_280.RicAggioFissoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.RicAggioFissoColumn), value, dt740_280.RicAggioFissoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicAggioFisso(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.RicAggioFissoColumn), Me.dt740_280.RicAggioFissoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessors for EsIniAggFissoColumn; the unflagged read passes False.
        ''' </summary>
        Public Property EsIniAggFisso As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.EsIniAggFissoColumn), Me.dt740_280.EsIniAggFissoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.EsIniAggFissoColumn), value, dt740_280.EsIniAggFissoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniAggFisso(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.EsIniAggFissoColumn), Me.dt740_280.EsIniAggFissoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessors for RimFinAggFissoColumn; assignment goes through SetField(Of Long).
        ''' </summary>
        Public Property RimFinAggFisso As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.RimFinAggFissoColumn), Me.dt740_280.RimFinAggFissoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.RimFinAggFissoColumn), value, dt740_280.RimFinAggFissoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimFinAggFisso(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.RimFinAggFissoColumn), Me.dt740_280.RimFinAggFissoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write Long over CostiAggFissoColumn; the overload below offers the flagged read.
        ''' </summary>
        Public Property CostiAggFisso As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.CostiAggFissoColumn), Me.dt740_280.CostiAggFissoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.CostiAggFissoColumn), value, dt740_280.CostiAggFissoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiAggFisso(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.CostiAggFissoColumn), Me.dt740_280.CostiAggFissoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessors for CostiMatPrimeColumn, identical in structure to the rest.
        ''' </summary>
        Public Property CostiMatPrime As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.CostiMatPrimeColumn), Me.dt740_280.CostiMatPrimeColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.CostiMatPrimeColumn), value, dt740_280.CostiMatPrimeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiMatPrime(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.CostiMatPrimeColumn), Me.dt740_280.CostiMatPrimeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write Long over TotBeniDistrColumn using the inherited helpers.
        ''' </summary>
        Public Property TotBeniDistr As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.TotBeniDistrColumn), Me.dt740_280.TotBeniDistrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.TotBeniDistrColumn), value, dt740_280.TotBeniDistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotBeniDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.TotBeniDistrColumn), Me.dt740_280.TotBeniDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessors for AltriCompPosImpColumn; the unflagged getter passes False.
        ''' </summary>
        Public Property AltriCompPosImp As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.AltriCompPosImpColumn), Me.dt740_280.AltriCompPosImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.AltriCompPosImpColumn), value, dt740_280.AltriCompPosImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCompPosImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.AltriCompPosImpColumn), Me.dt740_280.AltriCompPosImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessors for CostiProdServColumn; the plain getter fixes the flag at False.
        ''' </summary>
        Public Property CostiProdServ As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.CostiProdServColumn), Me.dt740_280.CostiProdServColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_280.CostiProdServColumn), value, dt740_280.CostiProdServColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of CostiProdServColumn, the same as the overloads above it.
        ''' </summary>
        Public ReadOnly Property CostiProdServ(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_280.CostiProdServColumn), Me.dt740_280.CostiProdServColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class

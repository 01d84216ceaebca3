' Gives a _740_217Row typed Decimal access to its columns, one region per field, each reaching its
' column object through dt740_217. E_MaxFondoPen is declared here only in its read-only form that
' takes bolNegative. Every other field has a read/write property and a read-only overload taking
' bolNegative. Each getter passes the row's value for the column, Me(column), plus the column's
' name to GetFieldDec, and each overload also forwards bolNegative as a third argument. Each
' setter passes the row's value for the column, the new Decimal and the column name to SetField.
' The row class keeps no state of its own, so the base-class helpers decide what each read or
' write does.
Imports Bridator.Framework.Base

Partial Public Class ds740_217
    Inherits Serv_DefBase.DataSetBase
    Partial Public Class _740_217Row
        Inherits Serv_DefBase.DataRowBase

#Region "Campi della riga: E_MaxFondoPen"

        ''' <summary>
        ''' Callers cannot assign through this overload. bolNegative is forwarded unchanged, so how
        ''' it changes the returned value is decided entirely by GetFieldDec, not here.
        ''' </summary>
        Public ReadOnly Property E_MaxFondoPen(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_MaxFondoPenColumn), dt740_217.E_MaxFondoPenColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_AliTerGiovani"

        ''' <summary>
        ''' Both the indexer key and the name argument come from the same column object, so renaming
        ''' the column in the table keeps the two in step without touching this code.
        ''' </summary>
        Public Property E_AliTerGiovani() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_AliTerGiovaniColumn), dt740_217.E_AliTerGiovaniColumn.ColumnName)
            End Get
            Set(value As Decimal)
                ' No range or sign check is made here. Every Decimal, including zero and
                ' negatives, goes straight to SetField.
                SetField(Me(dt740_217.E_AliTerGiovaniColumn), value, dt740_217.E_AliTerGiovaniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks between the two E_AliTerGiovani members by argument count.
        ''' row.E_AliTerGiovani reads or writes, while row.E_AliTerGiovani(True) only reads, because
        ''' this overload has no setter.
        ''' </summary>
        Public ReadOnly Property E_AliTerGiovani(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_AliTerGiovaniColumn), dt740_217.E_AliTerGiovaniColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_ImpTerGiovani"

        ''' <summary>
        ''' Copying a region to add a field means replacing the column in all five references:
        ''' getter key and name, setter key and name, and overload. Missing one would read one
        ''' column and write another.
        ''' </summary>
        Public Property E_ImpTerGiovani() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_ImpTerGiovaniColumn), dt740_217.E_ImpTerGiovaniColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_ImpTerGiovaniColumn), value, dt740_217.E_ImpTerGiovaniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the getter above only in the third argument, so a change to
        ''' how E_ImpTerGiovani is read must be made in both places.
        ''' </summary>
        Public ReadOnly Property E_ImpTerGiovani(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_ImpTerGiovaniColumn), dt740_217.E_ImpTerGiovaniColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_LimiteEttaro"

        ''' <summary>
        ''' E_LimiteEttaro follows the same pair pattern. The getter relies on the two-argument
        ''' GetFieldDec call, while the overload uses the three-argument one.
        ''' </summary>
        Public Property E_LimiteEttaro() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimiteEttaroColumn), dt740_217.E_LimiteEttaroColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_LimiteEttaroColumn), value, dt740_217.E_LimiteEttaroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that need the bolNegative handling of E_LimiteEttaro must use this read-only
        ''' form, because the settable property never passes the flag.
        ''' </summary>
        Public ReadOnly Property E_LimiteEttaro(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimiteEttaroColumn), dt740_217.E_LimiteEttaroColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_LimiteAnnuo"

        ''' <summary>
        ''' The value read back through E_LimiteAnnuo is whatever GetFieldDec makes of the stored
        ''' cell. Code here does no conversion or rounding of its own.
        ''' </summary>
        Public Property E_LimiteAnnuo() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimiteAnnuoColumn), dt740_217.E_LimiteAnnuoColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_LimiteAnnuoColumn), value, dt740_217.E_LimiteAnnuoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the read path takes bolNegative. Writing E_LimiteAnnuo always goes through the
        ''' parameterless setter.
        ''' </summary>
        Public ReadOnly Property E_LimiteAnnuo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimiteAnnuoColumn), dt740_217.E_LimiteAnnuoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_SpeIstruzione"

        ''' <summary>
        ''' The getter and setter of E_SpeIstruzione share E_SpeIstruzioneColumn, so a value set
        ''' here is read back from the same column by both getters.
        ''' </summary>
        Public Property E_SpeIstruzione() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_SpeIstruzioneColumn), dt740_217.E_SpeIstruzioneColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_SpeIstruzioneColumn), value, dt740_217.E_SpeIstruzioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every other overload in this class, this is read-only and forwards bolNegative
        ''' without inspecting it.
        ''' </summary>
        Public ReadOnly Property E_SpeIstruzione(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_SpeIstruzioneColumn), dt740_217.E_SpeIstruzioneColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_PerStartupInn"

        ''' <summary>
        ''' E_PerStartupInn is stored as Decimal. Both accessors name its column explicitly, so the
        ''' property works regardless of the column's position in the table.
        ''' </summary>
        Public Property E_PerStartupInn() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_PerStartupInnColumn), dt740_217.E_PerStartupInnColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_PerStartupInnColumn), value, dt740_217.E_PerStartupInnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Returns E_PerStartupInn through the three-argument GetFieldDec call.
        ''' </summary>
        Public ReadOnly Property E_PerStartupInn(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_PerStartupInnColumn), dt740_217.E_PerStartupInnColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: ScheSolari"

        ''' <summary>
        ''' ScheSolari keeps the same accessor shape as the E_-prefixed fields. The prefix makes no
        ''' difference to how it is read or written.
        ''' </summary>
        Public Property ScheSolari() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.ScheSolariColumn), dt740_217.ScheSolariColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.ScheSolariColumn), value, dt740_217.ScheSolariColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag form of ScheSolari. The flag goes to GetFieldDec as its last argument.
        ''' </summary>
        Public ReadOnly Property ScheSolari(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.ScheSolariColumn), dt740_217.ScheSolariColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: ClimaInvBio"

        ''' <summary>
        ''' ClimaInvBio: the setter hands SetField the new value together with the column name, so
        ''' base-class handling of the write applies here as to every other field.
        ''' </summary>
        Public Property ClimaInvBio() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.ClimaInvBioColumn), dt740_217.ClimaInvBioColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.ClimaInvBioColumn), value, dt740_217.ClimaInvBioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only counterpart of ClimaInvBio.
        ''' </summary>
        Public ReadOnly Property ClimaInvBio(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.ClimaInvBioColumn), dt740_217.ClimaInvBioColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_LimCanone35"

        ''' <summary>
        ''' E_LimCanone35 and E_LimCanone below are separate columns with separate accessors. Values
        ''' written to one are not copied to the other by anything here.
        ''' </summary>
        Public Property E_LimCanone35() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimCanone35Column), dt740_217.E_LimCanone35Column.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_LimCanone35Column), value, dt740_217.E_LimCanone35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimCanone35(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimCanone35Column), dt740_217.E_LimCanone35Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_LimCanone"

        ''' <summary>
        ''' E_LimCanone works like E_LimCanone35 above, but reads and writes its own column.
        ''' </summary>
        Public Property E_LimCanone() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimCanoneColumn), dt740_217.E_LimCanoneColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_LimCanoneColumn), value, dt740_217.E_LimCanoneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimCanone(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimCanoneColumn), dt740_217.E_LimCanoneColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_LimRiscatto35"

        ''' <summary>
        ''' E_LimRiscatto35 and E_LimRiscatto below are likewise independent columns with
        ''' independent accessors.
        ''' </summary>
        Public Property E_LimRiscatto35() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimRiscatto35Column), dt740_217.E_LimRiscatto35Column.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_LimRiscatto35Column), value, dt740_217.E_LimRiscatto35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimRiscatto35(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimRiscatto35Column), dt740_217.E_LimRiscatto35Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_LimRiscatto"

        ''' <summary>
        ''' Reads and writes E_LimRiscattoColumn only. No other field is updated when this one is
        ''' set.
        ''' </summary>
        Public Property E_LimRiscatto() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimRiscattoColumn), dt740_217.E_LimRiscattoColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_LimRiscattoColumn), value, dt740_217.E_LimRiscattoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimRiscatto(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_LimRiscattoColumn), dt740_217.E_LimRiscattoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_ImpAssRischio39"

        ''' <summary>
        ''' E_ImpAssRischio39 takes any Decimal. Limits, if any, are not enforced in this property.
        ''' </summary>
        Public Property E_ImpAssRischio39() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_ImpAssRischio39Column), dt740_217.E_ImpAssRischio39Column.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_ImpAssRischio39Column), value, dt740_217.E_ImpAssRischio39Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_ImpAssRischio39(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_ImpAssRischio39Column), dt740_217.E_ImpAssRischio39Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: AliTrust"

        ''' <summary>
        ''' AliTrust is read and written with the same helpers as the E_ fields, through
        ''' AliTrustColumn.
        ''' </summary>
        Public Property AliTrust() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.AliTrustColumn), dt740_217.AliTrustColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.AliTrustColumn), value, dt740_217.AliTrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliTrust(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.AliTrustColumn), dt740_217.AliTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_MaxEroTrust"

        ''' <summary>
        ''' E_MaxEroTrust is kept in its own column, and nothing here links it to AliTrust.
        ''' </summary>
        Public Property E_MaxEroTrust() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_MaxEroTrustColumn), dt740_217.E_MaxEroTrustColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_MaxEroTrustColumn), value, dt740_217.E_MaxEroTrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_MaxEroTrust(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_MaxEroTrustColumn), dt740_217.E_MaxEroTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_MaxAssSan"

        ''' <summary>
        ''' Both accessors of E_MaxAssSan use E_MaxAssSanColumn for the indexer key and for the
        ''' name, so they always address one column.
        ''' </summary>
        Public Property E_MaxAssSan() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_MaxAssSanColumn), dt740_217.E_MaxAssSanColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_MaxAssSanColumn), value, dt740_217.E_MaxAssSanColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_MaxAssSan(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_MaxAssSanColumn), dt740_217.E_MaxAssSanColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: AliqDetrArredoGiov"

        ''' <summary>
        ''' AliqDetrArredoGiov and E_ImpArredoGiov below are read and written separately. Any
        ''' calculation combining them is outside these properties.
        ''' </summary>
        Public Property AliqDetrArredoGiov() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.AliqDetrArredoGiovColumn), dt740_217.AliqDetrArredoGiovColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.AliqDetrArredoGiovColumn), value, dt740_217.AliqDetrArredoGiovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliqDetrArredoGiov(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.AliqDetrArredoGiovColumn), dt740_217.AliqDetrArredoGiovColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: E_ImpArredoGiov"

        ''' <summary>
        ''' Plain Decimal read/write of E_ImpArredoGiovColumn through the base-class helpers.
        ''' </summary>
        Public Property E_ImpArredoGiov() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_ImpArredoGiovColumn), dt740_217.E_ImpArredoGiovColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.E_ImpArredoGiovColumn), value, dt740_217.E_ImpArredoGiovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_ImpArredoGiov(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.E_ImpArredoGiovColumn), dt740_217.E_ImpArredoGiovColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: AliqDetrIvaEnergia"

        ''' <summary>
        ''' AliqDetrIvaEnergia is stored and returned as Decimal through GetFieldDec and SetField,
        ''' and no scaling is done here.
        ''' </summary>
        Public Property AliqDetrIvaEnergia() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.AliqDetrIvaEnergiaColumn), dt740_217.AliqDetrIvaEnergiaColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.AliqDetrIvaEnergiaColumn), value, dt740_217.AliqDetrIvaEnergiaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliqDetrIvaEnergia(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.AliqDetrIvaEnergiaColumn), dt740_217.AliqDetrIvaEnergiaColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: One55IncSup25"

        ''' <summary>
        ''' One55IncSup25 follows the same read/write plus read-only flag pattern as the fields
        ''' above, through One55IncSup25Column.
        ''' </summary>
        Public Property One55IncSup25() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.One55IncSup25Column), dt740_217.One55IncSup25Column.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.One55IncSup25Column), value, dt740_217.One55IncSup25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property One55IncSup25(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.One55IncSup25Column), dt740_217.One55IncSup25Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Campi della riga: One55MiglPrestEne"

        ''' <summary>
        ''' One55MiglPrestEne closes the list of fields and is handled exactly like the others, so a
        ''' new field belongs in a new region shaped the same way.
        ''' </summary>
        Public Property One55MiglPrestEne() As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.One55MiglPrestEneColumn), dt740_217.One55MiglPrestEneColumn.ColumnName)
            End Get
            Set(value As Decimal)
                SetField(Me(dt740_217.One55MiglPrestEneColumn), value, dt740_217.One55MiglPrestEneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag form of One55MiglPrestEne, forwarding bolNegative to GetFieldDec like every
        ''' overload in the class.
        ''' </summary>
        Public ReadOnly Property One55MiglPrestEne(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_217.One55MiglPrestEneColumn), dt740_217.One55MiglPrestEneColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class
End Class

' Extends the typed row class _IMP_280Row of dsTraIMP_Dichiarazione with Int64 accessors over
' single columns of the dtIMP_280 table. Every read goes through the inherited GetFieldlong
' helper, which receives the cell value fetched by the row's column indexer, the column's name and
' a Boolean flag. Every write goes through the inherited SetField helper, which receives the cell,
' the new value and the column name. Most columns appear twice under one name: a read/write
' property that always passes False as the flag, and a read-only overload that lets the caller
' choose it. No state is held here beyond the row's own cells.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_280Row
        Inherits DataRowBase

        ''' <summary>
        ''' Unlike the columns below, this one is given only the flag-taking, read-only form here.
        ''' The caller's flag goes straight through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property AltroGestFin(ByVal bolNegative As Boolean) As Int64
            Get
                ' The row indexer, keyed by the DataColumn object, yields the raw cell value. The
                ' column name travels separately, so GetFieldlong sees both. The conversion to
                ' Int64 is done inside that helper, not in this property.
                Return GetFieldlong(Me(dtIMP_280.AltroGestFinColumn), dtIMP_280.AltroGestFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the writable view of the column. Reading it gives the same result as
        ''' AltriIntOneriFin(False), so if the column reference is changed, it must be changed in
        ''' both forms to keep them in step.
        ''' </summary>
        Public Property AltriIntOneriFin() As Int64
            Get
                ' The flag is fixed at False here. A caller who needs the other setting must use
                ' the overload that takes the Boolean.
                Return GetFieldlong(Me(dtIMP_280.AltriIntOneriFinColumn), dtIMP_280.AltriIntOneriFinColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                ' The write is left entirely to SetField, which gets the current cell, the Int64
                ' value and the column name. Assigning 1500 hands exactly 1500 to SetField,
                ' because the setter does no arithmetic or range check of its own.
                SetField(Me(Me.dtIMP_280.AltriIntOneriFinColumn), vNewValue, Me.dtIMP_280.AltriIntOneriFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks between the two forms by argument list. AltriIntOneriFin(True)
        ''' resolves to this read-only overload, and AltriIntOneriFin with no argument resolves to
        ''' the read/write property above.
        ''' </summary>
        Public ReadOnly Property AltriIntOneriFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriIntOneriFinColumn), dtIMP_280.AltriIntOneriFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BeniLocNoFin and BeniLocFin are bound to distinct columns. Setting one leaves the other
        ''' untouched, and nothing in this class derives one from the other.
        ''' </summary>
        Public Property BeniLocNoFin() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.BeniLocNoFinColumn), dtIMP_280.BeniLocNoFinColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                ' The setter qualifies the table member as Me.dtIMP_280 while the getter writes
                ' dtIMP_280. Both name the same member, so the difference has no effect.
                SetField(Me(Me.dtIMP_280.BeniLocNoFinColumn), vNewValue, Me.dtIMP_280.BeniLocNoFinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same cell as the property above, and only the flag passed to
        ''' GetFieldlong can differ.
        ''' </summary>
        Public ReadOnly Property BeniLocNoFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.BeniLocNoFinColumn), dtIMP_280.BeniLocNoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This accessor follows the same read and write pattern as BeniLocNoFin, but it is bound
        ''' to its own column.
        ''' </summary>
        Public Property BeniLocFin() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.BeniLocFinColumn), dtIMP_280.BeniLocFinColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                ' The value is stored as given. The property does not sign-adjust or scale it
                ' before handing it to SetField.
                SetField(Me(Me.dtIMP_280.BeniLocFinColumn), vNewValue, Me.dtIMP_280.BeniLocFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniLocFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.BeniLocFinColumn), dtIMP_280.BeniLocFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter both address AltriBeniStrumColumn. Binding them to different
        ''' columns would make a value written here read back from another cell.
        ''' </summary>
        Public Property AltriBeniStrum() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriBeniStrumColumn), dtIMP_280.AltriBeniStrumColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.AltriBeniStrumColumn), vNewValue, Me.dtIMP_280.AltriBeniStrumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriBeniStrum(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriBeniStrumColumn), dtIMP_280.AltriBeniStrumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each accessor resolves its column through dtIMP_280 on every call, so it depends on the
        ''' row still belonging to that table.
        ''' </summary>
        Public Property ContrAmmSoci() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.ContrAmmSociColumn), dtIMP_280.ContrAmmSociColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.ContrAmmSociColumn), vNewValue, Me.dtIMP_280.ContrAmmSociColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrAmmSoci(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.ContrAmmSociColumn), dtIMP_280.ContrAmmSociColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CanoniB_Strum keeps the underscore of its column name. The property name and the column
        ''' member must match for the pattern to stay readable.
        ''' </summary>
        Public Property CanoniB_Strum() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.CanoniB_StrumColumn), dtIMP_280.CanoniB_StrumColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.CanoniB_StrumColumn), vNewValue, Me.dtIMP_280.CanoniB_StrumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoniB_Strum(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.CanoniB_StrumColumn), dtIMP_280.CanoniB_StrumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ricavi is read and written exactly like the other columns. This class applies no special
        ''' treatment or check to it.
        ''' </summary>
        Public Property Ricavi() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.RicaviColumn), dtIMP_280.RicaviColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.RicaviColumn), vNewValue, Me.dtIMP_280.RicaviColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With bolNegative = False, this returns the same result as the Ricavi property above.
        ''' With True, the result depends entirely on how GetFieldlong uses the flag.
        ''' </summary>
        Public ReadOnly Property Ricavi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.RicaviColumn), dtIMP_280.RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriProv and AltriProvPosTot are two separate cells. This class neither sums them nor
        ''' makes one depend on the other.
        ''' </summary>
        Public Property AltriProv() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriProvColumn), dtIMP_280.AltriProvColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.AltriProvColumn), vNewValue, Me.dtIMP_280.AltriProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriProv(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriProvColumn), dtIMP_280.AltriProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writing AltriProvPosTot does not update AltriProv, and writing AltriProv does not update
        ''' AltriProvPosTot. Any consistency between the two must be kept by the code that assigns
        ''' them.
        ''' </summary>
        Public Property AltriProvPosTot() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriProvPosTotColumn), dtIMP_280.AltriProvPosTotColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.AltriProvPosTotColumn), vNewValue, Me.dtIMP_280.AltriProvPosTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriProvPosTot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriProvPosTotColumn), dtIMP_280.AltriProvPosTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsIniOpere and RimFinOpere are each bound to their own column, with independent getters
        ''' and setters.
        ''' </summary>
        Public Property EsIniOpere() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.EsIniOpereColumn), dtIMP_280.EsIniOpereColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.EsIniOpereColumn), vNewValue, Me.dtIMP_280.EsIniOpereColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniOpere(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.EsIniOpereColumn), dtIMP_280.EsIniOpereColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter passes the column name to SetField in addition to the cell, just as the
        ''' getter does for GetFieldlong.
        ''' </summary>
        Public Property RimFinOpere() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.RimFinOpereColumn), dtIMP_280.RimFinOpereColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.RimFinOpereColumn), vNewValue, Me.dtIMP_280.RimFinOpereColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimFinOpere(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.RimFinOpereColumn), dtIMP_280.RimFinOpereColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Tot and _Min columns, such as EsIniMerci_Tot and EsIniMerci_Min, are stored
        ''' independently. Setting a _Tot value does not compute or change the matching _Min value.
        ''' </summary>
        Public Property EsIniMerci_Tot() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.EsIniMerci_TotColumn), dtIMP_280.EsIniMerci_TotColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.EsIniMerci_TotColumn), vNewValue, Me.dtIMP_280.EsIniMerci_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniMerci_Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.EsIniMerci_TotColumn), dtIMP_280.EsIniMerci_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RimFinMerci_Tot reads and writes only RimFinMerci_TotColumn, never
        ''' RimFinMerci_MinColumn.
        ''' </summary>
        Public Property RimFinMerci_Tot() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.RimFinMerci_TotColumn), dtIMP_280.RimFinMerci_TotColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.RimFinMerci_TotColumn), vNewValue, Me.dtIMP_280.RimFinMerci_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimFinMerci_Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.RimFinMerci_TotColumn), dtIMP_280.RimFinMerci_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Calc suffix notwithstanding, no calculation happens in this property. The cell is
        ''' stored and read through the same helpers as every other column here.
        ''' </summary>
        Public Property SpeAcqServiziCalc() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.SpeAcqServiziCalcColumn), dtIMP_280.SpeAcqServiziCalcColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.SpeAcqServiziCalcColumn), vNewValue, Me.dtIMP_280.SpeAcqServiziCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAcqServiziCalc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.SpeAcqServiziCalcColumn), dtIMP_280.SpeAcqServiziCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EsIniMerci_Min is the counterpart of EsIniMerci_Tot but is bound to its own column, so
        ''' the two values can differ freely.
        ''' </summary>
        Public Property EsIniMerci_Min() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.EsIniMerci_MinColumn), dtIMP_280.EsIniMerci_MinColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.EsIniMerci_MinColumn), vNewValue, Me.dtIMP_280.EsIniMerci_MinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsIniMerci_Min(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.EsIniMerci_MinColumn), dtIMP_280.EsIniMerci_MinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Assigning 0 passes 0 to SetField like any other value. The setter treats zero no
        ''' differently.
        ''' </summary>
        Public Property RimFinMerci_Min() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.RimFinMerci_MinColumn), dtIMP_280.RimFinMerci_MinColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.RimFinMerci_MinColumn), vNewValue, Me.dtIMP_280.RimFinMerci_MinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RimFinMerci_Min(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.RimFinMerci_MinColumn), dtIMP_280.RimFinMerci_MinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AltriCostiServCalc is also kept as a plain stored value. Whatever fills it lies outside
        ''' this property.
        ''' </summary>
        Public Property AltriCostiServCalc() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriCostiServCalcColumn), dtIMP_280.AltriCostiServCalcColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.AltriCostiServCalcColumn), vNewValue, Me.dtIMP_280.AltriCostiServCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltriCostiServCalc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.AltriCostiServCalcColumn), dtIMP_280.AltriCostiServCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CostoGodi follows the shared pattern: it reads through GetFieldlong with False, and the
        ''' setter writes through SetField.
        ''' </summary>
        Public Property CostoGodi() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.CostoGodiColumn), dtIMP_280.CostoGodiColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.CostoGodiColumn), vNewValue, Me.dtIMP_280.CostoGodiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostoGodi(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.CostoGodiColumn), dtIMP_280.CostoGodiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter's parameter is Int64, so callers pass whole numbers only. Any fractional
        ''' amount must be converted before assignment.
        ''' </summary>
        Public Property SpeseLavDip() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.SpeseLavDipColumn), dtIMP_280.SpeseLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.SpeseLavDipColumn), vNewValue, Me.dtIMP_280.SpeseLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseLavDip(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.SpeseLavDipColumn), dtIMP_280.SpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuoAmmSpe is the column name used both to fetch the cell and as the name argument,
        ''' keeping the two helper arguments consistent.
        ''' </summary>
        Public Property QuoAmmSpe() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.QuoAmmSpeColumn), dtIMP_280.QuoAmmSpeColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.QuoAmmSpeColumn), vNewValue, Me.dtIMP_280.QuoAmmSpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoAmmSpe(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.QuoAmmSpeColumn), dtIMP_280.QuoAmmSpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accantonamenti_Tot is the last column exposed in this class. It pairs a read/write
        ''' property with a flag-taking read-only overload.
        ''' </summary>
        Public Property Accantonamenti_Tot() As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.Accantonamenti_TotColumn), dtIMP_280.Accantonamenti_TotColumn.ColumnName, False)
            End Get
            Set(ByVal vNewValue As Int64)
                SetField(Me(Me.dtIMP_280.Accantonamenti_TotColumn), vNewValue, Me.dtIMP_280.Accantonamenti_TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flag overload in this class, this one has no setter. Writes must use the
        ''' parameterless Accantonamenti_Tot property.
        ''' </summary>
        Public ReadOnly Property Accantonamenti_Tot(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dtIMP_280.Accantonamenti_TotColumn), dtIMP_280.Accantonamenti_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

' Exposes the columns of one row of the ds740_086 data set as typed properties. Each property is a
' thin wrapper: the getters read through GetFieldDec, GetFieldShort or GetFieldlong, and the
' setters write through SetField, all inherited from DataRowBase. Every accessor looks up its
' column object on dt740_086, takes the row's current cell with Me.ITEM, and hands the cell and
' the column's name to the helper, so value handling stays in those helpers. Most columns come in
' pairs: a read-write property that passes False as the negative flag, and a read-only overload
' that takes bolNegative from the caller. The properties keep no state of their own; all data
' lives in the underlying row.
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_086
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_086Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only overload for the A_RMXVII_IAcc column. bolNegative is passed unchanged to
        ''' GetFieldDec, so its effect on the returned Decimal is decided by that helper. Because
        ''' this is a parameterized property, it is called as A_RMXVII_IAcc(True) or
        ''' A_RMXVII_IAcc(False).
        ''' </summary>
        Public Overloads ReadOnly Property A_RMXVII_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_RMXVII_IAccColumn), dt740_086.A_RMXVII_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write form of A_RMXVII_IIAcc. The getter hard-codes False as the flag, so reading
        ''' A_RMXVII_IIAcc gives the same result as A_RMXVII_IIAcc(False) on the same row; the two
        ''' forms differ only in who chooses the flag.
        ''' </summary>
        Public Overloads Property A_RMXVII_IIAcc() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_RMXVII_IIAccColumn), dt740_086.A_RMXVII_IIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter does no conversion or checking of its own. It passes the current
                ' cell, the new Decimal and the column name to SetField, and whatever the row then
                ' holds is decided by that helper.
                SetField(Me.ITEM(dt740_086.A_RMXVII_IIAccColumn), value, dt740_086.A_RMXVII_IIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Shares its column with the read-write property above, so a value written there is what
        ''' this overload reads back, after whatever handling GetFieldDec applies for the given
        ''' flag.
        ''' </summary>
        Public Overloads ReadOnly Property A_RMXVII_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_RMXVII_IIAccColumn), dt740_086.A_RMXVII_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A_IVAFEIAcc follows the same pattern: a getter with False, a setter through SetField,
        ''' and a flag-taking read-only overload after it. The cell is located by its DataColumn
        ''' object rather than by position.
        ''' </summary>
        Public Overloads Property A_IVAFEIAcc() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_IVAFEIAccColumn), dt740_086.A_IVAFEIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.A_IVAFEIAccColumn), value, dt740_086.A_IVAFEIAccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property A_IVAFEIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_IVAFEIAccColumn), dt740_086.A_IVAFEIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property A_IVAFEIIAcc() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_IVAFEIIAccColumn), dt740_086.A_IVAFEIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.A_IVAFEIIAccColumn), value, dt740_086.A_IVAFEIIAccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property A_IVAFEIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_IVAFEIIAccColumn), dt740_086.A_IVAFEIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A_IVIEIAcc and A_IVIEIIAcc follow the same layout. When adding a column, copy a full
        ''' pair and change every column reference in it; a pair that mixes two columns would read
        ''' one cell while passing another column's name to the helper.
        ''' </summary>
        Public Overloads Property A_IVIEIAcc() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_IVIEIAccColumn), dt740_086.A_IVIEIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.A_IVIEIAccColumn), value, dt740_086.A_IVIEIAccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property A_IVIEIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_IVIEIAccColumn), dt740_086.A_IVIEIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property A_IVIEIIAcc() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_IVIEIIAccColumn), dt740_086.A_IVIEIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.A_IVIEIIAccColumn), value, dt740_086.A_IVIEIIAccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property A_IVIEIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_IVIEIIAccColumn), dt740_086.A_IVIEIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A_Totale is read from its own cell like any other column; nothing in this class computes
        ''' it from the other A_ columns. Its value is whatever was last written through the setter
        ''' or loaded into the row.
        ''' </summary>
        Public Overloads Property A_Totale() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_TotaleColumn), dt740_086.A_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.A_TotaleColumn), value, dt740_086.A_TotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here reproduces the parameterless getter above exactly, since both make
        ''' the same GetFieldDec call.
        ''' </summary>
        Public Overloads ReadOnly Property A_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.A_TotaleColumn), dt740_086.A_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' B_ReddEuro begins the B_ columns, which use the same Decimal pair pattern as the A_
        ''' group.
        ''' </summary>
        Public Overloads Property B_ReddEuro() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_ReddEuroColumn), dt740_086.B_ReddEuroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.B_ReddEuroColumn), value, dt740_086.B_ReddEuroColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property B_ReddEuro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_ReddEuroColumn), dt740_086.B_ReddEuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' B_Perc is stored as a Decimal like the amounts. Nothing in these accessors scales it or
        ''' limits its range.
        ''' </summary>
        Public Overloads Property B_Perc() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_PercColumn), dt740_086.B_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.B_PercColumn), value, dt740_086.B_PercColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property B_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_PercColumn), dt740_086.B_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' B_Minimo and B_Massimo are separate columns, read and written independently; no code
        ''' here enforces any ordering between them.
        ''' </summary>
        Public Overloads Property B_Minimo() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_MinimoColumn), dt740_086.B_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.B_MinimoColumn), value, dt740_086.B_MinimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property B_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_MinimoColumn), dt740_086.B_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property B_Massimo() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_MassimoColumn), dt740_086.B_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.B_MassimoColumn), value, dt740_086.B_MassimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property B_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_MassimoColumn), dt740_086.B_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' B_CalTotale is the only Short column in the file and has no bolNegative overload.
        ''' GetFieldShort is given no flag, so this column is always read without one.
        ''' </summary>
        Public Overloads Property B_CalTotale() As Short
            Get
                ' Reads through GetFieldShort, passing only the cell and the column name.
                Return GetFieldShort(Me.ITEM(dt740_086.B_CalTotaleColumn), dt740_086.B_CalTotaleColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Because the property type is Short, a caller's value must fit -32768 to 32767
                ' before it reaches SetField. A larger Integer, such as 40000, overflows in the
                ' conversion to Short.
                SetField(Me.ITEM(dt740_086.B_CalTotaleColumn), value, dt740_086.B_CalTotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_Totale, like A_Totale, comes straight from its own cell; nothing here derives it from
        ''' B_Perc, B_Minimo, B_Massimo or B_CalTotale.
        ''' </summary>
        Public Overloads Property B_Totale() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_TotaleColumn), dt740_086.B_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.B_TotaleColumn), value, dt740_086.B_TotaleColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property B_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.B_TotaleColumn), dt740_086.B_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The C_Num_ columns are Long and are read through GetFieldlong. Unlike GetFieldShort,
        ''' GetFieldlong takes the negative flag, and this parameterless getter again fixes it to
        ''' False.
        ''' </summary>
        Public Overloads Property C_Num_Fam() As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_FamColumn), dt740_086.C_Num_FamColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Long is 64-bit, so any Integer or Long count can be assigned here without
                ' narrowing.
                SetField(Me.ITEM(dt740_086.C_Num_FamColumn), value, dt740_086.C_Num_FamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Returns Long rather than Decimal. When a caller combines it with C_ImpFam, VB widens
        ''' Long to Decimal: a count of 2 times an amount of 150.5D gives 301.0 as a Decimal.
        ''' </summary>
        Public Overloads ReadOnly Property C_Num_Fam(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_FamColumn), dt740_086.C_Num_FamColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_ImpFam is stored and read independently of C_Num_Fam, so writing either one leaves the
        ''' other unchanged.
        ''' </summary>
        Public Overloads Property C_ImpFam() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpFamColumn), dt740_086.C_ImpFamColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.C_ImpFamColumn), value, dt740_086.C_ImpFamColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_ImpFam(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpFamColumn), dt740_086.C_ImpFamColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_Num_Ter and C_ImpTer repeat the layout of a Long count plus a Decimal amount, each
        ''' with its own flag-taking overload.
        ''' </summary>
        Public Overloads Property C_Num_Ter() As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_TerColumn), dt740_086.C_Num_TerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.ITEM(dt740_086.C_Num_TerColumn), value, dt740_086.C_Num_TerColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_Num_Ter(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_TerColumn), dt740_086.C_Num_TerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property C_ImpTer() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpTerColumn), dt740_086.C_ImpTerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.C_ImpTerColumn), value, dt740_086.C_ImpTerColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_ImpTer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpTerColumn), dt740_086.C_ImpTerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Fab columns use the same count and amount layout.
        ''' </summary>
        Public Overloads Property C_Num_Fab() As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_FabColumn), dt740_086.C_Num_FabColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.ITEM(dt740_086.C_Num_FabColumn), value, dt740_086.C_Num_FabColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_Num_Fab(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_FabColumn), dt740_086.C_Num_FabColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property C_ImpFab() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpFabColumn), dt740_086.C_ImpFabColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.C_ImpFabColumn), value, dt740_086.C_ImpFabColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_ImpFab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpFabColumn), dt740_086.C_ImpFabColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The RC columns use the same count and amount layout; each accessor refers only to its
        ''' own column object on dt740_086.
        ''' </summary>
        Public Overloads Property C_Num_RC() As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_RCColumn), dt740_086.C_Num_RCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.ITEM(dt740_086.C_Num_RCColumn), value, dt740_086.C_Num_RCColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_Num_RC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_RCColumn), dt740_086.C_Num_RCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property C_ImpRC() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpRCColumn), dt740_086.C_ImpRCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.C_ImpRCColumn), value, dt740_086.C_ImpRCColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_ImpRC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpRCColumn), dt740_086.C_ImpRCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CR count column uses GetFieldlong with False, like the other C_Num_ getters.
        ''' </summary>
        Public Overloads Property C_Num_CR() As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_CRColumn), dt740_086.C_Num_CRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.ITEM(dt740_086.C_Num_CRColumn), value, dt740_086.C_Num_CRColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property C_Num_CR(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.ITEM(dt740_086.C_Num_CRColumn), dt740_086.C_Num_CRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write amount for the CR columns. Its setter sends the Decimal through SetField
        ''' together with this column's name.
        ''' </summary>
        Public Overloads Property C_ImpCR() As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpCRColumn), dt740_086.C_ImpCRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me.ITEM(dt740_086.C_ImpCRColumn), value, dt740_086.C_ImpCRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so every write to C_ImpCR goes through the parameterless
        ''' property above; the flag is used only when reading.
        ''' </summary>
        Public Overloads ReadOnly Property C_ImpCR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.ITEM(dt740_086.C_ImpCRColumn), dt740_086.C_ImpCRColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class

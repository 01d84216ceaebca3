' Extends the typed row of the ds740_280 dataset with strongly typed accessors over the columns of
' dt740_280. Each accessor reads the current cell through Me.Item(column) and hands it to a
' DataRowBase helper chosen by the column's type. Amount columns are Long and come in pairs: a
' read-write property that always passes False as the sign argument to GetFieldlong, and a
' read-only overload that forwards the caller's bolNegative unchanged. Flag columns are Short and
' use GetFieldShort, and the single text column uses GetFieldString; neither takes a sign
' argument. Every setter passes the current cell, the new value and the column's name to SetField,
' so conversion and storage are left to the base helpers.
Imports System.ComponentModel
Imports System.Math

Partial Public Class ds740_280
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_280Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-write accessor for the Quadratura cell; because the getter hardcodes False as the
        ''' sign argument, reading row.Quadratura gives the same result as row.Quadratura(False).
        ''' </summary>
        Public Property Quadratura() As Long
            Get
                ' Me.Item(column) supplies the raw cell value, and ColumnName is read from the
                ' column object rather than written as a literal, so renaming the column in the
                ' table definition carries through to this call.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.QuadraturaColumn), Me.dt740_280.QuadraturaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' SetField receives the current cell value together with the new one and the
                ' column name; assignment is only possible through this parameterless form,
                ' because the Boolean overload below is ReadOnly.
                Me.SetField(Me.Item(Me.dt740_280.QuadraturaColumn), value, Me.dt740_280.QuadraturaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks this overload when the property is called with one Boolean argument, e.g.
        ''' row.Quadratura(True); the flag reaches GetFieldlong untouched, so whatever True changes
        ''' is decided there.
        ''' </summary>
        Public ReadOnly Property Quadratura(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same column as the parameterless getter; the only difference between
                ' the two getters is the third argument.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.QuadraturaColumn), Me.dt740_280.QuadraturaColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Descrizione colonna in xml : Reddito Complessivo
        Public Property Reddito() As Long
            Get
                ' Same pattern as Quadratura: this getter is equivalent to calling Reddito(False).
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RedditoColumn), Me.dt740_280.RedditoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The value is stored exactly as given; nothing in this setter rounds it, checks
                ' its range or changes its sign.
                Me.SetField(Me.Item(Me.dt740_280.RedditoColumn), value, Me.dt740_280.RedditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Pass True only when the caller wants GetFieldlong's bolNegative behaviour; the
        ''' underlying cell is the same either way.
        ''' </summary>
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.RedditoColumn), Me.dt740_280.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Terreni-Fabbricati Importo
        Public Property TerFabbImpo() As Long
            Get
                ' Amount half of the Terreni-Fabbricati pair; its flag lives in the separate Short
                ' column TerFabbImpo_FlagColumn.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.TerFabbImpoColumn), Me.dt740_280.TerFabbImpoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.TerFabbImpoColumn), value, Me.dt740_280.TerFabbImpoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only because a sign choice only affects how the value is read back, not what is
        ''' stored.
        ''' </summary>
        Public ReadOnly Property TerFabbImpo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.TerFabbImpoColumn), Me.dt740_280.TerFabbImpoColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Flag Ter-Fabb
        Public Property TerFabbImpo_Flag() As Short
            Get
                ' Flags go through GetFieldShort, which takes no sign argument, so Short flags
                ' have no Boolean overload.
                Return Me.GetFieldShort(Me.Item(Me.dt740_280.TerFabbImpo_FlagColumn), Me.dt740_280.TerFabbImpo_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Writing the flag leaves the TerFabbImpo amount column untouched; the two cells
                ' are set independently.
                Me.SetField(Me.Item(Me.dt740_280.TerFabbImpo_FlagColumn), value, Me.dt740_280.TerFabbImpo_FlagColumn.ColumnName)
            End Set
        End Property
        'Descrizione colonna in xml : Perd Crediti Ded
        Public Property PerdCreditiDed() As Long
            Get
                ' Long amount read with the fixed False sign argument, like every parameterless
                ' Long getter in this class.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.PerdCreditiDedColumn), Me.dt740_280.PerdCreditiDedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.PerdCreditiDedColumn), value, Me.dt740_280.PerdCreditiDedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong for the PerdCreditiDed column.
        ''' </summary>
        Public ReadOnly Property PerdCreditiDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.PerdCreditiDedColumn), Me.dt740_280.PerdCreditiDedColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Flag Perd Cred Ded
        Public Property PerdCredDed_Flag() As Short
            Get
                ' Short flag with its own column; it is not derived from PerdCreditiDed by
                ' anything here.
                Return Me.GetFieldShort(Me.Item(Me.dt740_280.PerdCredDed_FlagColumn), Me.dt740_280.PerdCredDed_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me.Item(Me.dt740_280.PerdCredDed_FlagColumn), value, Me.dt740_280.PerdCredDed_FlagColumn.ColumnName)
            End Set
        End Property
        'Descrizione colonna in xml : Altri Comproventi positivi (concorrono alla formazione del rigo precedente)
        Public Property AltriCompPosDaRed() As Long
            Get
                ' Positive components are kept in their own column; nothing in these accessors
                ' adds them into another row value.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriCompPosDaRedColumn), Me.dt740_280.AltriCompPosDaRedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.AltriCompPosDaRedColumn), value, Me.dt740_280.AltriCompPosDaRedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pass-through of bolNegative as the other Long overloads.
        ''' </summary>
        Public ReadOnly Property AltriCompPosDaRed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriCompPosDaRedColumn), Me.dt740_280.AltriCompPosDaRedColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Flag altri comp Neg da Red
        Public Property AltriCompNegRed_Flag() As Short
            Get
                ' Short flag read through GetFieldShort, with no sign overload.
                Return Me.GetFieldShort(Me.Item(Me.dt740_280.AltriCompNegRed_FlagColumn), Me.dt740_280.AltriCompNegRed_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me.Item(Me.dt740_280.AltriCompNegRed_FlagColumn), value, Me.dt740_280.AltriCompNegRed_FlagColumn.ColumnName)
            End Set
        End Property
        'Descrizione colonna in xml : Altri Comproventi negativi (da indicare senza segno meno, concorrono alla formazione del rigo precedente)
        Public Property AltriCompNegDaRed() As Long
            Get
                ' The column description asks for this amount without a minus sign, but the
                ' accessors do not enforce that convention.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriCompNegDaRedColumn), Me.dt740_280.AltriCompNegDaRedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' value reaches SetField exactly as the caller supplies it, so a negative number
                ' would be passed on unchanged; keeping the positive convention falls to the
                ' caller or to SetField.
                Me.SetField(Me.Item(Me.dt740_280.AltriCompNegDaRedColumn), value, Me.dt740_280.AltriCompNegDaRedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriCompNegDaRed(ByVal bolNegative As Boolean) As Long
            Get
                ' Readers that need this amount under a sign treatment select it here through
                ' bolNegative rather than storing a signed value.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltriCompNegDaRedColumn), Me.dt740_280.AltriCompNegDaRedColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Erogazioni liber.da contab. 19-0p+22
        Public Property ErogLibDaContab() As Long
            Get
                ' First of three donation columns (ErogLibDaContab, ErogLibInded, ErogLibDed);
                ' each is stored and read separately and none is computed from the others here.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.ErogLibDaContabColumn), Me.dt740_280.ErogLibDaContabColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.ErogLibDaContabColumn), value, Me.dt740_280.ErogLibDaContabColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibDaContab(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.ErogLibDaContabColumn), Me.dt740_280.ErogLibDaContabColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Erogazioni liber. a ind. ai fini contab
        Public Property ErogLibInded() As Long
            Get
                ' Independent Long column; nothing here links its value to ErogLibDaContab.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.ErogLibIndedColumn), Me.dt740_280.ErogLibIndedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.ErogLibIndedColumn), value, Me.dt740_280.ErogLibIndedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ErogLibInded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.ErogLibIndedColumn), Me.dt740_280.ErogLibIndedColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Erogazioni liber. deducibili
        Public Property ErogLibDed() As Long
            Get
                ' Third donation column, using the same getter and setter pattern as the two
                ' before it.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.ErogLibDedColumn), Me.dt740_280.ErogLibDedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.ErogLibDedColumn), value, Me.dt740_280.ErogLibDedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the caller's sign choice for the ErogLibDed column.
        ''' </summary>
        Public ReadOnly Property ErogLibDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.ErogLibDedColumn), Me.dt740_280.ErogLibDedColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Flag int pass ind da rigo prec
        Public Property IntPass_Ind_Flag() As Short
            Get
                ' Read and written like the other Short flags: GetFieldShort for reading, SetField
                ' with the column name for writing.
                Return Me.GetFieldShort(Me.Item(Me.dt740_280.IntPass_Ind_FlagColumn), Me.dt740_280.IntPass_Ind_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me.Item(Me.dt740_280.IntPass_Ind_FlagColumn), value, Me.dt740_280.IntPass_Ind_FlagColumn.ColumnName)
            End Set
        End Property
        'Descrizione colonna in xml : Beni distrutti a seguito di evento calamitoso eccedenti il valore agreggio
        Public Property BeniDistrAggio() As Long
            Get
                ' Long amount for destroyed assets; the parameterless getter always passes False
                ' to GetFieldlong.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.BeniDistrAggioColumn), Me.dt740_280.BeniDistrAggioColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.BeniDistrAggioColumn), value, Me.dt740_280.BeniDistrAggioColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column as above, read with the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property BeniDistrAggio(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.BeniDistrAggioColumn), Me.dt740_280.BeniDistrAggioColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Flag Maggiorazioni
        Public Property Maggiorazioni_Flag() As Short
            Get
                ' Flag stored in its own column beside the Maggiorazioni amount; setting one does
                ' not update the other.
                Return Me.GetFieldShort(Me.Item(Me.dt740_280.Maggiorazioni_FlagColumn), Me.dt740_280.Maggiorazioni_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me.Item(Me.dt740_280.Maggiorazioni_FlagColumn), value, Me.dt740_280.Maggiorazioni_FlagColumn.ColumnName)
            End Set
        End Property
        'Descrizione colonna in xml : Maggiorazioni
        Public Property Maggiorazioni() As Long
            Get
                ' Amount counterpart of Maggiorazioni_Flag.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.MaggiorazioniColumn), Me.dt740_280.MaggiorazioniColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.MaggiorazioniColumn), value, Me.dt740_280.MaggiorazioniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for reading Maggiorazioni with an explicit sign argument.
        ''' </summary>
        Public ReadOnly Property Maggiorazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.MaggiorazioniColumn), Me.dt740_280.MaggiorazioniColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Trasferimenti
        Public Property Trasferimenti() As Long
            Get
                ' Long amount column following the common read/write pattern.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.TrasferimentiColumn), Me.dt740_280.TrasferimentiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.TrasferimentiColumn), value, Me.dt740_280.TrasferimentiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative straight through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Trasferimenti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.TrasferimentiColumn), Me.dt740_280.TrasferimentiColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Minusvalenze delle imprese
        Public Property MinusvalenzeF23() As Long
            Get
                ' Property and column share the MinusvalenzeF23 name, so calls resolve through
                ' MinusvalenzeF23Column.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.MinusvalenzeF23Column), Me.dt740_280.MinusvalenzeF23Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.MinusvalenzeF23Column), value, Me.dt740_280.MinusvalenzeF23Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload; values can only be written through the parameterless property.
        ''' </summary>
        Public ReadOnly Property MinusvalenzeF23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.MinusvalenzeF23Column), Me.dt740_280.MinusvalenzeF23Column.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Accantonamenti a Fondi di previdenza complementare
        Public Property AccTFRFondi() As Long
            Get
                ' Long amount for supplementary pension fund provisions, read with the fixed False
                ' sign argument.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AccTFRFondiColumn), Me.dt740_280.AccTFRFondiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.AccTFRFondiColumn), value, Me.dt740_280.AccTFRFondiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column as AccTFRFondi, with the sign argument chosen by the caller.
        ''' </summary>
        Public ReadOnly Property AccTFRFondi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AccTFRFondiColumn), Me.dt740_280.AccTFRFondiColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Esente IVA
        Public Property EsenteIva() As String
            Get
                ' This is the class's only text column; GetFieldString takes no sign argument, so
                ' EsenteIva has neither a Long conversion nor a Boolean overload.
                Return Me.GetFieldString(Me.Item(Me.dt740_280.EsenteIvaColumn), Me.dt740_280.EsenteIvaColumn.ColumnName)
            End Get
            Set(value As String)
                ' The string is handed to SetField as given, with no trimming or validation here.
                Me.SetField(Me.Item(Me.dt740_280.EsenteIvaColumn), value, Me.dt740_280.EsenteIvaColumn.ColumnName)
            End Set
        End Property
        'Descrizione colonna in xml : Volontariato associazione
        Public Property VolAff() As Long
            Get
                ' Long amount column for volunteer association operations.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.VolAffColumn), Me.dt740_280.VolAffColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.VolAffColumn), value, Me.dt740_280.VolAffColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative for the VolAff column.
        ''' </summary>
        Public ReadOnly Property VolAff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.VolAffColumn), Me.dt740_280.VolAffColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : Altre Operazioni
        Public Property AltreOp() As Long
            Get
                ' Long amount for other operations, using the common getter and setter pattern.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltreOpColumn), Me.dt740_280.AltreOpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.AltreOpColumn), value, Me.dt740_280.AltreOpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sign-aware read of AltreOp through GetFieldlong.
        ''' </summary>
        Public ReadOnly Property AltreOp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.AltreOpColumn), Me.dt740_280.AltreOpColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : IVA
        Public Property Iva() As Long
            Get
                ' VAT amount stored as a Long; whatever conversion from the cell value happens is
                ' done inside GetFieldlong.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.IvaColumn), Me.dt740_280.IvaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.IvaColumn), value, Me.dt740_280.IvaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for reading Iva with the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.IvaColumn), Me.dt740_280.IvaColumn.ColumnName, bolNegative)
            End Get
        End Property


        'Descrizione colonna in xml : IVA di cui anni precedenti
        Public Property IvaDiCuiAnniPrec() As Long
            Get
                ' Held in its own column; these accessors do not relate it to Iva, so any
                ' consistency check between the two is done outside them.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.IvaDiCuiAnniPrecColumn), Me.dt740_280.IvaDiCuiAnniPrecColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_280.IvaDiCuiAnniPrecColumn), value, Me.dt740_280.IvaDiCuiAnniPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last Long overload in the row class; it follows the same pass-through pattern as every
        ''' other one.
        ''' </summary>
        Public ReadOnly Property IvaDiCuiAnniPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads IvaDiCuiAnniPrecColumn with the caller-supplied sign argument.
                Return Me.GetFieldlong(Me.Item(Me.dt740_280.IvaDiCuiAnniPrecColumn), Me.dt740_280.IvaDiCuiAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class

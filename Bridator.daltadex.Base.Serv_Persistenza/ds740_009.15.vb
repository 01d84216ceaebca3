' Adds typed accessors to the row class of the ds740_009 data set, and each one reads or writes a
' single column of the row's table, dt740_009. Each getter passes the row's current cell value and
' that column's name to a base-class reader picked by type: GetFieldlong, GetFieldShort or
' GetFieldString. Each setter passes the new value, cell and name to the generic SetField. Every
' Long column has two forms: a read-write property that always passes False for bolNegative, and a
' read-only overload that passes on the caller's flag. Three Short setters only write values found
' in a fixed pipe-separated list and otherwise show a message box.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_009
    Inherits DataSetBase


    Partial Public Class _740_009Row
        Inherits DataRowBase

        ''' <summary>
        ''' The cell and the name both come from the same column object, P14TotCanoneMin35Column, so
        ''' the value read or written and the name sent with it always refer to one column.
        ''' </summary>
        Public Property P14TotCanoneMin35() As Long
            Get
                ' The third argument is fixed to False here; callers who need the other
                ' bolNegative behaviour use the read-only overload below.
                Return Me.GetFieldlong(Me(Me.dt740_009.P14TotCanoneMin35Column), Me.dt740_009.P14TotCanoneMin35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write goes through SetField(Of Long) and not straight to the DataRow
                ' indexer, so any handling in the base row class applies to it as well.
                Me.SetField(Of Long)(Me(Me.dt740_009.P14TotCanoneMin35Column), value, Me.dt740_009.P14TotCanoneMin35Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells this overload apart from the property above by its Boolean parameter, and it
        ''' has no setter, so writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property P14TotCanoneMin35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14TotCanoneMin35Column), Me.dt740_009.P14TotCanoneMin35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long accessor pair as P14TotCanoneMin35, bound to P14TotCanoneSup35Column; only the
        ''' column object differs.
        ''' </summary>
        Public Property P14TotCanoneSup35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14TotCanoneSup35Column), Me.dt740_009.P14TotCanoneSup35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P14TotCanoneSup35Column), value, Me.dt740_009.P14TotCanoneSup35Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell as the parameterless form and differs only in the flag passed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property P14TotCanoneSup35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14TotCanoneSup35Column), Me.dt740_009.P14TotCanoneSup35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over P14CapCanoneColumn, with the same False default for bolNegative in the
        ''' read-write form.
        ''' </summary>
        Public Property P14CapCanone() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14CapCanoneColumn), Me.dt740_009.P14CapCanoneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P14CapCanoneColumn), value, Me.dt740_009.P14CapCanoneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P14CapCanone(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14CapCanoneColumn), Me.dt740_009.P14CapCanoneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over P14TotRiscatMin35Column, built exactly like the canone columns above.
        ''' </summary>
        Public Property P14TotRiscatMin35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14TotRiscatMin35Column), Me.dt740_009.P14TotRiscatMin35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P14TotRiscatMin35Column), value, Me.dt740_009.P14TotRiscatMin35Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P14TotRiscatMin35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14TotRiscatMin35Column), Me.dt740_009.P14TotRiscatMin35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over P14TotRiscatSup35Column; its getter and setter use the same column
        ''' object, so they stay on one field.
        ''' </summary>
        Public Property P14TotRiscatSup35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14TotRiscatSup35Column), Me.dt740_009.P14TotRiscatSup35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P14TotRiscatSup35Column), value, Me.dt740_009.P14TotRiscatSup35Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P14TotRiscatSup35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14TotRiscatSup35Column), Me.dt740_009.P14TotRiscatSup35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over P14CapRiscatColumn; the setter writes no matter what value it gets,
        ''' because only the Short Provenienza setters check values.
        ''' </summary>
        Public Property P14CapRiscat() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14CapRiscatColumn), Me.dt740_009.P14CapRiscatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P14CapRiscatColumn), value, Me.dt740_009.P14CapRiscatColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P14CapRiscat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P14CapRiscatColumn), Me.dt740_009.P14CapRiscatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over P26ErogTrust_IrpefColumn, following the same read/write pattern.
        ''' </summary>
        Public Property P26ErogTrust_Irpef() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26ErogTrust_IrpefColumn), Me.dt740_009.P26ErogTrust_IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P26ErogTrust_IrpefColumn), value, Me.dt740_009.P26ErogTrust_IrpefColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P26ErogTrust_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P26ErogTrust_IrpefColumn), Me.dt740_009.P26ErogTrust_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column whose setter only accepts 0 or 1; the getter does no check, so a value
        ''' already stored in the table is returned as it is.
        ''' </summary>
        Public Property P57Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P57ProvenienzaColumn), Me.dt740_009.P57ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check looks for the value's text as a substring of "0|1". For example, 1
                ' becomes "1", which is found, so it is written; 2 becomes "2" and -1 becomes
                ' "-1", and neither is found, so both are rejected. The text of a Short never
                ' holds a pipe, so only one of the listed digits can match.
                If Not "0|1".Contains(value.ToString) Then
                    ' On rejection the message box is shown and the setter returns normally, so
                    ' the caller gets no exception and the column keeps its earlier value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P57Provenienza della tabella 740_009", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(Me.dt740_009.P57ProvenienzaColumn), value, Me.dt740_009.P57ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' String column, written through SetField(Of String) without any check on content or
        ''' length.
        ''' </summary>
        Public Property P57ProCodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P57ProCodFisColumn), Me.dt740_009.P57ProCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P57ProCodFisColumn), value, Me.dt740_009.P57ProCodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the Provenienza setters, this Short setter writes any value.
        ''' </summary>
        Public Property P57ProStato() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P57ProStatoColumn), Me.dt740_009.P57ProStatoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt740_009.P57ProStatoColumn), value, Me.dt740_009.P57ProStatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second set of provenance columns; it repeats P57Provenienza's rule, so only 0 or 1 is
        ''' written and any other value only shows the message.
        ''' </summary>
        Public Property P57Provenienza_2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P57Provenienza_2Column), Me.dt740_009.P57Provenienza_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring check against "0|1" as in P57Provenienza; this is a separate
                ' list, so changing one list leaves the other as it was.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P57Provenienza_2 della tabella 740_009", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(Me.dt740_009.P57Provenienza_2Column), value, Me.dt740_009.P57Provenienza_2Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' String column for the second set, with no check, like P57ProCodFis.
        ''' </summary>
        Public Property P57ProCodFis_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P57ProCodFis_2Column), Me.dt740_009.P57ProCodFis_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P57ProCodFis_2Column), value, Me.dt740_009.P57ProCodFis_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column for the second set with no range check, mirroring P57ProStato.
        ''' </summary>
        Public Property P57ProStato_2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P57ProStato_2Column), Me.dt740_009.P57ProStato_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt740_009.P57ProStato_2Column), value, Me.dt740_009.P57ProStato_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Although it is an identifier, this column is handled like the amounts: it is a Long read
        ''' through GetFieldlong and has the same bolNegative overload.
        ''' </summary>
        Public Property P57_IdImmobile() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P57_IdImmobileColumn), Me.dt740_009.P57_IdImmobileColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P57_IdImmobileColumn), value, Me.dt740_009.P57_IdImmobileColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload for the first identifier; it reads the same cell as the property
        ''' above.
        ''' </summary>
        Public ReadOnly Property P57_IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P57_IdImmobileColumn), Me.dt740_009.P57_IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This identifier is a String column, so it is read through GetFieldString and has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property P57_IdFab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P57_IdFabColumn), Me.dt740_009.P57_IdFabColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P57_IdFabColumn), value, Me.dt740_009.P57_IdFabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long identifier for the second set, with the same pair of accessors as P57_IdImmobile.
        ''' </summary>
        Public Property P57_IdImmobile_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P57_IdImmobile_2Column), Me.dt740_009.P57_IdImmobile_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P57_IdImmobile_2Column), value, Me.dt740_009.P57_IdImmobile_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P57_IdImmobile_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P57_IdImmobile_2Column), Me.dt740_009.P57_IdImmobile_2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String identifier for the second set, handled like P57_IdFab.
        ''' </summary>
        Public Property P57_IdFab_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_009.P57_IdFab_2Column), Me.dt740_009.P57_IdFab_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_009.P57_IdFab_2Column), value, Me.dt740_009.P57_IdFab_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort, whose signature has no bolNegative argument,
        ''' and written without a range check.
        ''' </summary>
        Public Property NumIns_P59() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.NumIns_P59Column), Me.dt740_009.NumIns_P59Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt740_009.NumIns_P59Column), value, Me.dt740_009.NumIns_P59Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair over P59_TotRateModColumn; the read-write form passes False for bolNegative.
        ''' </summary>
        Public Property P59_TotRateMod() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P59_TotRateModColumn), Me.dt740_009.P59_TotRateModColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P59_TotRateModColumn), value, Me.dt740_009.P59_TotRateModColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P59_TotRateMod(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P59_TotRateModColumn), Me.dt740_009.P59_TotRateModColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column whose setter accepts 0, 1 or 2, a wider list than the P57 provenance
        ''' setters use.
        ''' </summary>
        Public Property P56Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P56ProvenienzaColumn), Me.dt740_009.P56ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, 2 becomes "2", which is found in "0|1|2", so it is written here,
                ' although P57Provenienza would reject it; 3 and -1 are not found, so only the
                ' message is shown.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56Provenienza della tabella 740_009", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(Me.dt740_009.P56ProvenienzaColumn), value, Me.dt740_009.P56ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Short column written without a check, even though P56Provenienza beside it is checked.
        ''' </summary>
        Public Property P56ProStato() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_009.P56ProStatoColumn), Me.dt740_009.P56ProStatoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dt740_009.P56ProStatoColumn), value, Me.dt740_009.P56ProStatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair over P8Tot_Irpef_RipColumn, built like the other amount columns.
        ''' </summary>
        Public Property P8Tot_Irpef_Rip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P8Tot_Irpef_RipColumn), Me.dt740_009.P8Tot_Irpef_RipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P8Tot_Irpef_RipColumn), value, Me.dt740_009.P8Tot_Irpef_RipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P8Tot_Irpef_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P8Tot_Irpef_RipColumn), Me.dt740_009.P8Tot_Irpef_RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over P15Altro_Irpef_RipColumn; the read-only overload passes on the caller's
        ''' bolNegative.
        ''' </summary>
        Public Property P15Altro_Irpef_Rip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P15Altro_Irpef_RipColumn), Me.dt740_009.P15Altro_Irpef_RipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P15Altro_Irpef_RipColumn), value, Me.dt740_009.P15Altro_Irpef_RipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15Altro_Irpef_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P15Altro_Irpef_RipColumn), Me.dt740_009.P15Altro_Irpef_RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair over P15Spese_RP1_RP3Column, with the same getter, setter and overload
        ''' pattern.
        ''' </summary>
        Public Property P15Spese_RP1_RP3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P15Spese_RP1_RP3Column), Me.dt740_009.P15Spese_RP1_RP3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P15Spese_RP1_RP3Column), value, Me.dt740_009.P15Spese_RP1_RP3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P15Spese_RP1_RP3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P15Spese_RP1_RP3Column), Me.dt740_009.P15Spese_RP1_RP3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Long pair, over P80AmmDetrCod3Column; the read-write form passes False and the
        ''' read-only overload passes the caller's flag to GetFieldlong.
        ''' </summary>
        Public Property P80AmmDetrCod3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P80AmmDetrCod3Column), Me.dt740_009.P80AmmDetrCod3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_009.P80AmmDetrCod3Column), value, Me.dt740_009.P80AmmDetrCod3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P80AmmDetrCod3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P80AmmDetrCod3Column), Me.dt740_009.P80AmmDetrCod3Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class



End Class

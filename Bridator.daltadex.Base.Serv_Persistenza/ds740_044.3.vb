Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_044
    Inherits DataSetBase

#Region "Classe Row"

    Partial Public Class _740_044Row
        Inherits DataRowBase

        ''' <summary>
        ''' Plain accessors like this one store whatever value they are given; only Calc_G,
        ''' CausaEsclStudi and RicArt85_FlagDed restrict their input.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                ' Getters in this class read the cell through the row's default indexer, using the
                ' column object exposed by dt740_044, and hand it with the column name to a typed
                ' helper. The helper is GetFieldString here and GetFieldShort, GetFieldDec or
                ' GetFieldLong elsewhere, chosen to match the property's type.
                Return GetFieldString(Me(dt740_044.FlagEditColumn), dt740_044.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setters pass three things to SetField: the cell's current value read through the
                ' same indexer, the new value and the column name. The column is therefore named
                ' twice, once as an object and once as text, and both must refer to the same
                ' column whenever a property is added or renamed.
                SetField(Me(dt740_044.FlagEditColumn), value, dt740_044.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt740_044.ChiavePadreColumn), dt740_044.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.ChiavePadreColumn), value, dt740_044.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_044.ChiaveCustomColumn), dt740_044.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.ChiaveCustomColumn), value, dt740_044.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Provenienza is a Short like Calc_G, but it has no list of allowed values, so the setter
        ''' writes any Short to the row.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(dt740_044.ProvenienzaColumn), dt740_044.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' SetField is called here with a Short and elsewhere with String, Decimal and Long
                ' values, so the same helper name takes all four types.
                SetField(Me(dt740_044.ProvenienzaColumn), value, dt740_044.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        Public Property ForzaQuadro() As String
            Get
                Return GetFieldString(Me(dt740_044.ForzaQuadroColumn), dt740_044.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.ForzaQuadroColumn), value, dt740_044.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        Public Property QuadroChiuso() As String
            Get
                Return GetFieldString(Me(dt740_044.QuadroChiusoColumn), dt740_044.QuadroChiusoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.QuadroChiusoColumn), value, dt740_044.QuadroChiusoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the setter checks. The getter returns whatever Short GetFieldShort produces from
        ''' the stored cell, so a value outside 0 and 1 that reached the row by another route is
        ''' read back unchanged.
        ''' </summary>
        Public Property Calc_G() As Short
            Get
                Return GetFieldShort(Me(dt740_044.Calc_GColumn), dt740_044.Calc_GColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Allowed values are kept as text and matched against value.ToString, so the check
                ' is an exact string match on the decimal form of the Short; for Calc_G only 0 and
                ' 1 pass.
                Dim objValoriAmmessi() As String = "0|1".Split("|"c)

                ' A rejected value, for example Calc_G = 2, gives IndexOf = -1, shows a modal
                ' message and leaves the stored value unchanged. No exception is raised, so a
                ' caller learns of the rejection only by reading the property back.
                If Array.IndexOf(objValoriAmmessi, value.ToString) = -1 Then
                    ' The message names the rejected value and the column, and OkOnly gives the
                    ' user no way to accept the value anyway.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G della tabella 740_044", value.ToString), MsgBoxStyle.OkOnly, Nothing)

                    ' Leaving here skips SetField; the check has to stay ahead of the store, or
                    ' the refused value would already be in the row.
                    Exit Property

                End If
                ' This line runs only when the text form was found in the list; for example,
                ' Calc_G = 1 gives "1" at index 1.
                SetField(Me(dt740_044.Calc_GColumn), value, dt740_044.Calc_GColumn.ColumnName)
            End Set
        End Property
        Public Property G1Codif() As String
            Get
                Return GetFieldString(Me(dt740_044.G1CodifColumn), dt740_044.G1CodifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.G1CodifColumn), value, dt740_044.G1CodifColumn.ColumnName)
            End Set
        End Property
        Public Property G1DesAt() As String
            Get
                Return GetFieldString(Me(dt740_044.G1DesAtColumn), dt740_044.G1DesAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.G1DesAtColumn), value, dt740_044.G1DesAtColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with Calc_G, the getter does no filtering; only writes made through this setter are
        ''' limited to the list below.
        ''' </summary>
        Public Property CausaEsclStudi() As Short
            Get
                Return GetFieldShort(Me(dt740_044.CausaEsclStudiColumn), dt740_044.CausaEsclStudiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The list is not a contiguous range: 0 to 7 and 14 pass, while 8 to 13, negatives
                ' and anything above 14 are rejected.
                Dim objValoriAmmessi() As String = "0|1|2|3|4|5|6|7|14".Split("|"c)

                ' For non-negative Shorts, ToString gives plain digits with no padding, so "14"
                ' matches while 140 gives "140" and is refused. The lookup scans all nine entries
                ' in order on each assignment.
                If Array.IndexOf(objValoriAmmessi, value.ToString) = -1 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CausaEsclStudi della tabella 740_044", value.ToString), MsgBoxStyle.OkOnly, Nothing)

                    ' As with Calc_G, the message is the only signal, and the previous cause stays
                    ' in the row.
                    Exit Property

                End If
                ' Example: CausaEsclStudi = 14 finds "14" at index 8 and is stored, while
                ' CausaEsclStudi = 9 shows the message and never reaches this line.
                SetField(Me(dt740_044.CausaEsclStudiColumn), value, dt740_044.CausaEsclStudiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' IndAt, CodCom, ComAt, CapAt and ProAt are all String properties with the plain pattern;
        ''' none checks length or format, so the text given is written as is.
        ''' </summary>
        Public Property IndAt() As String
            Get
                Return GetFieldString(Me(dt740_044.IndAtColumn), dt740_044.IndAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.IndAtColumn), value, dt740_044.IndAtColumn.ColumnName)
            End Set
        End Property
        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt740_044.CodComColumn), dt740_044.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.CodComColumn), value, dt740_044.CodComColumn.ColumnName)
            End Set
        End Property
        Public Property ComAt() As String
            Get
                Return GetFieldString(Me(dt740_044.ComAtColumn), dt740_044.ComAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.ComAtColumn), value, dt740_044.ComAtColumn.ColumnName)
            End Set
        End Property
        Public Property CapAt() As String
            Get
                Return GetFieldString(Me(dt740_044.CapAtColumn), dt740_044.CapAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.CapAtColumn), value, dt740_044.CapAtColumn.ColumnName)
            End Set
        End Property
        Public Property ProAt() As String
            Get
                Return GetFieldString(Me(dt740_044.ProAtColumn), dt740_044.ProAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.ProAtColumn), value, dt740_044.ProAtColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodAteco and DesAteco are separate String columns, and setting one does not touch the
        ''' other, so keeping the two consistent is left to the caller.
        ''' </summary>
        Public Property CodAteco() As String
            Get
                Return GetFieldString(Me(dt740_044.CodAtecoColumn), dt740_044.CodAtecoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.CodAtecoColumn), value, dt740_044.CodAtecoColumn.ColumnName)
            End Set
        End Property
        Public Property DesAteco() As String
            Get
                Return GetFieldString(Me(dt740_044.DesAtecoColumn), dt740_044.DesAtecoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.DesAtecoColumn), value, dt740_044.DesAtecoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatCessAtt is kept as String, so no date parsing or format check happens on the way in
        ''' or out; whatever text is given is stored.
        ''' </summary>
        Public Property DatCessAtt() As String
            Get
                Return GetFieldString(Me(dt740_044.DatCessAttColumn), dt740_044.DatCessAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.DatCessAttColumn), value, dt740_044.DatCessAttColumn.ColumnName)
            End Set
        End Property
        Public Property RegForfSucc() As String
            Get
                Return GetFieldString(Me(dt740_044.RegForfSuccColumn), dt740_044.RegForfSuccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.RegForfSuccColumn), value, dt740_044.RegForfSuccColumn.ColumnName)
            End Set
        End Property
        Public Property NoDetrArt13c5() As String
            Get
                Return GetFieldString(Me(dt740_044.NoDetrArt13c5Column), dt740_044.NoDetrArt13c5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.NoDetrArt13c5Column), value, dt740_044.NoDetrArt13c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Held as Short, so the count is limited to -32768 to 32767 by the type alone; no further
        ''' range check is made.
        ''' </summary>
        Public Property NumModImpFam() As Short
            Get
                ' This getter uses GetFieldShort, the same helper as the checked Short properties,
                ' but the setter below applies no list of allowed values.
                Return GetFieldShort(Me(dt740_044.NumModImpFamColumn), dt740_044.NumModImpFamColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_044.NumModImpFamColumn), value, dt740_044.NumModImpFamColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ImpFam is text, while NumModImpFam beside it is a Short count; the two live in separate
        ''' columns, and neither setter reads the other.
        ''' </summary>
        Public Property ImpFam() As String
            Get
                Return GetFieldString(Me(dt740_044.ImpFamColumn), dt740_044.ImpFamColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.ImpFamColumn), value, dt740_044.ImpFamColumn.ColumnName)
            End Set
        End Property
        Public Property AzCong() As String
            Get
                Return GetFieldString(Me(dt740_044.AzCongColumn), dt740_044.AzCongColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.AzCongColumn), value, dt740_044.AzCongColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' QuotaImpresa, unlike the Long amounts that follow, is Decimal: it is read through
        ''' GetFieldDec, and the setter passes the Decimal to SetField as is.
        ''' </summary>
        Public Property QuotaImpresa() As Decimal
            Get
                Return GetFieldDec(Me(dt740_044.QuotaImpresaColumn), dt740_044.QuotaImpresaColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_044.QuotaImpresaColumn), value, dt740_044.QuotaImpresaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload on the same column as the Decimal property above; the flag is passed
        ''' unchanged to GetFieldDec, and since there is no setter, writes always go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property QuotaImpresa(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_044.QuotaImpresaColumn), dt740_044.QuotaImpresaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Amounts here are held as Long, so only whole numbers are stored, unlike QuotaImpresa,
        ''' which keeps decimals.
        ''' </summary>
        Public Property MaggIVATot() As Long
            Get
                ' Visual Basic names are case-insensitive, so GetFieldlong here and GetFieldLong
                ' in the overload below call the same helper.
                Return GetFieldlong(Me(dt740_044.MaggIVATotColumn), dt740_044.MaggIVATotColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_044.MaggIVATotColumn), value, dt740_044.MaggIVATotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as the QuotaImpresa overload: read-only, same column, with the flag passed
        ''' through to GetFieldLong.
        ''' </summary>
        Public ReadOnly Property MaggIVATot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_044.MaggIVATotColumn), dt740_044.MaggIVATotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' MaggIVAPar repeats the MaggIVATot pair: a read-write property and a read-only overload
        ''' on the same column. Visual Basic tells them apart by argument count, so MaggIVAPar
        ''' reaches this one and MaggIVAPar(True) the one below.
        ''' </summary>
        Public Property MaggIVAPar() As Long
            Get
                ' This two-argument call and the three-argument call in the overload differ only
                ' by the bolNegative flag, which this form never passes.
                Return GetFieldlong(Me(dt740_044.MaggIVAParColumn), dt740_044.MaggIVAParColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_044.MaggIVAParColumn), value, dt740_044.MaggIVAParColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MaggIVAPar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_044.MaggIVAParColumn), dt740_044.MaggIVAParColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RicArt85_DedForf is another Long amount with the same two forms, and the parameterless
        ''' one is the only way to change the stored value.
        ''' </summary>
        Public Property RicArt85_DedForf() As Long
            Get
                Return GetFieldlong(Me(dt740_044.RicArt85_DedForfColumn), dt740_044.RicArt85_DedForfColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_044.RicArt85_DedForfColumn), value, dt740_044.RicArt85_DedForfColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicArt85_DedForf(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_044.RicArt85_DedForfColumn), dt740_044.RicArt85_DedForfColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RicArt85_FlagDed joins Calc_G and CausaEsclStudi as the checked Short properties; like
        ''' theirs, its getter returns the stored value without comparing it against the list.
        ''' </summary>
        Public Property RicArt85_FlagDed() As Short
            Get
                Return GetFieldShort(Me(dt740_044.RicArt85_FlagDedColumn), dt740_044.RicArt85_FlagDedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Three choices, 0, 1 and 2; any other Short, for example 3 or -1, is refused with
                ' a message and not stored.
                Dim objValoriAmmessi() As String = "0|1|2".Split("|"c)

                ' Example: RicArt85_FlagDed = 2 finds "2" at index 2 and goes on to SetField,
                ' while RicArt85_FlagDed = 3 gives -1 and stops at the message.
                If Array.IndexOf(objValoriAmmessi, value.ToString) = -1 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RicArt85_FlagDed della tabella 740_044", value.ToString), MsgBoxStyle.OkOnly, Nothing)

                    Exit Property

                End If
                SetField(Me(dt740_044.RicArt85_FlagDedColumn), value, dt740_044.RicArt85_FlagDedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' RicaviAggio has the usual Long pair, a read-write form and a read-only bolNegative form,
        ''' both over the same column.
        ''' </summary>
        Public Property RicaviAggio() As Long
            Get
                Return GetFieldlong(Me(dt740_044.RicaviAggioColumn), dt740_044.RicaviAggioColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_044.RicaviAggioColumn), value, dt740_044.RicaviAggioColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicaviAggio(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt740_044.RicaviAggioColumn), dt740_044.RicaviAggioColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BarArt is text placed among the Long amounts; its accessors use the String helper with
        ''' no check on the value.
        ''' </summary>
        Public Property BarArt() As String
            Get
                Return GetFieldString(Me(dt740_044.BarArtColumn), dt740_044.BarArtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_044.BarArtColumn), value, dt740_044.BarArtColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' RicArt85_c1 is a Long column, and the read-only bolNegative overload below reads the
        ''' same cell.
        ''' </summary>
        Public Property RicArt85_c1() As Long
            Get
                Return GetFieldlong(Me(dt740_044.RicArt85_c1Column), dt740_044.RicArt85_c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_044.RicArt85_c1Column), value, dt740_044.RicArt85_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicArt85_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded to GetFieldLong as given; this property adds no logic
                ' of its own around it.
                Return GetFieldLong(Me(dt740_044.RicArt85_c1Column), dt740_044.RicArt85_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RicArt85_c2 follows the plain Long pattern: GetFieldlong on read and SetField on write,
        ''' with no range check beyond the Long type itself.
        ''' </summary>
        Public Property RicArt85_c2() As Long
            Get
                Return GetFieldlong(Me(dt740_044.RicArt85_c2Column), dt740_044.RicArt85_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The Long value, the current cell and the column name go to SetField exactly as
                ' they do for RicArt85_c1.
                SetField(Me(dt740_044.RicArt85_c2Column), value, dt740_044.RicArt85_c2Column.ColumnName)
            End Set
        End Property

    End Class
#End Region

End Class

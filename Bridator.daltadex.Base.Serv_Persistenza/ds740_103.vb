Partial Public Class ds740_103
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_103Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Column Mapping"

        ''' <summary>
        ''' The string accessors below share one pattern. The base class reads the cell through
        ''' GetFieldString and writes it through SetField, and the column name is passed along with
        ''' the cell. None of them validate the value being stored.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                ' GetFieldString receives the value already fetched through the Item indexer
                ' together with the column name, so the base class decides how an empty or
                ' non-text cell becomes a String, not this accessor.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.ChiavePadreColumn), Me.dt740_103.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField is called every time, with no comparison against the current value, so
                ' assigning the same string again still goes through SetField.
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.ChiavePadreColumn), value, Me.dt740_103.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiaveCustom lives in its own column and is read and written apart from ChiavePadre and
        ''' ChiaveMov, so setting one key property never changes another.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.ChiaveCustomColumn), Me.dt740_103.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.ChiaveCustomColumn), value, Me.dt740_103.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This accessor checks neither uniqueness nor any link to the other two key properties;
        ''' whatever string the caller passes is handed to SetField.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.ChiaveMovColumn), Me.dt740_103.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.ChiaveMovColumn), value, Me.dt740_103.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Coded field that accepts only 0 or 1.
        ''' </summary>
        Public Property Calcolo() As Int16
            Get
                ' The getter does not check the stored code against the allowed list, so a value
                ' loaded straight into the column is returned as it is.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_103.CalcoloColumn), Me.dt740_103.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The check is a substring search on the number's text, not a list lookup. It
                ' holds because every allowed code is a single digit between "|" separators. For
                ' example, 1 passes, while 5, 10 and -1 fail because none of them appear in "0|1".
                ' Adding a two-digit code to a list like this would also let that code's single
                ' digits through, so keep every code to one digit or change the check.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value only raises a modal message box that blocks until
                    ' dismissed. No exception is thrown and the cell keeps its previous value, so
                    ' the caller's assignment has no effect and the caller is not told.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_103", value.ToString))
                Else
                    ' Only a value that passed the text test reaches this write, so for Calcolo
                    ' only 0 and 1 are stored. The explicit Of Int16 keeps the stored type fixed
                    ' as Int16.
                    MyBase.SetField(Of Int16)(MyBase.Item(Me.dt740_103.CalcoloColumn), value, Me.dt740_103.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' ForzaQuadro is free text. Unlike the Int16 coded fields of this row, its setter has no
        ''' allowed-value list and never shows a message box.
        ''' </summary>
        Public Property ForzaQuadro() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.ForzaQuadroColumn), Me.dt740_103.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.ForzaQuadroColumn), value, Me.dt740_103.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Denom1 follows the shared string pattern, and this accessor applies no length limit of
        ''' its own.
        ''' </summary>
        Public Property Denom1() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.Denom1Column), Me.dt740_103.Denom1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.Denom1Column), value, Me.dt740_103.Denom1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FisEst is passed through as given, and the accessor itself does no trimming or case
        ''' change on read or write.
        ''' </summary>
        Public Property FisEst() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.FisEstColumn), Me.dt740_103.FisEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.FisEstColumn), value, Me.dt740_103.FisEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatTerm is typed String, not Date, so assigning it does no date parsing or format check,
        ''' and comparing two values of this property compares text.
        ''' </summary>
        Public Property DatTerm() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.DatTermColumn), Me.dt740_103.DatTermColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.DatTermColumn), value, Me.dt740_103.DatTermColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodComLeg, ComLeg, ProLeg, CapLeg and IndLeg are five separate columns. Assigning one
        ''' never updates the others, so a caller changing the whole group must set each one.
        ''' </summary>
        Public Property CodComLeg() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.CodComLegColumn), Me.dt740_103.CodComLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.CodComLegColumn), value, Me.dt740_103.CodComLegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A value written to ComLeg is not looked up against CodComLeg or any other column.
        ''' </summary>
        Public Property ComLeg() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.ComLegColumn), Me.dt740_103.ComLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.ComLegColumn), value, Me.dt740_103.ComLegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ProLeg accepts any string, with no fixed length or allowed list, unlike the coded Int16
        ''' properties further down.
        ''' </summary>
        Public Property ProLeg() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.ProLegColumn), Me.dt740_103.ProLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.ProLegColumn), value, Me.dt740_103.ProLegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The accessor is typed String end to end, so it makes no numeric conversion that would
        ''' drop leading zeros from the text.
        ''' </summary>
        Public Property CapLeg() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.CapLegColumn), Me.dt740_103.CapLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.CapLegColumn), value, Me.dt740_103.CapLegColumn.ColumnName)
            End Set
        End Property
        Public Property IndLeg() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.IndLegColumn), Me.dt740_103.IndLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.IndLegColumn), value, Me.dt740_103.IndLegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodEstLeg sits with the Leg group. CodEstSta, declared later after CFC, uses the same
        ''' plain string pattern.
        ''' </summary>
        Public Property CodEstLeg() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.CodEstLegColumn), Me.dt740_103.CodEstLegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.CodEstLegColumn), value, Me.dt740_103.CodEstLegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodComSta, ComSta, ProSta, CapSta and IndSta repeat the Leg group in their own columns,
        ''' and nothing in this row copies values from one group to the other.
        ''' </summary>
        Public Property CodComSta() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.CodComStaColumn), Me.dt740_103.CodComStaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.CodComStaColumn), value, Me.dt740_103.CodComStaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Setting ComSta or CodComSta triggers no lookup between the two.
        ''' </summary>
        Public Property ComSta() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.ComStaColumn), Me.dt740_103.ComStaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.ComStaColumn), value, Me.dt740_103.ComStaColumn.ColumnName)
            End Set
        End Property
        Public Property ProSta() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.ProStaColumn), Me.dt740_103.ProStaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.ProStaColumn), value, Me.dt740_103.ProStaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like CapLeg, CapSta stays text through this accessor, with no numeric conversion.
        ''' </summary>
        Public Property CapSta() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.CapStaColumn), Me.dt740_103.CapStaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.CapStaColumn), value, Me.dt740_103.CapStaColumn.ColumnName)
            End Set
        End Property
        Public Property IndSta() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.IndStaColumn), Me.dt740_103.IndStaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.IndStaColumn), value, Me.dt740_103.IndStaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Monitoraggio is a String, unlike the Int16 coded fields beside it. Its setter has no
        ''' allowed list, so any text is passed to SetField.
        ''' </summary>
        Public Property Monitoraggio() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.MonitoraggioColumn), Me.dt740_103.MonitoraggioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.MonitoraggioColumn), value, Me.dt740_103.MonitoraggioColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Coded field that accepts 0, 1 or 2, using the same substring check and rejection as
        ''' Calcolo.
        ''' </summary>
        Public Property Art167() As Int16
            Get
                ' The getter does no list check, so a value outside 0 to 2 that was stored without
                ' this setter is returned unchanged.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_103.Art167Column), Me.dt740_103.Art167Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Worked case: 2 gives the text "2", which is found at the end of "0|1|2", so it
                ' is written. 3 gives "3", which is absent, so only the message appears.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' The column and table names are fixed text inside the message, so renaming
                    ' the property or the table leaves the message unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Art167 della tabella 740_103", value.ToString))
                Else
                    ' This branch is the only path that writes Art167. A refused value leaves the
                    ' previous code in the cell.
                    MyBase.SetField(Of Int16)(MyBase.Item(Me.dt740_103.Art167Column), value, Me.dt740_103.Art167Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Art168Ter is declared between the two Int16 coded Art167 properties, but it is a String
        ''' with no allowed list.
        ''' </summary>
        Public Property Art168Ter() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.Art168TerColumn), Me.dt740_103.Art168TerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.Art168TerColumn), value, Me.dt740_103.Art168TerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same 0, 1 or 2 range and the same rejection behaviour as Art167, stored in its own
        ''' column.
        ''' </summary>
        Public Property Art167_4ter() As Int16
            Get
                ' This getter reads Art167_4terColumn, a column separate from Art167's, so the two
                ' codes can differ freely.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_103.Art167_4terColumn), Me.dt740_103.Art167_4terColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The list "0|1|2" is written out again here and in Art167, so changing the
                ' allowed codes of one leaves the other as it was. Worked case: -2 gives "-2",
                ' which is not in the list, so it is refused.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Art167_4ter della tabella 740_103", value.ToString))
                Else
                    MyBase.SetField(Of Int16)(MyBase.Item(Me.dt740_103.Art167_4terColumn), value, Me.dt740_103.Art167_4terColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' OICR and CFC below are free text handled by the shared string pattern.
        ''' </summary>
        Public Property OICR() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.OICRColumn), Me.dt740_103.OICRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.OICRColumn), value, Me.dt740_103.OICRColumn.ColumnName)
            End Set
        End Property
        Public Property CFC() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.CFCColumn), Me.dt740_103.CFCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.CFCColumn), value, Me.dt740_103.CFCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodEstSta has the same unvalidated string path as CodEstLeg, stored in a separate
        ''' column.
        ''' </summary>
        Public Property CodEstSta() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.CodEstStaColumn), Me.dt740_103.CodEstStaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.CodEstStaColumn), value, Me.dt740_103.CodEstStaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Coded field that accepts 0 through 4. A value such as 5 is rejected with a message and
        ''' not stored.
        ''' </summary>
        Public Property TipCont() As Int16
            Get
                ' The getter returns any Int16 found in the column, even one the setter below
                ' would refuse.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_103.TipContColumn), Me.dt740_103.TipContColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Worked case: 4 gives "4" and passes. 10 gives "10", and "0|1|2|3|4" contains no
                ' "10", so it is refused even though its digits 1 and 0 are each allowed on their
                ' own.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipCont della tabella 740_103", value.ToString))
                Else
                    MyBase.SetField(Of Int16)(MyBase.Item(Me.dt740_103.TipContColumn), value, Me.dt740_103.TipContColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property ContInd() As Int16
            Get
                ' As with TipCont, reading applies no list check to the stored code.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_103.ContIndColumn), Me.dt740_103.ContIndColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The list has no 5, so setting 5 is rejected just like 8 or 10. The allowed
                ' values are 0, 1, 2, 3, 4, 6 and 7.
                If Not "0|1|2|3|4|6|7".Contains(value.ToString) Then
                    ' After the message the Set block ends without a write, so a refused 5 leaves
                    ' the earlier ContInd code in place.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ContInd della tabella 740_103", value.ToString))
                Else
                    ' Only 0, 1, 2, 3, 4, 6 and 7 reach this write.
                    MyBase.SetField(Of Int16)(MyBase.Item(Me.dt740_103.ContIndColumn), value, Me.dt740_103.ContIndColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Unlike the other Int16 fields, NumProgr has no allowed-value list, so any Int16,
        ''' including zero or a negative number, is stored.
        ''' </summary>
        Public Property NumProgr() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_103.NumProgrColumn), Me.dt740_103.NumProgrColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The value goes straight to SetField(Of Int16), so any ordering or uniqueness of
                ' NumProgr across rows has to be enforced by the caller.
                MyBase.SetField(Of Int16)(MyBase.Item(Me.dt740_103.NumProgrColumn), value, Me.dt740_103.NumProgrColumn.ColumnName)
            End Set
        End Property
        Public Property CodFisCont() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_103.CodFisContColumn), Me.dt740_103.CodFisContColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' CodFisCont is stored as given, and this accessor makes no length or format
                ' check.
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_103.CodFisContColumn), value, Me.dt740_103.CodFisContColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FC2, FC3 and FC4 each have two getters over the same column. This parameterless one
        ''' always passes False for bolNegative, and the indexed read-only overload below lets the
        ''' caller choose the flag.
        ''' </summary>
        Public Property FC2() As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_103.FC2Column), Me.dt740_103.FC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter takes no sign flag, so bolNegative exists only on the read side and
                ' has no effect on what is written.
                MyBase.SetField(Of Int64)(MyBase.Item(Me.dt740_103.FC2Column), value, Me.dt740_103.FC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only, so writes go through the parameterless FC2. A call without
        ''' an argument resolves to the property above.
        ''' </summary>
        Public ReadOnly Property FC2(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag goes unchanged to GetFieldLong, and the base class decides
                ' what it does to the result.
                Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_103.FC2Column), Me.dt740_103.FC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FC3() As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_103.FC3Column), Me.dt740_103.FC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' FC3's setter has no flag, like FC2's, and the overload below reads this same
                ' FC3Column.
                MyBase.SetField(Of Int64)(MyBase.Item(Me.dt740_103.FC3Column), value, Me.dt740_103.FC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FC3(ByVal bolNegative As Boolean) As Int64
            Get
                ' This overload reads the same column as the plain FC3, so both return the same
                ' number whenever bolNegative is False.
                Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_103.FC3Column), Me.dt740_103.FC3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FC4() As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_103.FC4Column), Me.dt740_103.FC4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' FC4 is written only through this parameterless form, because the flagged
                ' overload below has no setter.
                MyBase.SetField(Of Int64)(MyBase.Item(Me.dt740_103.FC4Column), value, Me.dt740_103.FC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FC4(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing False here gives the same result as reading the plain FC4.
                Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_103.FC4Column), Me.dt740_103.FC4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FC5 has only the parameterless form, so its reads always pass False for bolNegative.
        ''' </summary>
        Public Property FC5() As Int64
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_103.FC5Column), Me.dt740_103.FC5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' FC5 has no flagged reader, so a caller that needs a flag other than False cannot
                ' get it for this column through the row.
                MyBase.SetField(Of Int64)(MyBase.Item(Me.dt740_103.FC5Column), value, Me.dt740_103.FC5Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class

' Exposes each column of an F24_001 data row as a typed property, so callers read and write fields
' by name instead of indexing the row. Every getter hands the row's current cell value and the
' column's name to GetFieldString or GetFieldShort, both inherited from DataRowBase. Every setter
' hands the cell, the new value and the column name to SetField. Column objects come from the
' row's dtF24_001 reference, so that reference must be set before any property is used. Only the
' Sesso setter checks its input; all other setters pass values straight through.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_001Row
        Inherits DataRowBase
        ''' <summary>
        ''' String columns all follow this shape. The getter returns whatever GetFieldString yields
        ''' for the cell, and the setter stores the value with no trimming, length check or format
        ''' check of its own. Any such rule must therefore live in SetField or in the caller.
        ''' </summary>
        Public Property CodFis() As String
            Get
                ' Me.Item is indexed by the DataColumn object rather than by a string, so the
                ' lookup follows the column even if its ColumnName changes; the name is passed
                ' separately for GetFieldString's own use.
                Return GetFieldString(Me.Item(Me.dtF24_001.CodFisColumn), Me.dtF24_001.CodFisColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' The setter addresses the same cell as the getter, through the same column
                ' object, so a value written here is what CodFis reads back next, subject to
                ' whatever conversion GetFieldString applies.
                SetField(Me.Item(Me.dtF24_001.CodFisColumn), value, dtF24_001.CodFisColumn.ColumnName)

            End Set
        End Property

        Public Property ParIva() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.ParIvaColumn), Me.dtF24_001.ParIvaColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.ParIvaColumn), value, dtF24_001.ParIvaColumn.ColumnName)

            End Set
        End Property

        Public Property CodAnag() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CodAnagColumn), Me.dtF24_001.CodAnagColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CodAnagColumn), value, dtF24_001.CodAnagColumn.ColumnName)

            End Set
        End Property

        Public Property Cognome() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CognomeColumn), Me.dtF24_001.CognomeColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CognomeColumn), value, dtF24_001.CognomeColumn.ColumnName)

            End Set
        End Property

        Public Property Nome() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.NomeColumn), Me.dtF24_001.NomeColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.NomeColumn), value, dtF24_001.NomeColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' DatNas is typed String, so no date parsing or date validation happens in this property;
        ''' the stored text keeps whatever format callers assign.
        ''' </summary>
        Public Property DatNas() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.DatNasColumn), Me.dtF24_001.DatNasColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.DatNasColumn), value, dtF24_001.DatNasColumn.ColumnName)

            End Set
        End Property

        Public Property Sesso() As String
            Get
                ' The getter does not re-apply the allowed-code check below, so a value that
                ' reached the column by other means comes back exactly as stored.
                Return GetFieldString(Me.Item(Me.dtF24_001.SessoColumn), Me.dtF24_001.SessoColumn.ColumnName)

            End Get
            Set(ByVal value As String)

                ' The value must be empty (or Nothing) or match one of the single codes in " |M|F"
                ' exactly: " ", "M" or "F". Any other value is rejected.
                If (value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0) Then

                    ' On a rejected value, a modal message box names the value and the column,
                    ' SetField is skipped, and the setter returns normally. The row keeps its
                    ' previous value and the caller gets no exception. Example: assigning "m"
                    ' splits " |M|F" into " ", "M" and "F"; IndexOf finds no exact, case-sensitive
                    ' match and returns -1, so this branch runs.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella F24_001", value))

                Else

                    ' Reached for "", Nothing, " ", "M" or "F". Nothing gets here because VB
                    ' compares Nothing as equal to "" in the <> test above, so an empty or Nothing
                    ' value reaches SetField unchanged.
                    SetField(Me.Item(Me.dtF24_001.SessoColumn), value, dtF24_001.SessoColumn.ColumnName)

                End If

            End Set
        End Property

        ''' <summary>
        ''' CodComNas and ComNas are distinct columns; setting one does not update the other, so
        ''' callers who keep both consistent must set each.
        ''' </summary>
        Public Property CodComNas() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CodComNasColumn), Me.dtF24_001.CodComNasColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CodComNasColumn), value, dtF24_001.CodComNasColumn.ColumnName)

            End Set
        End Property

        Public Property ComNas() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.ComNasColumn), Me.dtF24_001.ComNasColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.ComNasColumn), value, dtF24_001.ComNasColumn.ColumnName)

            End Set
        End Property

        Public Property ProNas() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.ProNasColumn), Me.dtF24_001.ProNasColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.ProNasColumn), value, dtF24_001.ProNasColumn.ColumnName)

            End Set
        End Property

        Public Property RagSoc() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.RagSocColumn), Me.dtF24_001.RagSocColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.RagSocColumn), value, dtF24_001.RagSocColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Natura is a Short column. Its getter goes through GetFieldShort instead of
        ''' GetFieldString, and its setter passes a Short to SetField, so no string conversion
        ''' happens in this property and no range check is applied.
        ''' </summary>
        Public Property Natura() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dtF24_001.NaturaColumn), Me.dtF24_001.NaturaColumn.ColumnName)

            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dtF24_001.NaturaColumn), value, dtF24_001.NaturaColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' IndFis, CapFis, CodComFis, ComFis and ProFis form a block of five String columns that
        ''' IndLeg through ProLeg repeat with the Leg suffix. The blocks are separate columns, and
        ''' no property here copies or syncs one block into the other.
        ''' </summary>
        Public Property IndFis() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.IndFisColumn), Me.dtF24_001.IndFisColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.IndFisColumn), value, dtF24_001.IndFisColumn.ColumnName)

            End Set
        End Property

        Public Property CapFis() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CapFisColumn), Me.dtF24_001.CapFisColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CapFisColumn), value, dtF24_001.CapFisColumn.ColumnName)

            End Set
        End Property

        Public Property CodComFis() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CodComFisColumn), Me.dtF24_001.CodComFisColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CodComFisColumn), value, dtF24_001.CodComFisColumn.ColumnName)

            End Set
        End Property

        Public Property ComFis() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.ComFisColumn), Me.dtF24_001.ComFisColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.ComFisColumn), value, dtF24_001.ComFisColumn.ColumnName)

            End Set
        End Property

        Public Property ProFis() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.ProFisColumn), Me.dtF24_001.ProFisColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.ProFisColumn), value, dtF24_001.ProFisColumn.ColumnName)

            End Set
        End Property

        Public Property IndLeg() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.IndLegColumn), Me.dtF24_001.IndLegColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.IndLegColumn), value, dtF24_001.IndLegColumn.ColumnName)

            End Set
        End Property

        Public Property CapLeg() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CapLegColumn), Me.dtF24_001.CapLegColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CapLegColumn), value, dtF24_001.CapLegColumn.ColumnName)

            End Set
        End Property

        Public Property CodComLeg() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CodComLegColumn), Me.dtF24_001.CodComLegColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CodComLegColumn), value, dtF24_001.CodComLegColumn.ColumnName)

            End Set
        End Property

        Public Property ComLeg() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.ComLegColumn), Me.dtF24_001.ComLegColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.ComLegColumn), value, dtF24_001.ComLegColumn.ColumnName)

            End Set
        End Property

        Public Property ProLeg() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.ProLegColumn), Me.dtF24_001.ProLegColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.ProLegColumn), value, dtF24_001.ProLegColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' PreTel and NumTel are separate String columns; nothing here joins them or strips
        ''' non-digit characters.
        ''' </summary>
        Public Property PreTel() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.PreTelColumn), Me.dtF24_001.PreTelColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.PreTelColumn), value, dtF24_001.PreTelColumn.ColumnName)

            End Set
        End Property

        Public Property NumTel() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.NumTelColumn), Me.dtF24_001.NumTelColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.NumTelColumn), value, dtF24_001.NumTelColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Filler02 is handled like every other String column: whatever is assigned is passed to
        ''' SetField.
        ''' </summary>
        Public Property Filler02() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.Filler02Column), Me.dtF24_001.Filler02Column.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.Filler02Column), value, dtF24_001.Filler02Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' AnnImpNoSol is typed String, not numeric, so no numeric or range check applies when it
        ''' is set.
        ''' </summary>
        Public Property AnnImpNoSol() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.AnnImpNoSolColumn), Me.dtF24_001.AnnImpNoSolColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.AnnImpNoSolColumn), value, dtF24_001.AnnImpNoSolColumn.ColumnName)

            End Set
        End Property

        Public Property EMail() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.EMailColumn), Me.dtF24_001.EMailColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.EMailColumn), value, dtF24_001.EMailColumn.ColumnName)

            End Set
        End Property

        Public Property FILLER00() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.FILLER00Column), Me.dtF24_001.FILLER00Column.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.FILLER00Column), value, dtF24_001.FILLER00Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' From CodFisDic onward, the properties mirror earlier ones (CodFis, Cognome, Nome,
        ''' DatNas, Sesso, CodComNas, ComNas, ProNas) on separate columns with the Dic suffix, plus
        ''' CaricaDic. Each one reads and writes only its own column.
        ''' </summary>
        Public Property CodFisDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CodFisDicColumn), Me.dtF24_001.CodFisDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CodFisDicColumn), value, dtF24_001.CodFisDicColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' CaricaDic is the second Short column. Like Natura, it gets no range check here, so any
        ''' Short value is handed to SetField.
        ''' </summary>
        Public Property CaricaDic() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dtF24_001.CaricaDicColumn), Me.dtF24_001.CaricaDicColumn.ColumnName)

            End Get
            Set(ByVal value As Short)
                SetField(Me.Item(Me.dtF24_001.CaricaDicColumn), value, dtF24_001.CaricaDicColumn.ColumnName)

            End Set
        End Property

        Public Property CognomeDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CognomeDicColumn), Me.dtF24_001.CognomeDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CognomeDicColumn), value, dtF24_001.CognomeDicColumn.ColumnName)

            End Set
        End Property

        Public Property NomeDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.NomeDicColumn), Me.dtF24_001.NomeDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.NomeDicColumn), value, dtF24_001.NomeDicColumn.ColumnName)

            End Set
        End Property

        Public Property DatNasDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.DatNasDicColumn), Me.dtF24_001.DatNasDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.DatNasDicColumn), value, dtF24_001.DatNasDicColumn.ColumnName)

            End Set
        End Property

        Public Property SessoDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.SessoDicColumn), Me.dtF24_001.SessoDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' Unlike the Sesso setter, this one has no allowed-code check, so any string,
                ' including lowercase or multi-character text, is passed to SetField.
                SetField(Me.Item(Me.dtF24_001.SessoDicColumn), value, dtF24_001.SessoDicColumn.ColumnName)

            End Set
        End Property

        Public Property CodComNasDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.CodComNasDicColumn), Me.dtF24_001.CodComNasDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.CodComNasDicColumn), value, dtF24_001.CodComNasDicColumn.ColumnName)

            End Set
        End Property

        Public Property ComNasDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.ComNasDicColumn), Me.dtF24_001.ComNasDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.ComNasDicColumn), value, dtF24_001.ComNasDicColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' ProNasDic closes the row class. A column added to the table needs its own property here,
        ''' in the same getter and setter pattern, to get typed access.
        ''' </summary>
        Public Property ProNasDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_001.ProNasDicColumn), Me.dtF24_001.ProNasDicColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                SetField(Me.Item(Me.dtF24_001.ProNasDicColumn), value, dtF24_001.ProNasDicColumn.ColumnName)

            End Set
        End Property
    End Class

End Class

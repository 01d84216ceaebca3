' Exposes each column of a row in the ds740_088 data set as a typed property. Each getter passes
' the row's current cell value and the column's name to GetFieldString or GetFieldShort, inherited
' from DataRowBase, and each setter hands the cell, the new value and the column name to
' SetField(Of T). Four Short properties (GestF24, SceltaAnomalie8, SceltaStato, SceltaAnomalie5)
' first check the value against a fixed list of codes. A value outside that list shows an Italian
' message box and leaves the cell as it was. The only state the properties share is the row
' itself, and they can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_088
    Inherits DataSetBase

    Partial Public Class _740_088Row
        Inherits DataRowBase


        ''' <summary>
        ''' Typical read/write pair for a text column. Me(column) takes the cell through the DataRow
        ''' indexer, and the column name goes along with it, so any conversion or change handling is
        ''' left to the DataRowBase helpers. Every other String property below follows this same
        ''' shape and differs only in the column used.
        ''' </summary>
        Property EseguiMes() As String
            Get
                ' The current cell content is passed as an Object together with the column name.
                ' The String result therefore depends on how GetFieldString treats a value, not on
                ' anything done in this class.
                Return Me.GetFieldString(Me(dt740_088.EseguiMesColumn), dt740_088.EseguiMesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives both the old cell content, read through Me(column), and the
                ' new value. The helper can therefore compare the two before it writes.
                Me.SetField(Of String)(Me(dt740_088.EseguiMesColumn), value, dt740_088.EseguiMesColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Short column whose setter accepts only the codes 0 and 1. The getter does no check, so a
        ''' value written some other way than through this property comes back unchanged.
        ''' </summary>
        Property GestF24() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.GestF24Column), dt740_088.GestF24Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring search on the pipe-separated list, not a numeric
                ' comparison. For 1, "1" is found in "0|1" and the write goes ahead. For 2 or -1,
                ' the text "2" or "-1" does not appear, so the value is rejected. A multi-digit
                ' value such as 10 also fails, because the list never holds two digits side by
                ' side.
                If "0|1".Contains(value.ToString) = False Then
                    ' On rejection a modal message box is shown and nothing is thrown. The caller
                    ' goes on as if the assignment had worked, while the cell keeps its earlier
                    ' value. Code that sets this property must not assume the new value was
                    ' stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestF24 della tabella 740_088", value.ToString))
                Else
                    ' This write happens only when the code is in the allowed list.
                    Me.SetField(Of Short)(Me(dt740_088.GestF24Column), value, dt740_088.GestF24Column.ColumnName)
                End If
            End Set
        End Property


        Property DicErrRedditi() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.DicErrRedditiColumn), dt740_088.DicErrRedditiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.DicErrRedditiColumn), value, dt740_088.DicErrRedditiColumn.ColumnName)
            End Set
        End Property


        Property DicErrStudi() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.DicErrStudiColumn), dt740_088.DicErrStudiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.DicErrStudiColumn), value, dt740_088.DicErrStudiColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Date and time of the same change are kept as two separate string columns, this one and
        ''' OraVarRERFRG. Nothing here parses or checks their format, so the caller must keep the
        ''' pair consistent.
        ''' </summary>
        Property DatVarRERFRG() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.DatVarRERFRGColumn), dt740_088.DatVarRERFRGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.DatVarRERFRGColumn), value, dt740_088.DatVarRERFRGColumn.ColumnName)
            End Set
        End Property


        Property OraVarRERFRG() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.OraVarRERFRGColumn), dt740_088.OraVarRERFRGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.OraVarRERFRGColumn), value, dt740_088.OraVarRERFRGColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Like the RERFRG pair above, DatVarGer and OraVarGer store a date and a time separately
        ''' as strings, with no format check in this class.
        ''' </summary>
        Property DatVarGer() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.DatVarGerColumn), dt740_088.DatVarGerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.DatVarGerColumn), value, dt740_088.DatVarGerColumn.ColumnName)
            End Set
        End Property


        Property OraVarGer() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.OraVarGerColumn), dt740_088.OraVarGerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.OraVarGerColumn), value, dt740_088.OraVarGerColumn.ColumnName)
            End Set
        End Property


        Property Ricalcola740() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Ricalcola740Column), dt740_088.Ricalcola740Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.Ricalcola740Column), value, dt740_088.Ricalcola740Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Short column written without any list check, unlike GestF24. Every Short value reaches
        ''' SetField, including negative ones.
        ''' </summary>
        Property Calcolo_Inte() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.Calcolo_InteColumn), dt740_088.Calcolo_InteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_088.Calcolo_InteColumn), value, dt740_088.Calcolo_InteColumn.ColumnName)
            End Set
        End Property


        Property BlackOut() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.BlackOutColumn), dt740_088.BlackOutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.BlackOutColumn), value, dt740_088.BlackOutColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Also an unchecked Short. The range of accepted values is left entirely to SetField and
        ''' to the column definition.
        ''' </summary>
        Property ForzaturaIrap_Int() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.ForzaturaIrap_IntColumn), dt740_088.ForzaturaIrap_IntColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_088.ForzaturaIrap_IntColumn), value, dt740_088.ForzaturaIrap_IntColumn.ColumnName)
            End Set
        End Property


        Property NoPresDich() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.NoPresDichColumn), dt740_088.NoPresDichColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.NoPresDichColumn), value, dt740_088.NoPresDichColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Allowed codes are 0, 1, 2, 3, 4 and 6. The number 5 is left out of this list, while
        ''' SceltaAnomalie5 and SceltaStato accept it.
        ''' </summary>
        Property SceltaAnomalie8() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.SceltaAnomalie8Column), dt740_088.SceltaAnomalie8Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test as GestF24. For 5, "5" is not found in "0|1|2|3|4|6", so the
                ' message box appears and the cell keeps its earlier value. For 6, the text is
                ' found and the write proceeds.
                If "0|1|2|3|4|6".Contains(value.ToString) = False Then
                    ' The text names the column and table and shows the rejected number. A
                    ' rejected assignment can only be noticed through this dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaAnomalie8 della tabella 740_088", value.ToString))
                Else
                    Me.SetField(Of Short)(Me(dt740_088.SceltaAnomalie8Column), value, dt740_088.SceltaAnomalie8Column.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Accepts every code from 0 to 6 with no gaps. Seven is the first positive value that is
        ''' refused.
        ''' </summary>
        Property SceltaStato() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.SceltaStatoColumn), dt740_088.SceltaStatoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Values such as 7 or 16 fail here. Neither "7" nor "16" is a substring of
                ' "0|1|2|3|4|5|6", since each listed digit is set off by a pipe.
                If "0|1|2|3|4|5|6".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaStato della tabella 740_088", value.ToString))
                Else
                    ' The value is stored only after it has passed the list check above.
                    Me.SetField(Of Short)(Me(dt740_088.SceltaStatoColumn), value, dt740_088.SceltaStatoColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' From here through Inghilterra, a run of plain string columns share the generic
        ''' getter/setter pattern. None of them checks its value, and each property touches only its
        ''' own column.
        ''' </summary>
        Property StatoTel() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.StatoTelColumn), dt740_088.StatoTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.StatoTelColumn), value, dt740_088.StatoTelColumn.ColumnName)
            End Set
        End Property


        Property CattolicaTel() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.CattolicaTelColumn), dt740_088.CattolicaTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.CattolicaTelColumn), value, dt740_088.CattolicaTelColumn.ColumnName)
            End Set
        End Property


        Property AvventisteTel() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.AvventisteTelColumn), dt740_088.AvventisteTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.AvventisteTelColumn), value, dt740_088.AvventisteTelColumn.ColumnName)
            End Set
        End Property


        Property AssembleeTel() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.AssembleeTelColumn), dt740_088.AssembleeTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.AssembleeTelColumn), value, dt740_088.AssembleeTelColumn.ColumnName)
            End Set
        End Property


        Property ValdeseTel() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ValdeseTelColumn), dt740_088.ValdeseTelColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.ValdeseTelColumn), value, dt740_088.ValdeseTelColumn.ColumnName)
            End Set
        End Property


        Property Evangelica() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.EvangelicaColumn), dt740_088.EvangelicaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.EvangelicaColumn), value, dt740_088.EvangelicaColumn.ColumnName)
            End Set
        End Property


        Property Ebraica() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.EbraicaColumn), dt740_088.EbraicaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.EbraicaColumn), value, dt740_088.EbraicaColumn.ColumnName)
            End Set
        End Property


        Property Ortodossa() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.OrtodossaColumn), dt740_088.OrtodossaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.OrtodossaColumn), value, dt740_088.OrtodossaColumn.ColumnName)
            End Set
        End Property


        Property Apostolica() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.ApostolicaColumn), dt740_088.ApostolicaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.ApostolicaColumn), value, dt740_088.ApostolicaColumn.ColumnName)
            End Set
        End Property


        Property IstitutoBuddhista() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.IstitutoBuddhistaColumn), dt740_088.IstitutoBuddhistaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.IstitutoBuddhistaColumn), value, dt740_088.IstitutoBuddhistaColumn.ColumnName)
            End Set
        End Property


        Property EvangelicaBattista() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.EvangelicaBattistaColumn), dt740_088.EvangelicaBattistaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.EvangelicaBattistaColumn), value, dt740_088.EvangelicaBattistaColumn.ColumnName)
            End Set
        End Property


        Property Buddhista() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.BuddhistaColumn), dt740_088.BuddhistaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.BuddhistaColumn), value, dt740_088.BuddhistaColumn.ColumnName)
            End Set
        End Property


        Property Induista() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.InduistaColumn), dt740_088.InduistaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.InduistaColumn), value, dt740_088.InduistaColumn.ColumnName)
            End Set
        End Property


        Property Inghilterra() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.InghilterraColumn), dt740_088.InghilterraColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.InghilterraColumn), value, dt740_088.InghilterraColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Allowed codes run from 0 to 5. This differs from SceltaAnomalie8, which skips 5 and adds
        ''' 6, so the two setters are not interchangeable even though their purpose looks similar.
        ''' </summary>
        Property SceltaAnomalie5() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_088.SceltaAnomalie5Column), dt740_088.SceltaAnomalie5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A value of 6, valid for SceltaAnomalie8 and SceltaStato, is refused here. "6"
                ' does not occur in "0|1|2|3|4|5", so the dialog is shown and nothing is written.
                If "0|1|2|3|4|5".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaAnomalie5 della tabella 740_088", value.ToString))
                Else
                    ' Reached only for codes 0 to 5. Those codes go to SetField with the current
                    ' cell and the column name, like the other setters.
                    Me.SetField(Of Short)(Me(dt740_088.SceltaAnomalie5Column), value, dt740_088.SceltaAnomalie5Column.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' String column with no list check, even though it sits beside SceltaAnomalie5. The choice
        ''' made there does not limit what can be written here, in RicScienti5 or in RicSani5.
        ''' </summary>
        Property SostVol5() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.SostVol5Column), dt740_088.SostVol5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.SostVol5Column), value, dt740_088.SostVol5Column.ColumnName)
            End Set
        End Property


        Property RicScienti5() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RicScienti5Column), dt740_088.RicScienti5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.RicScienti5Column), value, dt740_088.RicScienti5Column.ColumnName)
            End Set
        End Property


        Property RicSani5() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RicSani5Column), dt740_088.RicSani5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.RicSani5Column), value, dt740_088.RicSani5Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The property name starts with a lowercase letter and matches sostAttBeniColumn exactly.
        ''' Both spellings must stay in step with the table's column names.
        ''' </summary>
        Property sostAttBeni() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.sostAttBeniColumn), dt740_088.sostAttBeniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.sostAttBeniColumn), value, dt740_088.sostAttBeniColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Last column wrapper in the row class. It is an unchecked string stored through SetField
        ''' like the others.
        ''' </summary>
        Property IndicazioneCF() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.IndicazioneCFColumn), dt740_088.IndicazioneCFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_088.IndicazioneCFColumn), value, dt740_088.IndicazioneCFColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

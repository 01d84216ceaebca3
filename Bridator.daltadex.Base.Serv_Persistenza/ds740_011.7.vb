' Adds typed accessors to the _740_011Row row class of dataset ds740_011, each reading or writing
' one column of the table reached through dt740_011, using helpers inherited from DataRowBase.
' Getters pick a helper by type (GetFieldlong, GetFieldDec, GetFieldShort, GetFieldInt or
' GetFieldString) and pass the column's cell, found with Me(column), together with its ColumnName;
' setters pass the value, cell and name to SetField. Long and Decimal columns come in pairs: a
' read-write property that passes False as the last helper argument, and a read-only overload that
' passes the caller's bolNegative instead. Several Short and String setters first check the value
' against a fixed list of allowed values; on a mismatch they show a message box and leave the
' column unchanged instead of raising an error.
Partial Public Class ds740_011
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_011Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The read-write form always passes False as the flag to GetFieldlong, so callers who need
        ''' the other setting of that flag must use the read-only overload below.
        ''' </summary>
        Public Overloads Property P_SpeseBis() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_011.P_SpeseBisColumn), dt740_011.P_SpeseBisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_011.P_SpeseBisColumn), Value, dt740_011.P_SpeseBisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same column as the property above, and only the flag differs. There is no
        ''' setter, so writes must go through the parameterless P_SpeseBis.
        ''' </summary>
        Public Overloads ReadOnly Property P_SpeseBis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_011.P_SpeseBisColumn), dt740_011.P_SpeseBisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal version of the same pair. The plain property reads with False and writes through
        ''' SetField, while the overload forwards bolNegative to GetFieldDec.
        ''' </summary>
        Public Overloads Property P_ImpTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P_ImpTotColumn), dt740_011.P_ImpTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_011.P_ImpTotColumn), Value, dt740_011.P_ImpTotColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property P_ImpTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P_ImpTotColumn), dt740_011.P_ImpTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' There is no allowed-value list here, so any Short reaches SetField, unlike the checked
        ''' Short setters further down.
        ''' </summary>
        Public Property P_NumImm() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_011.P_NumImmColumn), dt740_011.P_NumImmColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_011.P_NumImmColumn), Value, dt740_011.P_NumImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the Decimal pair pattern: the read-write form passes False to GetFieldDec, and
        ''' the indexed read-only overload passes bolNegative.
        ''' </summary>
        Public Overloads Property ImpIntDetTotDExt() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpIntDetTotDExtColumn), dt740_011.ImpIntDetTotDExtColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_011.ImpIntDetTotDExtColumn), Value, dt740_011.ImpIntDetTotDExtColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpIntDetTotDExt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpIntDetTotDExtColumn), dt740_011.ImpIntDetTotDExtColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The string is passed to SetField as given, with no format or length check in this
        ''' setter.
        ''' </summary>
        Public Property P56ParIva() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.P56ParIvaColumn), dt740_011.P56ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_011.P56ParIvaColumn), Value, dt740_011.P56ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property P56_Codice() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_011.P56_CodiceColumn), dt740_011.P56_CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Contains does a substring test on the pipe-separated list. Each listed value is
                ' a single digit set off by "|", so 3 passes, while 6, 12 or -1 are not found and
                ' are refused. On refusal the message box is the only effect: the stored value
                ' stays as it was and the setter returns normally, so the caller cannot tell that
                ' the write was dropped.
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Codice della tabella 740_011", Value.ToString))
                Else
                    Me.SetField(Me(dt740_011.P56_CodiceColumn), Value, dt740_011.P56_CodiceColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property P56_Codice2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_011.P56_Codice2Column), dt740_011.P56_Codice2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Uses the same substring check with a list that leaves out 1, so 1 is accepted by
                ' P56_Codice but refused here, while 0 and 2 through 5 pass.
                If "0|2|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Codice2 della tabella 740_011", Value.ToString))
                Else
                    Me.SetField(Me(dt740_011.P56_Codice2Column), Value, dt740_011.P56_Codice2Column.ColumnName)
                End If
            End Set
        End Property

        Public Property P56_Anno() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.P56_AnnoColumn), dt740_011.P56_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A value equal to "" skips the check and is stored. Any other value must equal
                ' one entry of the split list exactly. For example, "2021" is stored, but "2018"
                ' or " 2021" gives IndexOf -1 and is refused with a message. The first entry of
                ' the list, four spaces, is also accepted.
                If Value <> "" AndAlso Array.IndexOf("    |2019|2020|2021|2022|2023|2024".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Anno della tabella 740_011", Value))
                Else
                    Me.SetField(Me(dt740_011.P56_AnnoColumn), Value, dt740_011.P56_AnnoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property PIV_NonRiportare() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.PIV_NonRiportareColumn), dt740_011.PIV_NonRiportareColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_011.PIV_NonRiportareColumn), Value, dt740_011.PIV_NonRiportareColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Decimal pair has no validation. The read-only overload forwards bolNegative in the
        ''' same way as the other Decimal pairs.
        ''' </summary>
        Public Overloads Property ImportoxZoom() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImportoxZoomColumn), dt740_011.ImportoxZoomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_011.ImportoxZoomColumn), Value, dt740_011.ImportoxZoomColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImportoxZoom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImportoxZoomColumn), dt740_011.ImportoxZoomColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Any Short is accepted and stored unchanged.
        ''' </summary>
        Public Property GiornixZoom() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_011.GiornixZoomColumn), dt740_011.GiornixZoomColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_011.GiornixZoomColumn), Value, dt740_011.GiornixZoomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal pattern: False in the read-write form, and the caller's flag in the
        ''' read-only overload.
        ''' </summary>
        Public Overloads Property PercxZoom() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.PercxZoomColumn), dt740_011.PercxZoomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_011.PercxZoomColumn), Value, dt740_011.PercxZoomColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PercxZoom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.PercxZoomColumn), dt740_011.PercxZoomColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Plain string column, stored without checks.
        ''' </summary>
        Public Property P46() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.P46Column), dt740_011.P46Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_011.P46Column), Value, dt740_011.P46Column.ColumnName)
            End Set
        End Property

        Public Property PIV_Bar110() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_011.PIV_Bar110Column), dt740_011.PIV_Bar110Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts only 0, 1 or 2 through the substring test. For example, 3 is refused
                ' with a message and the old value is kept.
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PIV_Bar110 della tabella 740_011", Value.ToString))
                Else
                    Me.SetField(Me(dt740_011.PIV_Bar110Column), Value, dt740_011.PIV_Bar110Column.ColumnName)
                End If
            End Set
        End Property

        Public Property P_Bar110() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_011.P_Bar110Column), dt740_011.P_Bar110Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Uses the same 0|1|2 list as PIV_Bar110. The two lists are separate literals, so
                ' changing one does not change the other.
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P_Bar110 della tabella 740_011", Value.ToString))
                Else
                    Me.SetField(Me(dt740_011.P_Bar110Column), Value, dt740_011.P_Bar110Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain string column with no allowed-value list.
        ''' </summary>
        Public Property PIII_QuoteTras() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.PIII_QuoteTrasColumn), dt740_011.PIII_QuoteTrasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_011.PIII_QuoteTrasColumn), Value, dt740_011.PIII_QuoteTrasColumn.ColumnName)
            End Set
        End Property

        Public Property P56_PerC4() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_011.P56_PerC4Column), dt740_011.P56_PerC4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allows 0 through 3. A value of 4 is refused here even though P56_Codice accepts
                ' it.
                If "0|1|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_PerC4 della tabella 740_011", Value.ToString))
                Else
                    Me.SetField(Me(dt740_011.P56_PerC4Column), Value, dt740_011.P56_PerC4Column.ColumnName)
                End If
            End Set
        End Property

        Public Property P56_Rata() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_011.P56_RataColumn), dt740_011.P56_RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allows only 0, 2 and 3. A value of 1 is refused, as in P56_Codice2, and the
                ' column keeps its previous value.
                If "0|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Rata della tabella 740_011", Value.ToString))
                Else
                    Me.SetField(Me(dt740_011.P56_RataColumn), Value, dt740_011.P56_RataColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This option string and the two below are written straight to SetField with no list
        ''' check, unlike the combo-checked Short columns.
        ''' </summary>
        Public Property P_Opzione() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.P_OpzioneColumn), dt740_011.P_OpzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_011.P_OpzioneColumn), Value, dt740_011.P_OpzioneColumn.ColumnName)
            End Set
        End Property

        Public Property P56_Opzione() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.P56_OpzioneColumn), dt740_011.P56_OpzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_011.P56_OpzioneColumn), Value, dt740_011.P56_OpzioneColumn.ColumnName)
            End Set
        End Property

        Public Property PIV_Opzione() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.PIV_OpzioneColumn), dt740_011.PIV_OpzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_011.PIV_OpzioneColumn), Value, dt740_011.PIV_OpzioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Sys_ columns are ordinary read-write properties here, and nothing in this class
        ''' stops a caller from overwriting them.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.Sys_NumArcColumn), dt740_011.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_011.Sys_NumArcColumn), Value, dt740_011.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldInt rather than the Short or Long helpers, so values are handled as
        ''' Integer.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_011.Sys_IdentityColumn), dt740_011.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_011.Sys_IdentityColumn), Value, dt740_011.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Integer column with the same GetFieldInt and SetField pattern as Sys_Identity and no
        ''' range check.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_011.Sys_NumDicColumn), dt740_011.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_011.Sys_NumDicColumn), Value, dt740_011.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class

' Exposes the columns of an F24_070 row as typed properties of the dsTraVer_Dichiarazione dataset,
' through the nested _F24_070Row class that extends DataRowBase. Every getter fetches the cell by
' its DataColumn object from the dtF24_070 table reference. It then passes both the cell value and
' the column name to a typed helper of the base class: GetFieldString, GetFieldShort or
' GetFieldInt. Every setter passes the cell, the new value and the column name to SetField. Only
' SceltaAccesso, GestNote and TokPrecedenza first test the new value against a 0/1 list, and they
' show a message box instead of storing any other value.
Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _F24_070Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' String column with no checks on writes. The get and set pair here is the pattern that
        ''' every unvalidated property below repeats. A new column is added by copying it and
        ''' changing the three column references consistently.
        ''' </summary>
        Public Property Filler03() As String
            Get
                ' The cell is looked up by the column object and the name is passed as a separate
                ' argument. Both references must point at the same column of dtF24_070, or one
                ' column's value would be paired with another column's name.
                Return GetFieldString(Me(Me.dtF24_070.Filler03Column), dtF24_070.Filler03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No check is made here: whatever string arrives is handed straight to SetField
                ' together with the cell and the column name.
                SetField(Me(Me.dtF24_070.Filler03Column), Value, dtF24_070.Filler03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short flag restricted to 0 or 1 on writes only. The getter applies no range check of its
        ''' own and returns whatever GetFieldShort yields.
        ''' </summary>
        Public Property SceltaAccesso() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.SceltaAccessoColumn), dtF24_070.SceltaAccessoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Membership is a substring test on the text "0|1". For example, 0 gives "0" and 1
                ' gives "1", and both are found. By contrast, 2 gives "2", 10 gives "10" and -1
                ' gives "-1", and none of these is found. No Short prints as "|", "0|" or "|1", so
                ' only 0 and 1 pass.
                If Not ("0|1".Contains(Value.ToString)) Then
                    ' For a rejected value the user sees a modal message box naming the value, the
                    ' column and the table, and then the setter returns normally. No exception
                    ' reaches the caller and the cell keeps its previous content. A caller
                    ' therefore cannot tell from the assignment alone that nothing was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaAccesso della tabella F24_070", Value.ToString))
                Else

                    ' Reached only for 0 or 1, so the cell never receives any other value through
                    ' this property.
                    SetField(Me(Me.dtF24_070.SceltaAccessoColumn), Value, dtF24_070.SceltaAccessoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Filler04() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.Filler04Column), dtF24_070.Filler04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.Filler04Column), Value, dtF24_070.Filler04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain string column, passed to SetField as given with no length or content check.
        ''' </summary>
        Public Property NoAggRiep() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.NoAggRiepColumn), dtF24_070.NoAggRiepColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.NoAggRiepColumn), Value, dtF24_070.NoAggRiepColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same 0/1 rule and the same substring test as SceltaAccesso. The message names GestNote,
        ''' so the user can tell which field refused the value.
        ''' </summary>
        Public Property GestNote() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.GestNoteColumn), dtF24_070.GestNoteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1".Contains(Value.ToString)) Then
                    ' Shown instead of storing: the setter ends here and the old GestNote value
                    ' stays in the row.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestNote della tabella F24_070", Value.ToString))
                Else

                    SetField(Me(Me.dtF24_070.GestNoteColumn), Value, dtF24_070.GestNoteColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other filler columns, Filler06 is a Short. It accepts any Short value,
        ''' because no list is checked.
        ''' </summary>
        Public Property Filler06() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.Filler06Column), dtF24_070.Filler06Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dtF24_070.Filler06Column), Value, dtF24_070.Filler06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Accepts any Short. Unlike the three validated flags, no range is enforced in the row, so
        ''' a value such as 5 or -1 is stored as given.
        ''' </summary>
        Public Property UtilCred() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.UtilCredColumn), dtF24_070.UtilCredColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dtF24_070.UtilCredColumn), Value, dtF24_070.UtilCredColumn.ColumnName)
            End Set
        End Property

        Public Property NomeFileCirc() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.NomeFileCircColumn), dtF24_070.NomeFileCircColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.NomeFileCircColumn), Value, dtF24_070.NomeFileCircColumn.ColumnName)
            End Set
        End Property

        Public Property DescrizioneCirc() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.DescrizioneCircColumn), dtF24_070.DescrizioneCircColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.DescrizioneCircColumn), Value, dtF24_070.DescrizioneCircColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column with no validation: any value from -32768 to 32767 goes to SetField
        ''' unchanged.
        ''' </summary>
        Public Property SetDataUni() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.SetDataUniColumn), dtF24_070.SetDataUniColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dtF24_070.SetDataUniColumn), Value, dtF24_070.SetDataUniColumn.ColumnName)
            End Set
        End Property

        Public Property CopiaFacSimile() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.CopiaFacSimileColumn), dtF24_070.CopiaFacSimileColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.CopiaFacSimileColumn), Value, dtF24_070.CopiaFacSimileColumn.ColumnName)
            End Set
        End Property

        Public Property NascondiAtt() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.NascondiAttColumn), dtF24_070.NascondiAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.NascondiAttColumn), Value, dtF24_070.NascondiAttColumn.ColumnName)
            End Set
        End Property

        Public Property Filler05() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.Filler05Column), dtF24_070.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.Filler05Column), Value, dtF24_070.Filler05Column.ColumnName)
            End Set
        End Property

        Public Property PathFile() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.PathFileColumn), dtF24_070.PathFileColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.PathFileColumn), Value, dtF24_070.PathFileColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column written without a range check, like SetDataUni and UtilCred.
        ''' </summary>
        Public Property F24Sempl() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.F24SemplColumn), dtF24_070.F24SemplColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dtF24_070.F24SemplColumn), Value, dtF24_070.F24SemplColumn.ColumnName)
            End Set
        End Property

        Public Property NoStampaCoordinate() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.NoStampaCoordinateColumn), dtF24_070.NoStampaCoordinateColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.NoStampaCoordinateColumn), Value, dtF24_070.NoStampaCoordinateColumn.ColumnName)
            End Set
        End Property

        Public Property NoStampaDataVer() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.NoStampaDataVerColumn), dtF24_070.NoStampaDataVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.NoStampaDataVerColumn), Value, dtF24_070.NoStampaDataVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoConsZERO and TipoCons1000 below are independent Short columns. Neither setter checks
        ''' its value or looks at the other column.
        ''' </summary>
        Public Property TipoConsZERO() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.TipoConsZEROColumn), dtF24_070.TipoConsZEROColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dtF24_070.TipoConsZEROColumn), Value, dtF24_070.TipoConsZEROColumn.ColumnName)
            End Set
        End Property

        Public Property TipoCons1000() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.TipoCons1000Column), dtF24_070.TipoCons1000Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dtF24_070.TipoCons1000Column), Value, dtF24_070.TipoCons1000Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column read and written by the same direct pattern, with no checks.
        ''' </summary>
        Public Property CodiceFornitoreZERO() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.CodiceFornitoreZEROColumn), dtF24_070.CodiceFornitoreZEROColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.CodiceFornitoreZEROColumn), Value, dtF24_070.CodiceFornitoreZEROColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column with no validation in the setter.
        ''' </summary>
        Public Property OpzDaVers() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.OpzDaVersColumn), dtF24_070.OpzDaVersColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dtF24_070.OpzDaVersColumn), Value, dtF24_070.OpzDaVersColumn.ColumnName)
            End Set
        End Property

        Public Property AnnoStaTOK() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.AnnoStaTOKColumn), dtF24_070.AnnoStaTOKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.AnnoStaTOKColumn), Value, dtF24_070.AnnoStaTOKColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third and last property guarded by the 0/1 list. The message text names TokPrecedenza,
        ''' so it can be told apart from the SceltaAccesso and GestNote messages.
        ''' </summary>
        Public Property TokPrecedenza() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.TokPrecedenzaColumn), dtF24_070.TokPrecedenzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test as the other two flags: only 0 and 1 are found in "0|1", so
                ' a value such as 2 skips the store.
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TokPrecedenza della tabella F24_070", Value.ToString))
                Else

                    SetField(Me(Me.dtF24_070.TokPrecedenzaColumn), Value, dtF24_070.TokPrecedenzaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' UnicoAddebito and AutomatismiIRAP below are Short columns that take any value. If a 0/1
        ''' limit is wanted, it has to be added in the same form as TokPrecedenza.
        ''' </summary>
        Public Property UnicoAddebito() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.UnicoAddebitoColumn), dtF24_070.UnicoAddebitoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dtF24_070.UnicoAddebitoColumn), Value, dtF24_070.UnicoAddebitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column kept as text. Nothing here parses it as a number.
        ''' </summary>
        Public Property NumVerFE() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.NumVerFEColumn), dtF24_070.NumVerFEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.NumVerFEColumn), Value, dtF24_070.NumVerFEColumn.ColumnName)
            End Set
        End Property

        Public Property AutomatismiIRAP() As Short
            Get
                Return GetFieldShort(Me(Me.dtF24_070.AutomatismiIRAPColumn), dtF24_070.AutomatismiIRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dtF24_070.AutomatismiIRAPColumn), Value, dtF24_070.AutomatismiIRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column with no checks. Both references point at PrefissoTokColumn, as the pattern
        ''' requires.
        ''' </summary>
        Public Property PrefissoTok() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.PrefissoTokColumn), dtF24_070.PrefissoTokColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.PrefissoTokColumn), Value, dtF24_070.PrefissoTokColumn.ColumnName)
            End Set
        End Property

        Public Property BolliTokSoloAgg() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.BolliTokSoloAggColumn), dtF24_070.BolliTokSoloAggColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.BolliTokSoloAggColumn), Value, dtF24_070.BolliTokSoloAggColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Storico is written like any other string column. The row gives it no special
        ''' treatment.
        ''' </summary>
        Public Property Sys_Storico() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.Sys_StoricoColumn), dtF24_070.Sys_StoricoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.Sys_StoricoColumn), Value, dtF24_070.Sys_StoricoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Integer column, read through GetFieldInt rather than GetFieldShort. The setter
        ''' accepts any Integer and passes it to SetField without comparison to the current value.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dtF24_070.Sys_IdentityColumn), dtF24_070.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dtF24_070.Sys_IdentityColumn), Value, dtF24_070.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as a string, so no numeric range is checked when the value is set.
        ''' </summary>
        Public Property AnnoTras() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.AnnoTrasColumn), dtF24_070.AnnoTrasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.AnnoTrasColumn), Value, dtF24_070.AnnoTrasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last accessor of the row. A new column added after it should follow the same pattern,
        ''' keeping the column object and the column name aligned in both the getter and the setter.
        ''' </summary>
        Public Property PercorsoCSVZoom() As String
            Get
                Return GetFieldString(Me(Me.dtF24_070.PercorsoCSVZoomColumn), dtF24_070.PercorsoCSVZoomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dtF24_070.PercorsoCSVZoomColumn), Value, dtF24_070.PercorsoCSVZoomColumn.ColumnName)
            End Set
        End Property


    End Class

End Class

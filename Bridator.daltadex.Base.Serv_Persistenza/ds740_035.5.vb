' Adds typed accessors to the nested row type of the ds740_035 data set, mostly one pair per
' column: a read-write Int64 property and a read-only overload that takes a bolNegative flag. One
' Short column is the exception, with a setter that accepts only 0 or 1. Every getter reads the
' row's Item for a column object taken from dt740_035 and passes it, with that column's name, to
' GetFieldlong or GetFieldShort of the base row; every setter passes the new value and the column
' name to SetField. The parameterless Int64 getters always pass False as the flag, so they return
' the same as calling the flagged overload with False. No state is kept here beyond the row's own
' column values.
Option Strict Off
Partial Public Class ds740_035
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_035Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' LM50_Ecc6 is declared here only as the read-only flagged overload, so callers cannot
        ''' assign it through this member. Both the column object and its name come from the same
        ''' dt740_035 column, which keeps the lookup and the reported name in step.
        ''' </summary>
        Public Overloads ReadOnly Property LM50_Ecc6(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.LM50_Ecc6Column), dt740_035.LM50_Ecc6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for LM51c1. The getter fixes bolNegative to False, and the setter
        ''' passes the Int64 to SetField unchanged, together with the column name.
        ''' </summary>
        Public Overloads Property LM51c1() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.LM51c1Column), dt740_035.LM51c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.LM51c1Column), Value, dt740_035.LM51c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads the same property name by adding a parameter. LM51c1 with no argument resolves
        ''' to the read-write form, while LM51c1(True) or LM51c1(False) resolves to this read-only
        ''' one, whose flag reaches GetFieldlong as given.
        ''' </summary>
        Public Overloads ReadOnly Property LM51c1(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.LM51c1Column), dt740_035.LM51c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for LM51c2. Its getter and setter touch only the LM51c2 column, so it is
        ''' independent of LM51c1 even though the names are paired.
        ''' </summary>
        Public Overloads Property LM51c2() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.LM51c2Column), dt740_035.LM51c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.LM51c2Column), Value, dt740_035.LM51c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of LM51c2; calling it with False returns the same result as the
        ''' parameterless getter above.
        ''' </summary>
        Public Overloads ReadOnly Property LM51c2(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.LM51c2Column), dt740_035.LM51c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for PerdIll. Any Int64 is accepted on set, and no range or sign
        ''' check happens in this file.
        ''' </summary>
        Public Overloads Property PerdIll() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.PerdIllColumn), dt740_035.PerdIllColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.PerdIllColumn), Value, dt740_035.PerdIllColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerdIll, forwarding bolNegative to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property PerdIll(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.PerdIllColumn), dt740_035.PerdIllColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The only Short-typed column here. It is read through GetFieldShort, which, unlike
        ''' GetFieldlong, receives no flag, so this property has no flagged overload and is declared
        ''' without Overloads.
        ''' </summary>
        Public Property UtiPerd_LM() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_035.UtiPerd_LMColumn), dt740_035.UtiPerd_LMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Membership is a substring test on the text "0|1". A Short renders as digits with
                ' an optional minus sign, so only "0" and "1" are substrings of it. For example, 2
                ' gives "2" and 10 gives "10"; neither is found, so both are rejected.
                If Not "0|1".Contains(Value.ToString()) Then
                    ' A rejection is reported through a modal MsgBox naming the value, the column
                    ' UtiPerd_LM and the table 740_035. The setter does not throw, so calling code
                    ' gets no signal that the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiPerd_LM della tabella 740_035", Value.ToString()))
                    ' Leaving before SetField keeps the column's previous value; assigning 2 after
                    ' 1 leaves 1 in the row.
                    Exit Property
                End If
                Me.SetField(Me.Item(dt740_035.UtiPerd_LMColumn), Value, dt740_035.UtiPerd_LMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of five numbered columns, PerdAnnoLM_1 to PerdAnnoLM_5, that share the same
        ''' read-write and flagged accessor pattern; each one reads and writes only its own column.
        ''' </summary>
        Public Overloads Property PerdAnnoLM_1() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_1Column), dt740_035.PerdAnnoLM_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.PerdAnnoLM_1Column), Value, dt740_035.PerdAnnoLM_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerdAnnoLM_1; the flag is the only thing that differs from the
        ''' parameterless getter.
        ''' </summary>
        Public Overloads ReadOnly Property PerdAnnoLM_1(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_1Column), dt740_035.PerdAnnoLM_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second numbered column, PerdAnnoLM_2, mapped to its own dt740_035 column.
        ''' </summary>
        Public Overloads Property PerdAnnoLM_2() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_2Column), dt740_035.PerdAnnoLM_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.PerdAnnoLM_2Column), Value, dt740_035.PerdAnnoLM_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerdAnnoLM_2.
        ''' </summary>
        Public Overloads ReadOnly Property PerdAnnoLM_2(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_2Column), dt740_035.PerdAnnoLM_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third numbered column, PerdAnnoLM_3. A copy-paste change here must update all three
        ''' references to the column, or the value and the name passed to the base row would
        ''' disagree.
        ''' </summary>
        Public Overloads Property PerdAnnoLM_3() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_3Column), dt740_035.PerdAnnoLM_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.PerdAnnoLM_3Column), Value, dt740_035.PerdAnnoLM_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerdAnnoLM_3.
        ''' </summary>
        Public Overloads ReadOnly Property PerdAnnoLM_3(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_3Column), dt740_035.PerdAnnoLM_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fourth numbered column, PerdAnnoLM_4, using the same Item lookup and the same SetField
        ''' call shape.
        ''' </summary>
        Public Overloads Property PerdAnnoLM_4() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_4Column), dt740_035.PerdAnnoLM_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.PerdAnnoLM_4Column), Value, dt740_035.PerdAnnoLM_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerdAnnoLM_4.
        ''' </summary>
        Public Overloads ReadOnly Property PerdAnnoLM_4(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_4Column), dt740_035.PerdAnnoLM_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fifth and last numbered column, PerdAnnoLM_5.
        ''' </summary>
        Public Overloads Property PerdAnnoLM_5() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_5Column), dt740_035.PerdAnnoLM_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.PerdAnnoLM_5Column), Value, dt740_035.PerdAnnoLM_5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerdAnnoLM_5.
        ''' </summary>
        Public Overloads ReadOnly Property PerdAnnoLM_5(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.PerdAnnoLM_5Column), dt740_035.PerdAnnoLM_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for PerdIllLM, a column separate from PerdIll, with its own storage
        ''' in the row.
        ''' </summary>
        Public Overloads Property PerdIllLM() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.PerdIllLMColumn), dt740_035.PerdIllLMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.PerdIllLMColumn), Value, dt740_035.PerdIllLMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerdIllLM, passing bolNegative through to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property PerdIllLM(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.PerdIllLMColumn), dt740_035.PerdIllLMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of four numbered columns, LavAutS8_1 to LavAutS8_4, followed by LavAutS8_NoLimit;
        ''' all five follow the same pair pattern.
        ''' </summary>
        Public Overloads Property LavAutS8_1() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_1Column), dt740_035.LavAutS8_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.LavAutS8_1Column), Value, dt740_035.LavAutS8_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of LavAutS8_1.
        ''' </summary>
        Public Overloads ReadOnly Property LavAutS8_1(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_1Column), dt740_035.LavAutS8_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second numbered column, LavAutS8_2.
        ''' </summary>
        Public Overloads Property LavAutS8_2() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_2Column), dt740_035.LavAutS8_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.LavAutS8_2Column), Value, dt740_035.LavAutS8_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of LavAutS8_2.
        ''' </summary>
        Public Overloads ReadOnly Property LavAutS8_2(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_2Column), dt740_035.LavAutS8_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third numbered column, LavAutS8_3.
        ''' </summary>
        Public Overloads Property LavAutS8_3() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_3Column), dt740_035.LavAutS8_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.LavAutS8_3Column), Value, dt740_035.LavAutS8_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of LavAutS8_3.
        ''' </summary>
        Public Overloads ReadOnly Property LavAutS8_3(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_3Column), dt740_035.LavAutS8_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fourth numbered column, LavAutS8_4.
        ''' </summary>
        Public Overloads Property LavAutS8_4() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_4Column), dt740_035.LavAutS8_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.LavAutS8_4Column), Value, dt740_035.LavAutS8_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of LavAutS8_4.
        ''' </summary>
        Public Overloads ReadOnly Property LavAutS8_4(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_4Column), dt740_035.LavAutS8_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LavAutS8_NoLimit is stored in its own column. Nothing here derives it from, or checks it
        ''' against, the four numbered LavAutS8 columns.
        ''' </summary>
        Public Overloads Property LavAutS8_NoLimit() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_NoLimitColumn), dt740_035.LavAutS8_NoLimitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.LavAutS8_NoLimitColumn), Value, dt740_035.LavAutS8_NoLimitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of LavAutS8_NoLimit.
        ''' </summary>
        Public Overloads ReadOnly Property LavAutS8_NoLimit(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.LavAutS8_NoLimitColumn), dt740_035.LavAutS8_NoLimitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of four Redd..._LavAut columns (LM, LM36, RE and RH). Each is read and written
        ''' independently, with no totals computed in this file.
        ''' </summary>
        Public Overloads Property ReddLM_LavAut() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.ReddLM_LavAutColumn), dt740_035.ReddLM_LavAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.ReddLM_LavAutColumn), Value, dt740_035.ReddLM_LavAutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of ReddLM_LavAut.
        ''' </summary>
        Public Overloads ReadOnly Property ReddLM_LavAut(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.ReddLM_LavAutColumn), dt740_035.ReddLM_LavAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for ReddLM36_LavAut, a column distinct from ReddLM_LavAut.
        ''' </summary>
        Public Overloads Property ReddLM36_LavAut() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.ReddLM36_LavAutColumn), dt740_035.ReddLM36_LavAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.ReddLM36_LavAutColumn), Value, dt740_035.ReddLM36_LavAutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of ReddLM36_LavAut.
        ''' </summary>
        Public Overloads ReadOnly Property ReddLM36_LavAut(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.ReddLM36_LavAutColumn), dt740_035.ReddLM36_LavAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for ReddRE_LavAut.
        ''' </summary>
        Public Overloads Property ReddRE_LavAut() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.ReddRE_LavAutColumn), dt740_035.ReddRE_LavAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.ReddRE_LavAutColumn), Value, dt740_035.ReddRE_LavAutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of ReddRE_LavAut.
        ''' </summary>
        Public Overloads ReadOnly Property ReddRE_LavAut(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.ReddRE_LavAutColumn), dt740_035.ReddRE_LavAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for ReddRH_LavAut, the last of the Redd..._LavAut group.
        ''' </summary>
        Public Overloads Property ReddRH_LavAut() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.ReddRH_LavAutColumn), dt740_035.ReddRH_LavAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.ReddRH_LavAutColumn), Value, dt740_035.ReddRH_LavAutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of ReddRH_LavAut.
        ''' </summary>
        Public Overloads ReadOnly Property ReddRH_LavAut(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.ReddRH_LavAutColumn), dt740_035.ReddRH_LavAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for ReddEse_RE; its sibling ReddEseC5_RE below is stored separately.
        ''' </summary>
        Public Overloads Property ReddEse_RE() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.ReddEse_REColumn), dt740_035.ReddEse_REColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.ReddEse_REColumn), Value, dt740_035.ReddEse_REColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of ReddEse_RE.
        ''' </summary>
        Public Overloads ReadOnly Property ReddEse_RE(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.ReddEse_REColumn), dt740_035.ReddEse_REColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for ReddEseC5_RE, following the same GetFieldlong and SetField
        ''' pattern.
        ''' </summary>
        Public Overloads Property ReddEseC5_RE() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.ReddEseC5_REColumn), dt740_035.ReddEseC5_REColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.ReddEseC5_REColumn), Value, dt740_035.ReddEseC5_REColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of ReddEseC5_RE.
        ''' </summary>
        Public Overloads ReadOnly Property ReddEseC5_RE(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.ReddEseC5_REColumn), dt740_035.ReddEseC5_REColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last column pair in the row, PerdLM_LavAut. Its setter, like every Int64 setter here,
        ''' performs no validation before SetField.
        ''' </summary>
        Public Overloads Property PerdLM_LavAut() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt740_035.PerdLM_LavAutColumn), dt740_035.PerdLM_LavAutColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(dt740_035.PerdLM_LavAutColumn), Value, dt740_035.PerdLM_LavAutColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerdLM_LavAut; with False it matches the parameterless getter.
        ''' </summary>
        Public Overloads ReadOnly Property PerdLM_LavAut(ByVal bolNegative As Boolean) As Int64
            Get
            Return Me.GetFieldlong(Me.Item(dt740_035.PerdLM_LavAutColumn), dt740_035.PerdLM_LavAutColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _IMP_001Row
        Inherits DataRowBase
        ''' <summary> Rappresenta la colonna [_IniPer] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Si riferisce a Inizio periodo</para>
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property IniPer() As String
            Get
                ' This is the pattern shared by the getters: the same column object indexes
                ' the row value and supplies the column name, so both always refer to one
                ' column. Conversion to String is left to GetFieldString.
                Return Me.GetFieldString(Me(dtIMP_001.IniPerColumn), dtIMP_001.IniPerColumn.ColumnName)
            End Get
            Set(value As String)
                ' This is the pattern shared by the setters: the value and the column name go
                ' to SetField together. Apart from Sesso, no setter checks length or content,
                ' so the 255-character limit in the summaries is not checked in this row.
                Me.SetField(Me(dtIMP_001.IniPerColumn), value, dtIMP_001.IniPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_FinPer] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Si riferisce a Fine periodo</para>
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property FinPer() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.FinPerColumn), dtIMP_001.FinPerColumn.ColumnName)
            End Get
            Set(value As String)
                ' Start and end of period are separate strings. Nothing here checks that
                ' FinPer comes after IniPer or that either parses as a date.
                Me.SetField(Me(dtIMP_001.FinPerColumn), value, dtIMP_001.FinPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_Simulazione] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Si riferisce a Modalità dichiarazione</para>
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.SimulazioneColumn), dtIMP_001.SimulazioneColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.SimulazioneColumn), value, dtIMP_001.SimulazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_PrgTipoDichCNM] (Numero intero 16bit)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Si riferisce a Progressivo tipologia dichiarazione CNM da trasmettere</para>
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property PrgTipoDichCNM() As Short
            Get
                ' A Short holds -32768 to 32767. A caller with a wider integer must convert it
                ' first, and CShort throws OverflowException outside that range.
                Return Me.GetFieldShort(Me(dtIMP_001.PrgTipoDichCNMColumn), dtIMP_001.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dtIMP_001.PrgTipoDichCNMColumn), value, dtIMP_001.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_FisDiv] (Numero intero 16bit)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Si riferisce a Fisica/Diverse da fisica</para>
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property FisDiv() As Short
            Get
                Return Me.GetFieldShort(Me(dtIMP_001.FisDivColumn), dtIMP_001.FisDivColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Changing this value does not clear or alter the name, birth or company
                ' columns. They keep whatever was written before.
                Me.SetField(Me(dtIMP_001.FisDivColumn), value, dtIMP_001.FisDivColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_CodFis] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Si riferisce a Codice Fiscale (16 car. pers. fisidica, 11 car. diversa, string. vuota stp)</para>
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property CodFis() As String
            Get
                ' The value is returned as stored. Callers that rely on the 16- or
                ' 11-character form must check it themselves.
                Return Me.GetFieldString(Me(dtIMP_001.CodFisColumn), dtIMP_001.CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                ' The setter accepts any string. The 16/11-character rule in the summary is
                ' left to callers, and FisDiv is not read here, so changing one does not
                ' adjust the other.
                Me.SetField(Me(dtIMP_001.CodFisColumn), value, dtIMP_001.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_ParIva] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Si riferisce a Partita IVA</para>
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property ParIva() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.ParIvaColumn), dtIMP_001.ParIvaColumn.ColumnName)
            End Get
            Set(value As String)
                ' The VAT number is stored as given. Length and digits are not checked here,
                ' and it is not compared with CodFis.
                Me.SetField(Me(dtIMP_001.ParIvaColumn), value, dtIMP_001.ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_Telefono] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property Telefono() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.TelefonoColumn), dtIMP_001.TelefonoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.TelefonoColumn), value, dtIMP_001.TelefonoColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_Fax] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property Fax() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.FaxColumn), dtIMP_001.FaxColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.FaxColumn), value, dtIMP_001.FaxColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_NumRegImp] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property NumRegImp() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.NumRegImpColumn), dtIMP_001.NumRegImpColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.NumRegImpColumn), value, dtIMP_001.NumRegImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_AliIres] (Numero intero 16bit)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property AliIres() As Short
            Get
                ' The rate is stored as a whole number. A fractional value converted with
                ' CShort is rounded to even first, so 24.5 becomes 24 and 25.5 becomes 26.
                Return Me.GetFieldShort(Me(dtIMP_001.AliIresColumn), dtIMP_001.AliIresColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dtIMP_001.AliIresColumn), value, dtIMP_001.AliIresColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_AliIrap] (Numero intero 16bit)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property AliIrap() As Short
            Get
                ' Like AliIres, this rate keeps only whole numbers, so any fraction is gone
                ' before the setter receives it.
                Return Me.GetFieldShort(Me(dtIMP_001.AliIrapColumn), dtIMP_001.AliIrapColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dtIMP_001.AliIrapColumn), value, dtIMP_001.AliIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_Cognome] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property Cognome() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CognomeColumn), dtIMP_001.CognomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.CognomeColumn), value, dtIMP_001.CognomeColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_Nome] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property Nome() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.NomeColumn), dtIMP_001.NomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.NomeColumn), value, dtIMP_001.NomeColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_Cittad] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property Cittad() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CittadColumn), dtIMP_001.CittadColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.CittadColumn), value, dtIMP_001.CittadColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_DatNas] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property DatNas() As String
            Get
                ' The birth date is kept as a String. No date parsing or format check happens
                ' in this row, and the stored form is whatever the caller writes.
                Return Me.GetFieldString(Me(dtIMP_001.DatNasColumn), dtIMP_001.DatNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.DatNasColumn), value, dtIMP_001.DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_Sesso] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property Sesso() As String
            Get
                ' Reading does not validate. A value written straight into the column, without
                ' going through this property, is returned as it is.
                Return Me.GetFieldString(Me(dtIMP_001.SessoColumn), dtIMP_001.SessoColumn.ColumnName)
            End Get
            Set(value As String)
                ' This is the only setter in the row that checks its value. The check matches
                ' whole entries of " |M|F", so a blank " ", "M" or "F" passes and reaches
                ' SetField, as do an empty string and Nothing; Nothing clears the column.
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    ' On rejection the user sees a modal box and the setter returns without an
                    ' exception. The column keeps its previous value, so a caller can tell the
                    ' write was refused only by reading Sesso back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella IMP_001", value.ToString))
                Else
                    ' Accepted values are written through the same SetField path as every
                    ' other column, so no extra conversion or trimming happens for Sesso.
                    Me.SetField(Me(dtIMP_001.SessoColumn), value, dtIMP_001.SessoColumn.ColumnName)
                End If

            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_CodComNas] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property CodComNas() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CodComNasColumn), dtIMP_001.CodComNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.CodComNasColumn), value, dtIMP_001.CodComNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_ComNas] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property ComNas() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.ComNasColumn), dtIMP_001.ComNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.ComNasColumn), value, dtIMP_001.ComNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_ProNas] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property ProNas() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.ProNasColumn), dtIMP_001.ProNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.ProNasColumn), value, dtIMP_001.ProNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_Sigla] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property Sigla() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.SiglaColumn), dtIMP_001.SiglaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.SiglaColumn), value, dtIMP_001.SiglaColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_StaEst] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property StaEst() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.StaEstColumn), dtIMP_001.StaEstColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.StaEstColumn), value, dtIMP_001.StaEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_CodEst] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property CodEst() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CodEstColumn), dtIMP_001.CodEstColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.CodEstColumn), value, dtIMP_001.CodEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_FisEst] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property FisEst() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.FisEstColumn), dtIMP_001.FisEstColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.FisEstColumn), value, dtIMP_001.FisEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_RagSoc] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property RagSoc() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.RagSocColumn), dtIMP_001.RagSocColumn.ColumnName)
            End Get
            Set(value As String)
                ' The company name is written regardless of FisDiv, so it can coexist with
                ' Cognome and Nome in the same row.
                Me.SetField(Me(dtIMP_001.RagSocColumn), value, dtIMP_001.RagSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_CodComFis] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property CodComFis() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CodComFisColumn), dtIMP_001.CodComFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.CodComFisColumn), value, dtIMP_001.CodComFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_ComFis] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property ComFis() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.ComFisColumn), dtIMP_001.ComFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.ComFisColumn), value, dtIMP_001.ComFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_ProFis] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property ProFis() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.ProFisColumn), dtIMP_001.ProFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.ProFisColumn), value, dtIMP_001.ProFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_IndFis] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property IndFis() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.IndFisColumn), dtIMP_001.IndFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.IndFisColumn), value, dtIMP_001.IndFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_CapFis] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property CapFis() As String
            Get
                ' The postal code is held as a String, which keeps leading zeros. "00184"
                ' stays five characters, where a numeric column would turn it into 184.
                Return Me.GetFieldString(Me(dtIMP_001.CapFisColumn), dtIMP_001.CapFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.CapFisColumn), value, dtIMP_001.CapFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_CodComFor] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property CodComFor() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.CodComForColumn), dtIMP_001.CodComForColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.CodComForColumn), value, dtIMP_001.CodComForColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_ComFor] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property ComFor() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.ComForColumn), dtIMP_001.ComForColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.ComForColumn), value, dtIMP_001.ComForColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_ProFor] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property ProFor() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.ProForColumn), dtIMP_001.ProForColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.ProForColumn), value, dtIMP_001.ProForColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_IndFor] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property IndFor() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_001.IndForColumn), dtIMP_001.IndForColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.IndForColumn), value, dtIMP_001.IndForColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_CapFor] (Stringa, massimo 255 caratteri)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property CapFor() As String
            Get
                ' As with CapFis, a String keeps leading zeros of the postal code intact.
                Return Me.GetFieldString(Me(dtIMP_001.CapForColumn), dtIMP_001.CapForColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dtIMP_001.CapForColumn), value, dtIMP_001.CapForColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [_RifConv] (Numero intero 16bit)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: NO</para>
        ''' </summary>
        Public Property RifConv() As Short
            Get
                ' This is a 16-bit value like the other Short columns. It is stored as given,
                ' with no range check beyond the Short type itself.
                Return Me.GetFieldShort(Me(dtIMP_001.RifConvColumn), dtIMP_001.RifConvColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dtIMP_001.RifConvColumn), value, dtIMP_001.RifConvColumn.ColumnName)
            End Set
        End Property

        ''' <summary> Rappresenta la colonna [CalcAliIres] (Numero intero 16bit)
        '''<para>colonna della tabella 'IMP_001'</para> 
        ''' <para>Può essere null: SI</para>
        ''' </summary>
        Public Property CalcAliIres() As Short
            Get
                ' This is the only column summarized as nullable, yet it is read as Short.
                ' What a DBNull comes back as is decided by GetFieldShort.
                Return Me.GetFieldShort(Me(dtIMP_001.CalcAliIresColumn), dtIMP_001.CalcAliIresColumn.ColumnName)
            End Get
            Set(value As Short)
                ' A Short parameter cannot carry a null. Assigning Nothing stores 0, so this
                ' setter cannot put DBNull back into the column.
                Me.SetField(Me(dtIMP_001.CalcAliIresColumn), value, dtIMP_001.CalcAliIresColumn.ColumnName)
            End Set
        End Property

    End Class 'End Class _IMP_001Row

End Class

Imports Bridator.Framework.Base.FunzioniComuniNet.Utility
Imports System
Imports System.Data
Imports System.Xml.Serialization


Partial Public Class dsAnagrafica740
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' StRicevuta shows the pattern that every string property in this row follows. The getter
        ''' hands the raw cell and the column name to GetFieldString from DataRowBase. The setter
        ''' hands the current cell, the new value and the column name to SetField.
        ''' </summary>
        Public Property StRicevuta() As String
            Get
                ' Me(column) reads the Current version of the cell. On a row that has been
                ' deleted, this indexer throws before GetFieldString runs. How an empty cell is
                ' turned into a String is left entirely to GetFieldString.
                Return Me.GetFieldString(Me(Me.dt740_088.StRicevutaColumn),Me.dt740_088.StRicevutaColumn.ColumnName)
            End Get
            Set
                ' The setter reads the cell before writing, so SetField always receives the old
                ' value next to the new one. On a deleted row that read throws, and nothing is
                ' written.
                Me.SetField(Me(Me.dt740_088.StRicevutaColumn), value, Me.dt740_088.StRicevutaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' System.Int16 and Short are the same type in Visual Basic, so this field and the coded
        ''' choices below all go through GetFieldShort.
        ''' </summary>
        Public Property Messaggi() As System.Int16
            Get
                ' The raw cell goes to GetFieldShort rather than GetFieldString. The number this
                ' getter returns is whatever that helper produces, and no text is parsed here.
                Return Me.GetFieldShort(Me(Me.dt740_088.MessaggiColumn),Me.dt740_088.MessaggiColumn.ColumnName)
            End Get
            Set
                ' No range check runs before the write. Any Short from -32768 to 32767 reaches
                ' SetField without a message, unlike the coded choices further down.
                Me.SetField(Me(Me.dt740_088.MessaggiColumn), value, Me.dt740_088.MessaggiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' EseguiMes is a free string. At this level there is no allowed list and no format check,
        ''' so whatever text the caller assigns is passed to SetField unchanged.
        ''' </summary>
        Public Property EseguiMes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.EseguiMesColumn),Me.dt740_088.EseguiMesColumn.ColumnName)
            End Get
            Set
                ' The column name is read from the column object, not written as a literal. If the
                ' table renames the column, this setter keeps working.
                Me.SetField(Me(Me.dt740_088.EseguiMesColumn), value, Me.dt740_088.EseguiMesColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' GestF24 is one of the coded choices whose setter checks the value against an allowed
        ''' list.
        ''' </summary>
        Public Property GestF24() As Short
            Get
                ' The allowed-list check exists only in the setter. A value outside 0 and 1 that
                ' is already in the table, for example one loaded from storage, comes back from
                ' this getter with no warning.
                Return Me.GetFieldShort(Me(Me.dt740_088.GestF24Column), Me.dt740_088.GestF24Column.ColumnName)
            End Get
            Set
                ' This is a substring test, not a lookup in a list. A Short's text never contains
                ' "|", so only single-digit values in the list pass. For example, 1 passes, but 10
                ' and -1 fail even though "1" appears in the list.
                If Not "0|1".Contains(value.ToString())Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestF24 della tabella 740_088", value.ToString()))
                ' The warning does not block the write. This line stores the value whether or not
                ' the check above failed. MsgBox is modal, so the caller waits here until the user
                ' closes the message.
                Me.SetField(Me(Me.dt740_088.GestF24Column), value,dt740_088.GestF24Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DicErrRedditi and DicErrStudi are two separate string columns. Setting one never touches
        ''' the other.
        ''' </summary>
        Public Property DicErrRedditi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DicErrRedditiColumn),Me.dt740_088.DicErrRedditiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DicErrRedditiColumn), value, Me.dt740_088.DicErrRedditiColumn.ColumnName)
            End Set
        End Property
        
        Public Property DicErrStudi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DicErrStudiColumn),Me.dt740_088.DicErrStudiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DicErrStudiColumn), value, Me.dt740_088.DicErrStudiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatVarRERFRG and OraVarRERFRG, like DatVarGer and OraVarGer below, are pairs of string
        ''' columns written independently. Nothing here ties the two members of a pair together, so
        ''' a caller that changes one must set the other itself.
        ''' </summary>
        Public Property DatVarRERFRG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarRERFRGColumn),Me.dt740_088.DatVarRERFRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DatVarRERFRGColumn), value, Me.dt740_088.DatVarRERFRGColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarRERFRG() As String
            Get
                ' The getter returns the stored text as GetFieldString gives it back. Any format
                ' the pair is meant to have is not checked on read either.
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarRERFRGColumn),Me.dt740_088.OraVarRERFRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.OraVarRERFRGColumn), value, Me.dt740_088.OraVarRERFRGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarGer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarGerColumn),Me.dt740_088.DatVarGerColumn.ColumnName)
            End Get
            Set
                ' This write goes straight to SetField with no validation, as in the other date
                ' and time string setters.
                Me.SetField(Me(Me.dt740_088.DatVarGerColumn), value, Me.dt740_088.DatVarGerColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarGer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarGerColumn),Me.dt740_088.OraVarGerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.OraVarGerColumn), value, Me.dt740_088.OraVarGerColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Ricalcola740 is typed as String, not Boolean. Any text is accepted here, and no
        ''' conversion to a flag happens in this row class.
        ''' </summary>
        Public Property Ricalcola740() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Ricalcola740Column),Me.dt740_088.Ricalcola740Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Ricalcola740Column), value, Me.dt740_088.Ricalcola740Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike GestF24 and the SceltaAnomalie/SceltaStato setters, this Short has no
        ''' allowed-list check, so any value is stored without a warning.
        ''' </summary>
        Public Property Calcolo_Inte() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.Calcolo_InteColumn),Me.dt740_088.Calcolo_InteColumn.ColumnName)
            End Get
            Set
                ' Calcolo_Inte is written with the same unchecked SetField call as Messaggi. Only
                ' the four coded-choice setters show a warning.
                Me.SetField(Me(Me.dt740_088.Calcolo_InteColumn), value, Me.dt740_088.Calcolo_InteColumn.ColumnName)
            End Set
        End Property
        
        Public Property BlackOut() As String
            Get
                ' BlackOut is another plain string read through GetFieldString. It gets no special
                ' handling despite sitting among the numeric options.
                Return Me.GetFieldString(Me(Me.dt740_088.BlackOutColumn),Me.dt740_088.BlackOutColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.BlackOutColumn), value, Me.dt740_088.BlackOutColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ForzaturaIrap_Int is a Short, like Calcolo_Inte, and its setter also has no allowed
        ''' list. Zero, negative and large values are all written without a message.
        ''' </summary>
        Public Property ForzaturaIrap_Int() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.ForzaturaIrap_IntColumn),Me.dt740_088.ForzaturaIrap_IntColumn.ColumnName)
            End Get
            Set
                ' The value goes to SetField exactly as assigned. Keeping it within whatever range
                ' the screen offers is up to the caller.
                Me.SetField(Me(Me.dt740_088.ForzaturaIrap_IntColumn), value, Me.dt740_088.ForzaturaIrap_IntColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoPresDich() As String
            Get
                ' NoPresDich is read as a string, so callers that treat it as a yes/no choice must
                ' interpret the text themselves.
                Return Me.GetFieldString(Me(Me.dt740_088.NoPresDichColumn),Me.dt740_088.NoPresDichColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NoPresDichColumn), value, Me.dt740_088.NoPresDichColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same warn-then-store pattern as GestF24, with a different allowed list.
        ''' </summary>
        Public Property SceltaAnomalie8() As Short
            Get
                ' As with GestF24, the getter applies no check. A 5 that was stored after the
                ' warning, or loaded that way, is returned as is.
                Return Me.GetFieldShort(Me(Me.dt740_088.SceltaAnomalie8Column), Me.dt740_088.SceltaAnomalie8Column.ColumnName)
            End Get
            Set
                ' The list skips 5. Setting 5 raises the warning while 6 does not, which differs
                ' from SceltaAnomalie5, where 5 is allowed and 6 warns.
                If Not "0|1|2|3|4|6".Contains(value.ToString())Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaAnomalie8 della tabella 740_088", value.ToString()))
                ' The value is stored even after the warning, so 5 can end up in this column.
                Me.SetField(Me(Me.dt740_088.SceltaAnomalie8Column), value,dt740_088.SceltaAnomalie8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same warn-then-store pattern as GestF24, with the widest allowed list in this row.
        ''' </summary>
        Public Property SceltaStato() As Short
            Get
                ' This getter returns any stored Short, including values the setter would have
                ' warned about, such as 7.
                Return Me.GetFieldShort(Me(Me.dt740_088.SceltaStatoColumn), Me.dt740_088.SceltaStatoColumn.ColumnName)
            End Get
            Set
                ' All values from 0 through 6 pass. For example, 7 shows the warning but is still
                ' stored by the next line.
                If Not "0|1|2|3|4|5|6".Contains(value.ToString())Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaStato della tabella 740_088", value.ToString()))
                ' The warning and the write are independent steps. Each out-of-list assignment
                ' shows its own modal box, so a loop that assigns such a value to many rows stops
                ' once per row.
                Me.SetField(Me(Me.dt740_088.SceltaStatoColumn), value,dt740_088.SceltaStatoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From here through Inghilterra, the donation choices are plain strings with no value
        ''' check. Whatever text is assigned is written as is.
        ''' </summary>
        Public Property StatoTel() As String
            Get
                ' The donation getters from StatoTel through Inghilterra all share this form. This
                ' class does nothing to stop a row from holding text in several of these columns
                ' at once.
                Return Me.GetFieldString(Me(Me.dt740_088.StatoTelColumn),Me.dt740_088.StatoTelColumn.ColumnName)
            End Get
            Set
                ' No cross-check runs against the other donation columns, so assigning here leaves
                ' the rest unchanged.
                Me.SetField(Me(Me.dt740_088.StatoTelColumn), value, Me.dt740_088.StatoTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property CattolicaTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CattolicaTelColumn),Me.dt740_088.CattolicaTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CattolicaTelColumn), value, Me.dt740_088.CattolicaTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property AvventisteTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.AvventisteTelColumn),Me.dt740_088.AvventisteTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.AvventisteTelColumn), value, Me.dt740_088.AvventisteTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property AssembleeTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.AssembleeTelColumn),Me.dt740_088.AssembleeTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.AssembleeTelColumn), value, Me.dt740_088.AssembleeTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property ValdeseTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ValdeseTelColumn),Me.dt740_088.ValdeseTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ValdeseTelColumn), value, Me.dt740_088.ValdeseTelColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Evangelica reads a separate column from EvangelicaBattista further down. The two
        ''' properties do not share storage.
        ''' </summary>
        Public Property Evangelica() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.EvangelicaColumn),Me.dt740_088.EvangelicaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.EvangelicaColumn), value, Me.dt740_088.EvangelicaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ebraica() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.EbraicaColumn),Me.dt740_088.EbraicaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.EbraicaColumn), value, Me.dt740_088.EbraicaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ortodossa() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OrtodossaColumn),Me.dt740_088.OrtodossaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.OrtodossaColumn), value, Me.dt740_088.OrtodossaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Apostolica() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ApostolicaColumn),Me.dt740_088.ApostolicaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ApostolicaColumn), value, Me.dt740_088.ApostolicaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' IstitutoBuddhista and Buddhista are also separate columns with separate properties, each
        ''' read and written on its own.
        ''' </summary>
        Public Property IstitutoBuddhista() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.IstitutoBuddhistaColumn),Me.dt740_088.IstitutoBuddhistaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.IstitutoBuddhistaColumn), value, Me.dt740_088.IstitutoBuddhistaColumn.ColumnName)
            End Set
        End Property
        
        Public Property EvangelicaBattista() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.EvangelicaBattistaColumn),Me.dt740_088.EvangelicaBattistaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.EvangelicaBattistaColumn), value, Me.dt740_088.EvangelicaBattistaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Buddhista() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.BuddhistaColumn),Me.dt740_088.BuddhistaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.BuddhistaColumn), value, Me.dt740_088.BuddhistaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Induista() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.InduistaColumn),Me.dt740_088.InduistaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.InduistaColumn), value, Me.dt740_088.InduistaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Inghilterra is the last string property with no value check before the second coded
        ''' choice, SceltaAnomalie5.
        ''' </summary>
        Public Property Inghilterra() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.InghilterraColumn),Me.dt740_088.InghilterraColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.InghilterraColumn), value, Me.dt740_088.InghilterraColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same warn-then-store pattern as GestF24. Keep the list in step with the values the
        ''' screen offers, because the message refers to the combo tied to this column.
        ''' </summary>
        Public Property SceltaAnomalie5() As Short
            Get
                ' The getter applies no check, matching the other coded choices. A stored 6 is
                ' returned even though assigning 6 through the setter warns.
                Return Me.GetFieldShort(Me(Me.dt740_088.SceltaAnomalie5Column), Me.dt740_088.SceltaAnomalie5Column.ColumnName)
            End Get
            Set
                ' Values 0 through 5 pass and 6 warns, the reverse of SceltaAnomalie8 for those
                ' two values.
                If Not "0|1|2|3|4|5".Contains(value.ToString())Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaAnomalie5 della tabella 740_088", value.ToString()))
                ' In this setter dt740_088 appears without Me. It resolves to the same member the
                ' getter uses, so the column object and its name come from the same table.
                Me.SetField(Me(Me.dt740_088.SceltaAnomalie5Column), value,dt740_088.SceltaAnomalie5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' SostVol5, RicScienti5 and RicSani5 are plain strings with no value check, unlike the
        ''' coded choice SceltaAnomalie5 above them.
        ''' </summary>
        Public Property SostVol5() As String
            Get
                ' SostVol5 is read through GetFieldString like the donation columns. An unassigned
                ' cell is handled however that helper handles it.
                Return Me.GetFieldString(Me(Me.dt740_088.SostVol5Column),Me.dt740_088.SostVol5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.SostVol5Column), value, Me.dt740_088.SostVol5Column.ColumnName)
            End Set
        End Property
        
        Public Property RicScienti5() As String
            Get
                ' RicScienti5 follows the same read pattern. Its value does not depend on
                ' SceltaAnomalie5 or the other columns ending in 5.
                Return Me.GetFieldString(Me(Me.dt740_088.RicScienti5Column),Me.dt740_088.RicScienti5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RicScienti5Column), value, Me.dt740_088.RicScienti5Column.ColumnName)
            End Set
        End Property
        
        Public Property RicSani5() As String
            Get
                ' RicSani5 is the final string getter and is read independently of RicScienti5 and
                ' SostVol5.
                Return Me.GetFieldString(Me(Me.dt740_088.RicSani5Column),Me.dt740_088.RicSani5Column.ColumnName)
            End Get
            Set
                ' This last setter writes through SetField with no list check, so any text
                ' assigned reaches the table unchanged.
                Me.SetField(Me(Me.dt740_088.RicSani5Column), value, Me.dt740_088.RicSani5Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class

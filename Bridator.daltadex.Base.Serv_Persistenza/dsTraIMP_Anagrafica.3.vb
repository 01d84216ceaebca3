' Exposes each column of one IMP_001 table row as a typed property, nested in the partial dataset
' class dsTraIMP_Anagrafica. Every property reaches its column through the row's dtIMP_001 table
' reference, so the row must belong to a table of that type before any property is used. Reads go
' through the base helpers GetFieldString or GetFieldShort, and writes go through SetField; each
' call gets the cell from Me.Item and the column name. Only the Sesso setter checks its input
' before writing; every other setter stores what it receives.
Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Classe di gestione di una riga della tabella IMP_001
  ''' </summary>
      Partial Public Class _IMP_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' IniPer and FinPer are plain strings, and their setters do no parsing or ordering check.
        ''' A FinPer earlier than IniPer, or text that is not a date at all, is stored as given.
        ''' </summary>
        Public Property IniPer() As String
    Get
      ' The getter passes GetFieldString both the raw cell read through Me.Item and the column's
      ' name. It adds no null handling of its own, so what an empty or DBNull cell yields is
      ' whatever that helper returns.
      Return GetFieldString(Me.Item(Me.dtIMP_001.IniPerColumn), Me.dtIMP_001.IniPerColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      ' SetField receives the current cell, the new value and the column name rather than the
      ' value being written straight to Me.Item. Every setter in this row class shares this one
      ' write path.
      Me.SetField(Me.Item(Me.dtIMP_001.IniPerColumn), value, Me.dtIMP_001.IniPerColumn.ColumnName)
    End Set
  End Property

        Public Property FinPer() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.FinPerColumn), Me.dtIMP_001.FinPerColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.FinPerColumn), value, Me.dtIMP_001.FinPerColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' Simulazione is a free string column. Unlike Sesso, its setter accepts any value without
        ''' checking it.
        ''' </summary>
        Public Property Simulazione() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.SimulazioneColumn), Me.dtIMP_001.SimulazioneColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.SimulazioneColumn), value, Me.dtIMP_001.SimulazioneColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' Short columns are read with GetFieldShort instead of GetFieldString, so the getter
        ''' returns the property's type. PrgTipoDichCNM, FisDiv, AliIres, AliIrap, RifConv and
        ''' CalcAliIres all follow this pattern.
        ''' </summary>
        Public Property PrgTipoDichCNM() As Short
    Get
      Return GetFieldShort(Me.Item(Me.dtIMP_001.PrgTipoDichCNMColumn), Me.dtIMP_001.PrgTipoDichCNMColumn.ColumnName)
    End Get
    Set(ByVal value As Short)
      ' The value reaching SetField is already a Short. An Integer outside -32768 to 32767, such
      ' as 40000, cannot get here, because the conversion to Short fails first.
      Me.SetField(Me.Item(Me.dtIMP_001.PrgTipoDichCNMColumn), value, Me.dtIMP_001.PrgTipoDichCNMColumn.ColumnName)
    End Set
  End Property

        Public Property FisDiv() As Short
    Get
      Return GetFieldShort(Me.Item(Me.dtIMP_001.FisDivColumn), Me.dtIMP_001.FisDivColumn.ColumnName)
    End Get
    Set(ByVal value As Short)
      Me.SetField(Me.Item(Me.dtIMP_001.FisDivColumn), value, Me.dtIMP_001.FisDivColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' CodFis and ParIva are stored as text with no length or format check in these setters.
        ''' Any such rule is applied somewhere other than this row class.
        ''' </summary>
        Public Property CodFis() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.CodFisColumn), Me.dtIMP_001.CodFisColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.CodFisColumn), value, Me.dtIMP_001.CodFisColumn.ColumnName)
    End Set
  End Property

        Public Property ParIva() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.ParIvaColumn), Me.dtIMP_001.ParIvaColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.ParIvaColumn), value, Me.dtIMP_001.ParIvaColumn.ColumnName)
    End Set
  End Property

        Public Property Telefono() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.TelefonoColumn), Me.dtIMP_001.TelefonoColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.TelefonoColumn), value, Me.dtIMP_001.TelefonoColumn.ColumnName)
    End Set
  End Property

        Public Property Fax() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.FaxColumn), Me.dtIMP_001.FaxColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.FaxColumn), value, Me.dtIMP_001.FaxColumn.ColumnName)
    End Set
  End Property

        Public Property NumRegImp() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.NumRegImpColumn), Me.dtIMP_001.NumRegImpColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.NumRegImpColumn), value, Me.dtIMP_001.NumRegImpColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' AliIres and AliIrap hold whole Short values, so a fractional rate cannot be kept. Where
        ''' a Double may be assigned, 24.5 is converted to 24 before SetField sees it, because
        ''' Visual Basic rounds halves to even.
        ''' </summary>
        Public Property AliIres() As Short
    Get
      Return GetFieldShort(Me.Item(Me.dtIMP_001.AliIresColumn), Me.dtIMP_001.AliIresColumn.ColumnName)
    End Get
    Set(ByVal value As Short)
      Me.SetField(Me.Item(Me.dtIMP_001.AliIresColumn), value, Me.dtIMP_001.AliIresColumn.ColumnName)
    End Set
  End Property

        Public Property AliIrap() As Short
    Get
      Return GetFieldShort(Me.Item(Me.dtIMP_001.AliIrapColumn), Me.dtIMP_001.AliIrapColumn.ColumnName)
    End Get
    Set(ByVal value As Short)
      Me.SetField(Me.Item(Me.dtIMP_001.AliIrapColumn), value, Me.dtIMP_001.AliIrapColumn.ColumnName)
    End Set
  End Property

        Public Property Cognome() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.CognomeColumn), Me.dtIMP_001.CognomeColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.CognomeColumn), value, Me.dtIMP_001.CognomeColumn.ColumnName)
    End Set
  End Property

        Public Property Nome() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.NomeColumn), Me.dtIMP_001.NomeColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.NomeColumn), value, Me.dtIMP_001.NomeColumn.ColumnName)
    End Set
  End Property

        Public Property Cittad() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.CittadColumn), Me.dtIMP_001.CittadColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.CittadColumn), value, Me.dtIMP_001.CittadColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' DatNas is exposed as a string, so the setter performs no date validation. A value like
        ''' "31/02" is written unchanged.
        ''' </summary>
        Public Property DatNas() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.DatNasColumn), Me.dtIMP_001.DatNasColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.DatNasColumn), value, Me.dtIMP_001.DatNasColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' Sesso is the only property here whose setter validates its input, against the entries
        ''' listed in the message shown on refusal.
        ''' </summary>
        Public Property Sesso() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.SessoColumn), Me.dtIMP_001.SessoColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      ' The check matches the value whole against the entries of " |M|F", not as a substring. A
      ' piece of that text such as "|" or "M|F" is refused; the empty string always passes. A
      ' Nothing value skips the check and is stored, which clears the column.
      If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
        ' A refused value is reported with a modal MsgBox and nothing is written, so the row keeps
        ' its previous Sesso. No exception is raised, so a caller cannot tell from the assignment
        ' alone that it was dropped. The value cannot be Nothing at this point, because Nothing
        ' passes the first test.
        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella IMP_001", value.ToString))
      Else
        ' The split array is " ", "M", "F", so "M" is found at index 1 and "F" at index 2.
        ' Matching uses string equality: lowercase "m" gives -1 and is refused.
        Me.SetField(Me.Item(Me.dtIMP_001.SessoColumn), value, Me.dtIMP_001.SessoColumn.ColumnName)
      End If
    End Set
  End Property

        ''' <summary>
        ''' CodComNas, ComNas and ProNas are set independently of each other. Nothing here keeps a
        ''' code consistent with its name or province.
        ''' </summary>
        Public Property CodComNas() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.CodComNasColumn), Me.dtIMP_001.CodComNasColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.CodComNasColumn), value, Me.dtIMP_001.CodComNasColumn.ColumnName)
    End Set
  End Property

        Public Property ComNas() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.ComNasColumn), Me.dtIMP_001.ComNasColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.ComNasColumn), value, Me.dtIMP_001.ComNasColumn.ColumnName)
    End Set
  End Property

        Public Property ProNas() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.ProNasColumn), Me.dtIMP_001.ProNasColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.ProNasColumn), value, Me.dtIMP_001.ProNasColumn.ColumnName)
    End Set
  End Property

        Public Property Sigla() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.SiglaColumn), Me.dtIMP_001.SiglaColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.SiglaColumn), value, Me.dtIMP_001.SiglaColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' StaEst, CodEst and FisEst are independent text columns. There is no cross-check between
        ''' them or against the birth-place fields above.
        ''' </summary>
        Public Property StaEst() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.StaEstColumn), Me.dtIMP_001.StaEstColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.StaEstColumn), value, Me.dtIMP_001.StaEstColumn.ColumnName)
    End Set
  End Property

        Public Property CodEst() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.CodEstColumn), Me.dtIMP_001.CodEstColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.CodEstColumn), value, Me.dtIMP_001.CodEstColumn.ColumnName)
    End Set
  End Property

        Public Property FisEst() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.FisEstColumn), Me.dtIMP_001.FisEstColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.FisEstColumn), value, Me.dtIMP_001.FisEstColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' RagSoc sits alongside Cognome and Nome, and this class does not require either the name
        ''' pair or RagSoc to be filled. An empty string is stored like any other value.
        ''' </summary>
        Public Property RagSoc() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.RagSocColumn), Me.dtIMP_001.RagSocColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.RagSocColumn), value, Me.dtIMP_001.RagSocColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' CodComFis, ComFis, ProFis, IndFis and CapFis form one address group. CodComFor through
        ''' CapFor form a second group with the same shape. Each setter writes only its own column.
        ''' </summary>
        Public Property CodComFis() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.CodComFisColumn), Me.dtIMP_001.CodComFisColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.CodComFisColumn), value, Me.dtIMP_001.CodComFisColumn.ColumnName)
    End Set
  End Property

        Public Property ComFis() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.ComFisColumn), Me.dtIMP_001.ComFisColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.ComFisColumn), value, Me.dtIMP_001.ComFisColumn.ColumnName)
    End Set
  End Property

        Public Property ProFis() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.ProFisColumn), Me.dtIMP_001.ProFisColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.ProFisColumn), value, Me.dtIMP_001.ProFisColumn.ColumnName)
    End Set
  End Property

        Public Property IndFis() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.IndFisColumn), Me.dtIMP_001.IndFisColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.IndFisColumn), value, Me.dtIMP_001.IndFisColumn.ColumnName)
    End Set
  End Property

        Public Property CapFis() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.CapFisColumn), Me.dtIMP_001.CapFisColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.CapFisColumn), value, Me.dtIMP_001.CapFisColumn.ColumnName)
    End Set
  End Property

        Public Property CodComFor() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.CodComForColumn), Me.dtIMP_001.CodComForColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.CodComForColumn), value, Me.dtIMP_001.CodComForColumn.ColumnName)
    End Set
  End Property

        Public Property ComFor() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.ComForColumn), Me.dtIMP_001.ComForColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.ComForColumn), value, Me.dtIMP_001.ComForColumn.ColumnName)
    End Set
  End Property

        Public Property ProFor() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.ProForColumn), Me.dtIMP_001.ProForColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.ProForColumn), value, Me.dtIMP_001.ProForColumn.ColumnName)
    End Set
  End Property

        Public Property IndFor() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.IndForColumn), Me.dtIMP_001.IndForColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.IndForColumn), value, Me.dtIMP_001.IndForColumn.ColumnName)
    End Set
  End Property

        Public Property CapFor() As String
    Get
      Return GetFieldString(Me.Item(Me.dtIMP_001.CapForColumn), Me.dtIMP_001.CapForColumn.ColumnName)
    End Get
    Set(ByVal value As String)
      Me.SetField(Me.Item(Me.dtIMP_001.CapForColumn), value, Me.dtIMP_001.CapForColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' RifConv is a Short written as given. Zero is stored like any other number, and this
        ''' setter draws no distinction between zero and an unset value.
        ''' </summary>
        Public Property RifConv() As Short
    Get
      Return GetFieldShort(Me.Item(Me.dtIMP_001.RifConvColumn), Me.dtIMP_001.RifConvColumn.ColumnName)
    End Get
    Set(ByVal value As Short)
      Me.SetField(Me.Item(Me.dtIMP_001.RifConvColumn), value, Me.dtIMP_001.RifConvColumn.ColumnName)
    End Set
  End Property

        ''' <summary>
        ''' CalcAliIres is a column separate from AliIres. Writing one does not update the other, so
        ''' keeping them in step is left to the code that assigns them.
        ''' </summary>
        Public Property CalcAliIres() As Short
    Get
      Return GetFieldShort(Me.Item(Me.dtIMP_001.CalcAliIresColumn), Me.dtIMP_001.CalcAliIresColumn.ColumnName)
    End Get
    Set(ByVal value As Short)
      Me.SetField(Me.Item(Me.dtIMP_001.CalcAliIresColumn), value, Me.dtIMP_001.CalcAliIresColumn.ColumnName)
    End Set
  End Property

    End Class


End Class

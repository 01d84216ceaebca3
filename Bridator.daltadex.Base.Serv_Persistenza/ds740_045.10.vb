Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_045
   Inherits DataSetBase

   '=== Nome della Tabella: 740_045  
   Partial Public Class _740_045Row
      Inherits DataRowBase

      ''' <summary>
      ''' The birth date is kept as a String with no format check here, so whatever text the caller
      ''' passes is stored as is.
      ''' </summary>
      Public Property N6_DatNas() As String
         Get
            ' The cell is fetched by indexing the row with the column object exposed by dt740_045,
            ' and that column's name is passed next to it, so GetFieldString receives both the raw
            ' cell value and the name. Every getter in the row repeats this shape and changes only
            ' the column and the typed helper.
            Return GetFieldString(Me(dt740_045.N6_DatNasColumn), dt740_045.N6_DatNasColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' SetField gets the current cell value, the new value and the column name, in that
            ' order. Each property names its column twice in the getter and twice in the setter.
            ' Pointing a property at another column therefore means changing all four references,
            ' or reads and writes will hit different cells.
            SetField(Me(dt740_045.N6_DatNasColumn), value, dt740_045.N6_DatNasColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' This is the only property in the row that filters input before writing. Its getter has no
      ''' check, so a value written to the column through the DataRow indexer instead of this setter
      ''' is returned unchanged, even when it is outside the allowed set.
      ''' </summary>
      Public Property N6_Sesso() As String
         Get
            Return GetFieldString(Me(dt740_045.N6_SessoColumn), dt740_045.N6_SessoColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' The value is matched whole against the entries of " |M|F", so a single space, "M" and
            ' "F" pass and are stored, as does an empty string, which skips the check. A Nothing
            ' value skips it too and clears the column.
            If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
               ' A rejected value opens a modal message box and the setter returns without
               ' writing. The column keeps its previous value, and the caller gets no exception or
               ' return flag to detect the rejection. This also ties the setter to an interactive
               ' session.
               MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N6_Sesso della tabella 740_045", value.ToString))
            Else
               ' The check splits " |M|F" into the three entries " ", "M" and "F" and compares
               ' whole strings with case. "M" is found at index 1 and reaches this call, while
               ' "m", or "M " with a trailing space, gives -1 and takes the message branch
               ' instead.
               SetField(Me(dt740_045.N6_SessoColumn), value, dt740_045.N6_SessoColumn.ColumnName)
            End If
         End Set
      End Property
      ''' <summary>
      ''' Unlike N6_Sesso, the residence and domicile fields from here on are stored without any
      ''' check on their value.
      ''' </summary>
      Public Property N6_CodComR() As String
         Get
            ' The residence group from here to N6_CapRes has five columns. The domicile group from
            ' N6_CodComD to N6_CapDom repeats them one for one with the same String getter and
            ' setter, so the two groups behave the same on every input.
            Return GetFieldString(Me(dt740_045.N6_CodComRColumn), dt740_045.N6_CodComRColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt740_045.N6_CodComRColumn), value, dt740_045.N6_CodComRColumn.ColumnName)
         End Set
      End Property
      Public Property N6_ComRes() As String
         Get
            Return GetFieldString(Me(dt740_045.N6_ComResColumn), dt740_045.N6_ComResColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' Any String, including Nothing and an empty string, goes straight to SetField here,
            ' and whatever SetField does with it is the only handling these columns get.
            SetField(Me(dt740_045.N6_ComResColumn), value, dt740_045.N6_ComResColumn.ColumnName)
         End Set
      End Property
      Public Property N6_ProRes() As String
         Get
            Return GetFieldString(Me(dt740_045.N6_ProResColumn), dt740_045.N6_ProResColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt740_045.N6_ProResColumn), value, dt740_045.N6_ProResColumn.ColumnName)
         End Set
      End Property
      Public Property N6_IndRes() As String
         Get
            Return GetFieldString(Me(dt740_045.N6_IndResColumn), dt740_045.N6_IndResColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt740_045.N6_IndResColumn), value, dt740_045.N6_IndResColumn.ColumnName)
         End Set
      End Property
      Public Property N6_CapRes() As String
         Get
            ' Because the property is a String, text such as 00100 keeps its leading zeros, which
            ' a numeric property type would lose on conversion.
            Return GetFieldString(Me(dt740_045.N6_CapResColumn), dt740_045.N6_CapResColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt740_045.N6_CapResColumn), value, dt740_045.N6_CapResColumn.ColumnName)
         End Set
      End Property
      Public Property N6_CodComD() As String
         Get
            ' This domicile column is independent of N6_CodComR, and setting one never copies into
            ' the other. A caller that wants the domicile to equal the residence must assign each
            ' field itself.
            Return GetFieldString(Me(dt740_045.N6_CodComDColumn), dt740_045.N6_CodComDColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt740_045.N6_CodComDColumn), value, dt740_045.N6_CodComDColumn.ColumnName)
         End Set
      End Property
      Public Property N6_ComDom() As String
         Get
            Return GetFieldString(Me(dt740_045.N6_ComDomColumn), dt740_045.N6_ComDomColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt740_045.N6_ComDomColumn), value, dt740_045.N6_ComDomColumn.ColumnName)
         End Set
      End Property
      Public Property N6_ProDom() As String
         Get
            Return GetFieldString(Me(dt740_045.N6_ProDomColumn), dt740_045.N6_ProDomColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt740_045.N6_ProDomColumn), value, dt740_045.N6_ProDomColumn.ColumnName)
         End Set
      End Property
      Public Property N6_IndDom() As String
         Get
            Return GetFieldString(Me(dt740_045.N6_IndDomColumn), dt740_045.N6_IndDomColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            SetField(Me(dt740_045.N6_IndDomColumn), value, dt740_045.N6_IndDomColumn.ColumnName)
         End Set
      End Property
      Public Property N6_CapDom() As String
         Get
            Return GetFieldString(Me(dt740_045.N6_CapDomColumn), dt740_045.N6_CapDomColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' N6_CapDom closes the text fields, and every property after it is numeric. Where
            ' implicit conversion is allowed, a String assigned to one of them goes through VB
            ' conversion first and throws InvalidCastException on text that is not a number.
            SetField(Me(dt740_045.N6_CapDomColumn), value, dt740_045.N6_CapDomColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' N6_Quota and N6_QuotaPer are Decimal and read through GetFieldDec, while the amounts from
      ''' N6_QuoImp on are Long and read through GetFieldlong. Changing a column's type means
      ''' changing both the property type and the helper it calls.
      ''' </summary>
      Public Property N6_Quota() As Decimal
         Get
            ' GetFieldDec is called with two arguments here, as the text getters are. Decimal
            ' keeps fractional digits, so 33.33 assigned to this property arrives at SetField
            ' unchanged, whereas the same number assigned to a Long property below would be
            ' rounded first.
            Return GetFieldDec(Me(dt740_045.N6_QuotaColumn), dt740_045.N6_QuotaColumn.ColumnName)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt740_045.N6_QuotaColumn), value, dt740_045.N6_QuotaColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' This read-only overload forwards bolNegative to GetFieldDec, while the parameterless
      ''' N6_Quota calls it without the flag. Writes go only through the parameterless property. The
      ''' same pair exists for every amount below except N6_GGPer.
      ''' </summary>
      Public ReadOnly Property N6_Quota(ByVal bolNegative As Boolean) As Decimal
         Get
            ' VB picks between N6_Quota and N6_Quota(True) by argument count, so one name serves
            ' both forms and both read the same N6_QuotaColumn cell. They can differ only by what
            ' GetFieldDec does with the extra flag.
            Return GetFieldDec(Me(dt740_045.N6_QuotaColumn), dt740_045.N6_QuotaColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_QuotaPer() As Decimal
         Get
            ' N6_QuotaPer follows the N6_Quota pattern exactly on its own column, with a Decimal
            ' getter, a setter and a flagged read-only overload.
            Return GetFieldDec(Me(dt740_045.N6_QuotaPerColumn), dt740_045.N6_QuotaPerColumn.ColumnName)
         End Get
         Set(ByVal value As Decimal)
            SetField(Me(dt740_045.N6_QuotaPerColumn), value, dt740_045.N6_QuotaPerColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_QuotaPer(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(Me(dt740_045.N6_QuotaPerColumn), dt740_045.N6_QuotaPerColumn.ColumnName, bolNegative)
         End Get
      End Property
      ''' <summary>
      ''' N6_GGPer has only the plain accessor and is read through GetFieldShort, so the stored
      ''' value must fit in a Short.
      ''' </summary>
      Public Property N6_GGPer() As Short
         Get
            ' A Short spans -32768 to 32767, which bounds every value this getter can return.
            Return GetFieldShort(Me(dt740_045.N6_GGPerColumn), dt740_045.N6_GGPerColumn.ColumnName)
         End Get
         Set(ByVal value As Short)
            ' The setter takes a Short, so a caller passing an Integer such as 40000 gets an
            ' OverflowException during conversion before SetField runs, and the column keeps its
            ' old value.
            SetField(Me(dt740_045.N6_GGPerColumn), value, dt740_045.N6_GGPerColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Long holds integers only, so a caller assigning a fractional amount relies on VB
      ''' conversion before the value reaches SetField.
      ''' </summary>
      Public Property N6_QuoImp() As Long
         Get
            ' VB names are not case sensitive, so GetFieldlong here is the same member that
            ' GetFieldLong would name, and the spelling has no effect on which helper runs.
            Return GetFieldlong(Me(dt740_045.N6_QuoImpColumn), dt740_045.N6_QuoImpColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            ' Under VB rules a fractional value converted to Long rounds half to even, so 2.5
            ' arrives here as 2 and 3.5 as 4.
            SetField(Me(dt740_045.N6_QuoImpColumn), value, dt740_045.N6_QuoImpColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_QuoImp(ByVal bolNegative As Boolean) As Long
         Get
            ' This flagged read uses the same column and mirrors N6_Quota(bolNegative), but it
            ' goes through GetFieldlong, so the result is a whole number.
            Return GetFieldlong(Me(dt740_045.N6_QuoImpColumn), dt740_045.N6_QuoImpColumn.ColumnName, bolNegative)
         End Get
      End Property
      ''' <summary>
      ''' From N6_QuoImp to N6_ACE each amount is a Long column with the same pair of accessors, and
      ''' only the column reference changes from one to the next.
      ''' </summary>
      Public Property N6_ReddEseZFU() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_ReddEseZFUColumn), dt740_045.N6_ReddEseZFUColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            SetField(Me(dt740_045.N6_ReddEseZFUColumn), value, dt740_045.N6_ReddEseZFUColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_ReddEseZFU(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_ReddEseZFUColumn), dt740_045.N6_ReddEseZFUColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_QuoRit() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoRitColumn), dt740_045.N6_QuoRitColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            SetField(Me(dt740_045.N6_QuoRitColumn), value, dt740_045.N6_QuoRitColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_QuoRit(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoRitColumn), dt740_045.N6_QuoRitColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_QuoCre() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoCreColumn), dt740_045.N6_QuoCreColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            SetField(Me(dt740_045.N6_QuoCreColumn), value, dt740_045.N6_QuoCreColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_QuoCre(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoCreColumn), dt740_045.N6_QuoCreColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_UtiCreLim() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_UtiCreLimColumn), dt740_045.N6_UtiCreLimColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            SetField(Me(dt740_045.N6_UtiCreLimColumn), value, dt740_045.N6_UtiCreLimColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_UtiCreLim(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_UtiCreLimColumn), dt740_045.N6_UtiCreLimColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_EccImp() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_EccImpColumn), dt740_045.N6_EccImpColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            SetField(Me(dt740_045.N6_EccImpColumn), value, dt740_045.N6_EccImpColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_EccImp(ByVal bolNegative As Boolean) As Long
         Get
            ' N6_EccImp and N6_AccVers, like every Long amount here, get no range check in the
            ' setter, so any Long, negative ones included, is passed on to SetField.
            Return GetFieldlong(Me(dt740_045.N6_EccImpColumn), dt740_045.N6_EccImpColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_AccVers() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_AccVersColumn), dt740_045.N6_AccVersColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            SetField(Me(dt740_045.N6_AccVersColumn), value, dt740_045.N6_AccVersColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_AccVers(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_AccVersColumn), dt740_045.N6_AccVersColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_QuoImp_Ires() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoImp_IresColumn), dt740_045.N6_QuoImp_IresColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            ' N6_QuoImp_Ires has its own column, distinct from N6_QuoImpColumn. Writing one of the
            ' pair leaves the other unchanged, so callers set each separately.
            SetField(Me(dt740_045.N6_QuoImp_IresColumn), value, dt740_045.N6_QuoImp_IresColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoImp_IresColumn), dt740_045.N6_QuoImp_IresColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_QuoMin() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoMinColumn), dt740_045.N6_QuoMinColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            SetField(Me(dt740_045.N6_QuoMinColumn), value, dt740_045.N6_QuoMinColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_QuoMin(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoMinColumn), dt740_045.N6_QuoMinColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_QuoMin_Ires() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoMin_IresColumn), dt740_045.N6_QuoMin_IresColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            ' The same separation holds for N6_QuoMin_Ires and N6_QuoMin, which write to two
            ' different columns.
            SetField(Me(dt740_045.N6_QuoMin_IresColumn), value, dt740_045.N6_QuoMin_IresColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_QuoMin_IresColumn), dt740_045.N6_QuoMin_IresColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_DiCuiNoUti() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_DiCuiNoUtiColumn), dt740_045.N6_DiCuiNoUtiColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            SetField(Me(dt740_045.N6_DiCuiNoUtiColumn), value, dt740_045.N6_DiCuiNoUtiColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_DiCuiNoUtiColumn), dt740_045.N6_DiCuiNoUtiColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property N6_ACE() As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_ACEColumn), dt740_045.N6_ACEColumn.ColumnName)
         End Get
         Set(ByVal value As Long)
            ' N6_ACE is the last column mapped in this row class. A new column follows the same
            ' shape: a typed property for reading and writing and, for amounts, a ReadOnly
            ' overload taking bolNegative.
            SetField(Me(dt740_045.N6_ACEColumn), value, dt740_045.N6_ACEColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property N6_ACE(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_045.N6_ACEColumn), dt740_045.N6_ACEColumn.ColumnName, bolNegative)
         End Get
      End Property

   End Class

End Class

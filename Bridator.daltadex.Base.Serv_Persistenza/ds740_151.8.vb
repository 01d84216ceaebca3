' Typed accessors for one row of the 740_151 table. Each property reads its cell through a
' base-class getter chosen by the value type (Int64, Decimal, String or Int16) and writes it
' through the generic SetField, passing the current cell, the new value and the column name. Every
' Int64 and Decimal column comes as a pair: a read/write property that passes False as the sign
' flag, and a read-only overload that lets the caller choose the flag. Column objects and names
' all come from dt740_151, and the row declares no fields of its own. CalcSezRate alone checks its
' input before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_151
  Inherits DataSetBase
  Partial Public Class _740_151Row
    Inherits DataRowBase
    ''' <summary>
    ''' Pattern shared by every Int64 column here: the getter hands GetFieldlong the current cell,
    ''' the column name and a fixed False, and the setter forwards to SetField(Of Int64) without any
    ''' range check in this class.
    ''' </summary>
    Public Property R11CredPrec() As Int64
      Get
        Return GetFieldlong(Me(dt740_151.R11CredPrecColumn), dt740_151.R11CredPrecColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' The current cell value is passed along with the new one, so SetField receives the old
        ' value, the new value and the column name for each write.
        SetField(Of Int64)(Me(dt740_151.R11CredPrecColumn), value, dt740_151.R11CredPrecColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Overloaded by parameter, so R11CredPrec(True) selects this read-only form. It differs from
    ''' the plain getter only in forwarding bolNegative instead of False. It has no setter, so
    ''' assignments must go through the parameterless property.
    ''' </summary>
    Public ReadOnly Property R11CredPrec(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_151.R11CredPrecColumn), dt740_151.R11CredPrecColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property R11CredPrecF24() As Int64
      Get
        Return GetFieldlong(Me(dt740_151.R11CredPrecF24Column), dt740_151.R11CredPrecF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Of Int64)(Me(dt740_151.R11CredPrecF24Column), value, dt740_151.R11CredPrecF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property R11CredPrecF24(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_151.R11CredPrecF24Column), dt740_151.R11CredPrecF24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property R11CredPrecRimb() As Int64
      Get
        Return GetFieldlong(Me(dt740_151.R11CredPrecRimbColumn), dt740_151.R11CredPrecRimbColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Of Int64)(Me(dt740_151.R11CredPrecRimbColumn), value, dt740_151.R11CredPrecRimbColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property R11CredPrecRimb(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_151.R11CredPrecRimbColumn), dt740_151.R11CredPrecRimbColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ImpSog() As Int64
      Get
        Return GetFieldlong(Me(dt740_151.ImpSogColumn), dt740_151.ImpSogColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Of Int64)(Me(dt740_151.ImpSogColumn), value, dt740_151.ImpSogColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSog(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_151.ImpSogColumn), dt740_151.ImpSogColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Decimal columns follow the same pairing as the Int64 ones but read through GetFieldDec, and
    ''' the setter uses SetField(Of Decimal). Callers get a Decimal in both forms.
    ''' </summary>
    Public Property TotAcc() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotAccColumn), dt740_151.TotAccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.TotAccColumn), value, dt740_151.TotAccColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotAcc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotAccColumn), dt740_151.TotAccColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IRata() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IRataColumn), dt740_151.IRataColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.IRataColumn), value, dt740_151.IRataColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IRata(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IRataColumn), dt740_151.IRataColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' IRata_Ver has its own column and is not derived from IRata here. The two are read and
    ''' written independently.
    ''' </summary>
    Public Property IRata_Ver() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IRata_VerColumn), dt740_151.IRata_VerColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.IRata_VerColumn), value, dt740_151.IRata_VerColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IRata_Ver(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IRata_VerColumn), dt740_151.IRata_VerColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' String columns such as AccDal and AccAl read through GetFieldString, which takes no sign
    ''' flag. For that reason they have no bolNegative overload.
    ''' </summary>
    Public Property AccDal() As [String]
      Get
        Return GetFieldString(Me(dt740_151.AccDalColumn), dt740_151.AccDalColumn.ColumnName)
      End Get
      Set(ByVal value As [String])
        SetField(Of [String])(Me(dt740_151.AccDalColumn), value, dt740_151.AccDalColumn.ColumnName)
      End Set
    End Property
    Public Property AccAl() As [String]
      Get
        Return GetFieldString(Me(dt740_151.AccAlColumn), dt740_151.AccAlColumn.ColumnName)
      End Get
      Set(ByVal value As [String])
        SetField(Of [String])(Me(dt740_151.AccAlColumn), value, dt740_151.AccAlColumn.ColumnName)
      End Set
    End Property
    Public Property IIRata() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IIRataColumn), dt740_151.IIRataColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.IIRataColumn), value, dt740_151.IIRataColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IIRata(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IIRataColumn), dt740_151.IIRataColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IIRata_Ver() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IIRata_VerColumn), dt740_151.IIRata_VerColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.IIRata_VerColumn), value, dt740_151.IIRata_VerColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IIRata_Ver(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IIRata_VerColumn), dt740_151.IIRata_VerColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' This column is Int64 like the R11 columns, so it uses GetFieldlong rather than GetFieldDec.
    ''' Changing a column's type means changing the getter helper and the SetField type argument in
    ''' both the read/write and the read-only forms.
    ''' </summary>
    Public Property NumIns_RR_Art() As Int64
      Get
        Return GetFieldlong(Me(dt740_151.NumIns_RR_ArtColumn), dt740_151.NumIns_RR_ArtColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Of Int64)(Me(dt740_151.NumIns_RR_ArtColumn), value, dt740_151.NumIns_RR_ArtColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NumIns_RR_Art(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_151.NumIns_RR_ArtColumn), dt740_151.NumIns_RR_ArtColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TotaleDovuto() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotaleDovutoColumn), dt740_151.TotaleDovutoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.TotaleDovutoColumn), value, dt740_151.TotaleDovutoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotaleDovuto(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotaleDovutoColumn), dt740_151.TotaleDovutoColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IvsMinColl() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IvsMinCollColumn), dt740_151.IvsMinCollColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.IvsMinCollColumn), value, dt740_151.IvsMinCollColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IvsMinColl(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IvsMinCollColumn), dt740_151.IvsMinCollColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property MaternitaColl() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.MaternitaCollColumn), dt740_151.MaternitaCollColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.MaternitaCollColumn), value, dt740_151.MaternitaCollColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property MaternitaColl(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.MaternitaCollColumn), dt740_151.MaternitaCollColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property QuotaAssoColl() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.QuotaAssoCollColumn), dt740_151.QuotaAssoCollColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.QuotaAssoCollColumn), value, dt740_151.QuotaAssoCollColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property QuotaAssoColl(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.QuotaAssoCollColumn), dt740_151.QuotaAssoCollColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TotaleDovutoColl() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotaleDovutoCollColumn), dt740_151.TotaleDovutoCollColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.TotaleDovutoCollColumn), value, dt740_151.TotaleDovutoCollColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotaleDovutoColl(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotaleDovutoCollColumn), dt740_151.TotaleDovutoCollColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' This Int16 column reads through GetFieldShort with no sign flag and has no overloaded form,
    ''' unlike the other numeric columns.
    ''' </summary>
    Public Property CalcSezRate() As Int16
      Get
        Return GetFieldShort(Me(dt740_151.CalcSezRateColumn), dt740_151.CalcSezRateColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' The check looks for the value's text as a substring of "0|1", which admits only 0 and 1
        ' for an Int16. For example, 1 gives "1", which is found. 10 gives "10" and -1 gives "-1",
        ' and neither is found. The separator can never appear in a number's text.
        If ("0|1").Contains(value.ToString) = False Then
          ' A rejected value raises a modal message box naming the value and the column, and the
          ' setter ends without writing. The cell keeps its previous value, and the caller gets no
          ' exception or other signal.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcSezRate della tabella 740_151", value.ToString))
        Else
          ' Reached only for 0 or 1, which go through the same SetField path as the other columns.
          SetField(Of Int16)(Me(dt740_151.CalcSezRateColumn), value, dt740_151.CalcSezRateColumn.ColumnName)
        End If
      End Set
    End Property
    ''' <summary>
    ''' IRataTit through IVRataTit are four separate Decimal columns. Setting one here does not
    ''' update the others or any total column.
    ''' </summary>
    Public Property IRataTit() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IRataTitColumn), dt740_151.IRataTitColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.IRataTitColumn), value, dt740_151.IRataTitColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IRataTit(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IRataTitColumn), dt740_151.IRataTitColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IIRataTit() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IIRataTitColumn), dt740_151.IIRataTitColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.IIRataTitColumn), value, dt740_151.IIRataTitColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IIRataTit(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IIRataTitColumn), dt740_151.IIRataTitColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IIIRataTit() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IIIRataTitColumn), dt740_151.IIIRataTitColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.IIIRataTitColumn), value, dt740_151.IIIRataTitColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IIIRataTit(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IIIRataTitColumn), dt740_151.IIIRataTitColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IVRataTit() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IVRataTitColumn), dt740_151.IVRataTitColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.IVRataTitColumn), value, dt740_151.IVRataTitColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IVRataTit(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.IVRataTitColumn), dt740_151.IVRataTitColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' TotaleContributo is stored, not computed, in this class: its getter returns the column as it
    ''' is. It matches the other columns only if some caller writes it after changing them.
    ''' </summary>
    Public Property TotaleContributo() As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotaleContributoColumn), dt740_151.TotaleContributoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Of Decimal)(Me(dt740_151.TotaleContributoColumn), value, dt740_151.TotaleContributoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotaleContributo(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt740_151.TotaleContributoColumn), dt740_151.TotaleContributoColumn.ColumnName, bolNegative)
      End Get
    End Property
  End Class
End Class

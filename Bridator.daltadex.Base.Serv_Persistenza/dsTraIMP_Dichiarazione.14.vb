' Adds typed accessors to the IMP_072 row class, each bound to one column object taken from
' dtIMP_072. Reads go through GetFieldlong, GetFieldShort or GetFieldString, which receive the
' cell's current content (Me(column)) and the column name; every write goes through SetField with
' that content, the new value and the name. Most numeric columns come as a pair: a read/write Long
' property that passes False as GetFieldlong's last argument, and a read-only overload that passes
' the caller's flag instead. The class keeps no fields of its own, so the underlying DataRow is
' the only state the accessors share.
Imports Bridator.Framework.Base
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
  Inherits Serv_DefBase.DataSetBase
  Partial Public Class _IMP_072Row
    Inherits Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Read-only overload that forwards the caller's bolNegative to GetFieldlong for P_Sede; it is
    ''' the only accessor in this class that can pass True for this column.
    ''' </summary>
    Public Overloads ReadOnly Property P_Sede(ByVal bolNegative As Boolean) As Long
      Get
        ' Me(column) can hold DBNull when the cell was never set; turning that, or any other
        ' stored value, into a Long is left entirely to GetFieldlong.
        Return GetFieldlong(Me(dtIMP_072.P_SedeColumn), dtIMP_072.P_SedeColumn.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the VarDivAum field
    '</summary>
    Public Overloads Property VarDivAum() As Long
      Get
        ' Fixed False as the flag, so VarDivAum returns exactly what VarDivAum(False) returns; if
        ' the reading logic for this column changes, both getters must change together.
        Return GetFieldlong(Me(dtIMP_072.VarDivAumColumn), dtIMP_072.VarDivAumColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The Long goes to SetField unchanged with the current cell content and the column name;
        ' no range or sign check happens in this class, so SetField is the only processing on
        ' write.
        SetField(Me(dtIMP_072.VarDivAumColumn), Value, dtIMP_072.VarDivAumColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Reads the same VarDivAumColumn cell as the read/write property, so a value stored through
    ''' VarDivAum is what this overload sees; it has no setter, so writes must use the parameterless
    ''' property.
    ''' </summary>
    Public Overloads ReadOnly Property VarDivAum(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIMP_072.VarDivAumColumn), dtIMP_072.VarDivAumColumn.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the NoROLFiscAum field
    '</summary>
    Public Overloads Property NoROLFiscAum() As Long
      Get
        ' Same pattern as VarDivAum: the parameterless getter is the False case of the overload
        ' below, both reading NoROLFiscAumColumn.
        Return GetFieldlong(Me(dtIMP_072.NoROLFiscAumColumn), dtIMP_072.NoROLFiscAumColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Assigning here updates the cell that both NoROLFiscAum getters read, so the next call to
        ' either one sees the new value.
        SetField(Me(dtIMP_072.NoROLFiscAumColumn), Value, dtIMP_072.NoROLFiscAumColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property NoROLFiscAum(ByVal bolNegative As Boolean) As Long
      Get
        ' The caller's flag is the only difference from the parameterless getter; the column
        ' object and column name passed are identical.
        Return GetFieldlong(Me(dtIMP_072.NoROLFiscAumColumn), dtIMP_072.NoROLFiscAumColumn.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the QuoLeaseBk_03 field
    '</summary>
    Public Overloads Property QuoLeaseBk_03() As Long
      Get
        ' Reads QuoLeaseBk_03Column with the flag fixed at False; the row indexer returns the
        ' cell's current value at call time, so nothing is cached between reads.
        Return GetFieldlong(Me(dtIMP_072.QuoLeaseBk_03Column), dtIMP_072.QuoLeaseBk_03Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SetField receives the column name as well as the cell content, so the name passed must
        ' match QuoLeaseBk_03Column or the two arguments would describe different columns.
        SetField(Me(dtIMP_072.QuoLeaseBk_03Column), Value, dtIMP_072.QuoLeaseBk_03Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property QuoLeaseBk_03(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIMP_072.QuoLeaseBk_03Column), dtIMP_072.QuoLeaseBk_03Column.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the QuoPlusvCess field
    '</summary>
    Public Overloads Property QuoPlusvCess() As Long
      Get
        ' Parameterless getter for QuoPlusvCessColumn; equivalent to QuoPlusvCess(False) below.
        Return GetFieldlong(Me(dtIMP_072.QuoPlusvCessColumn), dtIMP_072.QuoPlusvCessColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.QuoPlusvCessColumn), Value, dtIMP_072.QuoPlusvCessColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property QuoPlusvCess(ByVal bolNegative As Boolean) As Long
      Get
        ' Overload forwarding bolNegative for QuoPlusvCessColumn; it shares its cell with the
        ' read/write property above.
        Return GetFieldlong(Me(dtIMP_072.QuoPlusvCessColumn), dtIMP_072.QuoPlusvCessColumn.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the AltriEsPrec field
    '</summary>
    Public Overloads Property AltriEsPrec() As Long
      Get
        ' AltriEsPrecColumn follows the same read pattern: raw cell content, column name, flag
        ' False.
        Return GetFieldlong(Me(dtIMP_072.AltriEsPrecColumn), dtIMP_072.AltriEsPrecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Values set here are read back by both AltriEsPrec getters, since all three members
        ' address AltriEsPrecColumn.
        SetField(Me(dtIMP_072.AltriEsPrecColumn), Value, dtIMP_072.AltriEsPrecColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AltriEsPrec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIMP_072.AltriEsPrecColumn), dtIMP_072.AltriEsPrecColumn.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the SpeTrasfContab field
    '</summary>
    Public Overloads Property SpeTrasfContab() As Long
      Get
        ' SpeTrasfContabColumn is read with the flag at False; use the overload below to pass a
        ' different flag.
        Return GetFieldlong(Me(dtIMP_072.SpeTrasfContabColumn), dtIMP_072.SpeTrasfContabColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.SpeTrasfContabColumn), Value, dtIMP_072.SpeTrasfContabColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property SpeTrasfContab(ByVal bolNegative As Boolean) As Long
      Get
        ' Same column and name as the parameterless getter; only the caller-supplied flag differs.
        Return GetFieldlong(Me(dtIMP_072.SpeTrasfContabColumn), dtIMP_072.SpeTrasfContabColumn.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the SpeTrasfArt95c4 field
    '</summary>
    Public Overloads Property SpeTrasfArt95c4() As Long
      Get
        ' Parameterless getter for SpeTrasfArt95c4Column, identical in effect to
        ' SpeTrasfArt95c4(False).
        Return GetFieldlong(Me(dtIMP_072.SpeTrasfArt95c4Column), dtIMP_072.SpeTrasfArt95c4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.SpeTrasfArt95c4Column), Value, dtIMP_072.SpeTrasfArt95c4Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property SpeTrasfArt95c4(ByVal bolNegative As Boolean) As Long
      Get
        ' Overload that lets the caller choose the GetFieldlong flag for SpeTrasfArt95c4Column.
        Return GetFieldlong(Me(dtIMP_072.SpeTrasfArt95c4Column), dtIMP_072.SpeTrasfArt95c4Column.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the Aum_RidCoopFlag field
    '</summary>
    Public Property Aum_RidCoopFlag() As Short
      Get
        ' Unlike the Long columns, this one is read through GetFieldShort, which takes no flag,
        ' and it has no flag overload; the result is a Short, limited to -32768 through 32767.
        Return GetFieldShort(Me(dtIMP_072.Aum_RidCoopFlagColumn), dtIMP_072.Aum_RidCoopFlagColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' SetField receives the Short as is; converting a wider value such as 40000 into this
        ' property raises an overflow before SetField is reached.
        SetField(Me(dtIMP_072.Aum_RidCoopFlagColumn), Value, dtIMP_072.Aum_RidCoopFlagColumn.ColumnName)
      End Set
    End Property
    '<summary>
    'Gets/sets the value of the Aum_RidSommaAlgCoop field
    '</summary>
    Public Overloads Property Aum_RidSommaAlgCoop() As Long
      Get
        ' Back to the Long pattern: Aum_RidSommaAlgCoopColumn read with the flag fixed at False.
        Return GetFieldlong(Me(dtIMP_072.Aum_RidSommaAlgCoopColumn), dtIMP_072.Aum_RidSommaAlgCoopColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.Aum_RidSommaAlgCoopColumn), Value, dtIMP_072.Aum_RidSommaAlgCoopColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property Aum_RidSommaAlgCoop(ByVal bolNegative As Boolean) As Long
      Get
        ' Forwards bolNegative for Aum_RidSommaAlgCoopColumn; it reads the same cell the setter
        ' above writes.
        Return GetFieldlong(Me(dtIMP_072.Aum_RidSommaAlgCoopColumn), dtIMP_072.Aum_RidSommaAlgCoopColumn.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the SterilCoopAum field
    '</summary>
    Public Overloads Property SterilCoopAum() As Long
      Get
        ' SterilCoopAumColumn read with flag False, matching SterilCoopAum(False).
        Return GetFieldlong(Me(dtIMP_072.SterilCoopAumColumn), dtIMP_072.SterilCoopAumColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.SterilCoopAumColumn), Value, dtIMP_072.SterilCoopAumColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property SterilCoopAum(ByVal bolNegative As Boolean) As Long
      Get
        ' Overload exposing the flag for SterilCoopAumColumn; read-only, so writes go through the
        ' property above.
        Return GetFieldlong(Me(dtIMP_072.SterilCoopAumColumn), dtIMP_072.SterilCoopAumColumn.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the DaAltAProspettoL field
    '</summary>
    Public Overloads Property DaAltAProspettoL() As Long
      Get
        ' DaAltAProspettoLColumn read with flag False through the same helper as the other Long
        ' columns.
        Return GetFieldlong(Me(dtIMP_072.DaAltAProspettoLColumn), dtIMP_072.DaAltAProspettoLColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.DaAltAProspettoLColumn), Value, dtIMP_072.DaAltAProspettoLColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property DaAltAProspettoL(ByVal bolNegative As Boolean) As Long
      Get
        ' Passes the caller's flag for DaAltAProspettoLColumn; with False it matches the
        ' parameterless getter.
        Return GetFieldlong(Me(dtIMP_072.DaAltAProspettoLColumn), dtIMP_072.DaAltAProspettoLColumn.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the VarAumCod01 field
    '</summary>
    Public Property VarAumCod01() As String
      Get
        ' String columns go through GetFieldString, which takes only the cell content and name, so
        ' none of the VarAumCod properties has a flag overload.
        Return GetFieldString(Me(dtIMP_072.VarAumCod01Column), dtIMP_072.VarAumCod01Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' A Nothing or empty string is passed to SetField as given; this property neither trims
        ' nor validates the code.
        SetField(Me(dtIMP_072.VarAumCod01Column), Value, dtIMP_072.VarAumCod01Column.ColumnName)
      End Set
    End Property
    '<summary>
    'Gets/sets the value of the VarAumVal01 field
    '</summary>
    Public Overloads Property VarAumVal01() As Long
      Get
        ' The flag is False here as in every Long getter; for a cell holding 1500, VarAumVal01 and
        ' VarAumVal01(False) make the identical GetFieldlong call and so return the same result.
        Return GetFieldlong(Me(dtIMP_072.VarAumVal01Column), dtIMP_072.VarAumVal01Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.VarAumVal01Column), Value, dtIMP_072.VarAumVal01Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VarAumVal01(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIMP_072.VarAumVal01Column), dtIMP_072.VarAumVal01Column.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the VarAumCod03 field
    '</summary>
    Public Property VarAumCod03() As String
      Get
        ' Read through GetFieldString like VarAumCod01, with no flag.
        Return GetFieldString(Me(dtIMP_072.VarAumCod03Column), dtIMP_072.VarAumCod03Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIMP_072.VarAumCod03Column), Value, dtIMP_072.VarAumCod03Column.ColumnName)
      End Set
    End Property
    '<summary>
    'Gets/sets the value of the VarAumVal03 field
    '</summary>
    Public Overloads Property VarAumVal03() As Long
      Get
        ' VarAumVal03Column read with flag False; the overload below supplies other flags.
        Return GetFieldlong(Me(dtIMP_072.VarAumVal03Column), dtIMP_072.VarAumVal03Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.VarAumVal03Column), Value, dtIMP_072.VarAumVal03Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VarAumVal03(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIMP_072.VarAumVal03Column), dtIMP_072.VarAumVal03Column.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the VarAumCod04 field
    '</summary>
    Public Property VarAumCod04() As String
      Get
        ' VarAumCod04Column read as a string through GetFieldString.
        Return GetFieldString(Me(dtIMP_072.VarAumCod04Column), dtIMP_072.VarAumCod04Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIMP_072.VarAumCod04Column), Value, dtIMP_072.VarAumCod04Column.ColumnName)
      End Set
    End Property
    '<summary>
    'Gets/sets the value of the VarAumVal04 field
    '</summary>
    Public Overloads Property VarAumVal04() As Long
      Get
        ' Parameterless getter for VarAumVal04Column, equivalent to VarAumVal04(False).
        Return GetFieldlong(Me(dtIMP_072.VarAumVal04Column), dtIMP_072.VarAumVal04Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.VarAumVal04Column), Value, dtIMP_072.VarAumVal04Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VarAumVal04(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIMP_072.VarAumVal04Column), dtIMP_072.VarAumVal04Column.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the VarAumCod05 field
    '</summary>
    Public Property VarAumCod05() As String
      Get
        ' VarAumCod05Column read through GetFieldString; the setter below writes it through
        ' SetField.
        Return GetFieldString(Me(dtIMP_072.VarAumCod05Column), dtIMP_072.VarAumCod05Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIMP_072.VarAumCod05Column), Value, dtIMP_072.VarAumCod05Column.ColumnName)
      End Set
    End Property
    '<summary>
    'Gets/sets the value of the VarAumVal05 field
    '</summary>
    Public Overloads Property VarAumVal05() As Long
      Get
        ' VarAumVal05Column read with flag False.
        Return GetFieldlong(Me(dtIMP_072.VarAumVal05Column), dtIMP_072.VarAumVal05Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.VarAumVal05Column), Value, dtIMP_072.VarAumVal05Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VarAumVal05(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIMP_072.VarAumVal05Column), dtIMP_072.VarAumVal05Column.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the VarAumCod06 field
    '</summary>
    Public Property VarAumCod06() As String
      Get
        ' VarAumCod06Column read through GetFieldString.
        Return GetFieldString(Me(dtIMP_072.VarAumCod06Column), dtIMP_072.VarAumCod06Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIMP_072.VarAumCod06Column), Value, dtIMP_072.VarAumCod06Column.ColumnName)
      End Set
    End Property
    '<summary>
    'Gets/sets the value of the VarAumVal06 field
    '</summary>
    Public Overloads Property VarAumVal06() As Long
      Get
        ' VarAumVal06Column read with flag False, matching VarAumVal06(False).
        Return GetFieldlong(Me(dtIMP_072.VarAumVal06Column), dtIMP_072.VarAumVal06Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.VarAumVal06Column), Value, dtIMP_072.VarAumVal06Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VarAumVal06(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIMP_072.VarAumVal06Column), dtIMP_072.VarAumVal06Column.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the VarAumCod07 field
    '</summary>
    Public Property VarAumCod07() As String
      Get
        ' VarAumCod07Column read through GetFieldString.
        Return GetFieldString(Me(dtIMP_072.VarAumCod07Column), dtIMP_072.VarAumCod07Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIMP_072.VarAumCod07Column), Value, dtIMP_072.VarAumCod07Column.ColumnName)
      End Set
    End Property
    '<summary>
    'Gets/sets the value of the VarAumVal07 field
    '</summary>
    Public Overloads Property VarAumVal07() As Long
      Get
        ' VarAumVal07Column read with flag False; the overload below shares its cell.
        Return GetFieldlong(Me(dtIMP_072.VarAumVal07Column), dtIMP_072.VarAumVal07Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dtIMP_072.VarAumVal07Column), Value, dtIMP_072.VarAumVal07Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VarAumVal07(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dtIMP_072.VarAumVal07Column), dtIMP_072.VarAumVal07Column.ColumnName, bolNegative)
      End Get
    End Property
    '<summary>
    'Gets/sets the value of the VarAumCod08 field
    '</summary>
    Public Property VarAumCod08() As String
      Get
        ' VarAumCod08Column read through GetFieldString.
        Return GetFieldString(Me(dtIMP_072.VarAumCod08Column), dtIMP_072.VarAumCod08Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIMP_072.VarAumCod08Column), Value, dtIMP_072.VarAumCod08Column.ColumnName)
      End Set
    End Property
    '<summary>
    'Gets/sets the value of the VarAumVal08 field
    '</summary>
    Public Overloads Property VarAumVal08() As Long
      Get
        ' VarAumVal08 has no flag overload, so from this class its column is read only with the
        ' flag at False.
        Return GetFieldlong(Me(dtIMP_072.VarAumVal08Column), dtIMP_072.VarAumVal08Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Writes VarAumVal08Column through SetField, the same write path every property in this
        ' class uses.
        SetField(Me(dtIMP_072.VarAumVal08Column), Value, dtIMP_072.VarAumVal08Column.ColumnName)
      End Set
    End Property
  End Class
End Class

' Adds typed accessors to the _740_019Row row class of the ds740_019 data set, so callers read and
' write cells of the dt740_019 table through named properties instead of DataColumn lookups. Each
' accessor takes its column object from dt740_019, indexes the row with it, and passes the raw
' cell plus that column's name to a helper inherited from DataRowBase. Reads go to GetFieldDec,
' GetFieldString or GetFieldInt, and writes go to SetField. For each decimal column, the
' read/write property hands False as the sign flag, while the read-only overload forwards the
' caller's bolNegative flag unchanged.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_019
 Inherits DataSetBase
#Region "Classi Tabelle"
 Partial Public Class _740_019Row
  Inherits DataRowBase
#Region "Proprietà"
  ''' <summary>
  ''' Read-only overload keyed by bolNegative: the flag is passed untouched to GetFieldDec as its
  ''' third argument, so whatever it changes in the returned decimal is decided by that helper.
  ''' Being ReadOnly, this form cannot be assigned; writes need a parameterless property.
  ''' </summary>
  Public ReadOnly Property I_SostLM46c2(ByVal bolNegative As Boolean) As Decimal
   Get
    ' Me(column) on a DataRow returns the row's default version of the cell. The same column
    ' object also supplies the name, so the cell and the name given to the helper always refer to
    ' the same field.
    Return GetFieldDec(Me(dt740_019.I_SostLM46c2Column), dt740_019.I_SostLM46c2Column.ColumnName, bolNegative)
   End Get
  End Property
  ''' <summary>
  ''' Parameterless read/write form. Its getter calls GetFieldDec with False, so reading
  ''' row.I_SostT39 gives the same result as row.I_SostT39(False).
  ''' </summary>
  Public Property I_SostT39() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_SostT39Column), dt740_019.I_SostT39Column.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    ' Writes go through the base-class SetField instead of assigning Me(column) directly, so every
    ' column shares one write path. The decimal is passed as given, and no sign flag exists on the
    ' write side.
    SetField(Me(dt740_019.I_SostT39Column), Value, dt740_019.I_SostT39Column.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Overload of the property above, chosen by argument count. I_SostT39(True) and I_SostT39 read
  ''' the same cell with the same name; they differ only in the True versus False handed to
  ''' GetFieldDec.
  ''' </summary>
  Public ReadOnly Property I_SostT39(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_SostT39Column), dt740_019.I_SostT39Column.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_SostT107_2() As Decimal
   Get
    ' Each getter and setter names its column twice, once for the cell and once for ColumnName.
    ' When copying this block for a new column, both references must be changed together, or the
    ' helper receives one column's value under another column's name.
    Return GetFieldDec(Me(dt740_019.I_SostT107_2Column), dt740_019.I_SostT107_2Column.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_SostT107_2Column), Value, dt740_019.I_SostT107_2Column.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_SostT107_2(ByVal bolNegative As Boolean) As Decimal
   Get
    ' Like every read-only overload here, this one adds no validation or caching of its own. It is
    ' a direct pass-through of cell, name and flag.
    Return GetFieldDec(Me(dt740_019.I_SostT107_2Column), dt740_019.I_SostT107_2Column.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_SostW8() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_SostW8Column), dt740_019.I_SostW8Column.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_SostW8Column), Value, dt740_019.I_SostW8Column.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_SostW8(ByVal bolNegative As Boolean) As Decimal
   Get
    ' Same pattern as the other decimal columns. I_SostW8 and I_SostW8_IAcc below are separate
    ' columns with separate column objects, not two views of one cell.
    Return GetFieldDec(Me(dt740_019.I_SostW8Column), dt740_019.I_SostW8Column.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_SostW8_IAcc() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_SostW8_IAccColumn), dt740_019.I_SostW8_IAccColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_SostW8_IAccColumn), Value, dt740_019.I_SostW8_IAccColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_SostW8_IAcc(ByVal bolNegative As Boolean) As Decimal
   Get
    ' Reads I_SostW8_IAccColumn, not I_SostW8Column. Editing the shared prefix of these names by
    ' search and replace would touch both properties.
    Return GetFieldDec(Me(dt740_019.I_SostW8_IAccColumn), dt740_019.I_SostW8_IAccColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_SostQ82() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_SostQ82Column), dt740_019.I_SostQ82Column.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_SostQ82Column), Value, dt740_019.I_SostQ82Column.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_SostQ82(ByVal bolNegative As Boolean) As Decimal
   Get
    ' The I_SostQ82 and I_SostQ98 pairs follow the same getter/setter/overload shape and differ
    ' only in the column object they use.
    Return GetFieldDec(Me(dt740_019.I_SostQ82Column), dt740_019.I_SostQ82Column.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_SostQ98() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_SostQ98Column), dt740_019.I_SostQ98Column.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_SostQ98Column), Value, dt740_019.I_SostQ98Column.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_SostQ98(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_SostQ98Column), dt740_019.I_SostQ98Column.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_ImpSosAdegIni() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpSosAdegIniColumn), dt740_019.I_ImpSosAdegIniColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    ' Assigning I_ImpSosAdegIni writes only this cell. No related column in this class is
    ' recomputed, so dependent values must be set by the caller.
    SetField(Me(dt740_019.I_ImpSosAdegIniColumn), Value, dt740_019.I_ImpSosAdegIniColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_ImpSosAdegIni(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpSosAdegIniColumn), dt740_019.I_ImpSosAdegIniColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_ImpAdegIniIrpef_I() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpAdegIniIrpef_IColumn), dt740_019.I_ImpAdegIniIrpef_IColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    ' The _I and _II suffixed pairs further down, such as I_ImpAdegIniIrpef_I and
    ' I_ImpAdegIniIrpef_II, map to distinct columns. Mixing them up reads or overwrites the wrong
    ' cell without any error from this code.
    SetField(Me(dt740_019.I_ImpAdegIniIrpef_IColumn), Value, dt740_019.I_ImpAdegIniIrpef_IColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_ImpAdegIniIrpef_I(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpAdegIniIrpef_IColumn), dt740_019.I_ImpAdegIniIrpef_IColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_ImpAdegIniOmesse_I() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpAdegIniOmesse_IColumn), dt740_019.I_ImpAdegIniOmesse_IColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    ' Name spelling is inconsistent, I_ImpAdegIniOmesse_I here against I_ImpAdegIniOmesseII below.
    ' Callers must use each property exactly as declared.
    SetField(Me(dt740_019.I_ImpAdegIniOmesse_IColumn), Value, dt740_019.I_ImpAdegIniOmesse_IColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_ImpAdegIniOmesse_I(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpAdegIniOmesse_IColumn), dt740_019.I_ImpAdegIniOmesse_IColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_Acc2RatConRifSpo() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_Acc2RatConRifSpoColumn), dt740_019.I_Acc2RatConRifSpoColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_Acc2RatConRifSpoColumn), Value, dt740_019.I_Acc2RatConRifSpoColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_Acc2RatConRifSpo(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_Acc2RatConRifSpoColumn), dt740_019.I_Acc2RatConRifSpoColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_IIAccRW8() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_IIAccRW8Column), dt740_019.I_IIAccRW8Column.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    ' Setter for I_IIAccRW8; like the other setters, it passes the column name so SetField can tie
    ' the write to the field.
    SetField(Me(dt740_019.I_IIAccRW8Column), Value, dt740_019.I_IIAccRW8Column.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_IIAccRW8(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_IIAccRW8Column), dt740_019.I_IIAccRW8Column.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_IIAccImpSosAdegIni() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_IIAccImpSosAdegIniColumn), dt740_019.I_IIAccImpSosAdegIniColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    ' I_IIAccImpSosAdegIni is a separate column from I_ImpSosAdegIni above, even though the two
    ' names overlap.
    SetField(Me(dt740_019.I_IIAccImpSosAdegIniColumn), Value, dt740_019.I_IIAccImpSosAdegIniColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_IIAccImpSosAdegIni(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_IIAccImpSosAdegIniColumn), dt740_019.I_IIAccImpSosAdegIniColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_ImpAdegIniIrpef_II() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpAdegIniIrpef_IIColumn), dt740_019.I_ImpAdegIniIrpef_IIColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_ImpAdegIniIrpef_IIColumn), Value, dt740_019.I_ImpAdegIniIrpef_IIColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_ImpAdegIniIrpef_II(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpAdegIniIrpef_IIColumn), dt740_019.I_ImpAdegIniIrpef_IIColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_ImpAdegIniOmesseII() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpAdegIniOmesseIIColumn), dt740_019.I_ImpAdegIniOmesseIIColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_ImpAdegIniOmesseIIColumn), Value, dt740_019.I_ImpAdegIniOmesseIIColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_ImpAdegIniOmesseII(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_ImpAdegIniOmesseIIColumn), dt740_019.I_ImpAdegIniOmesseIIColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_RC16_Comp() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_RC16_CompColumn), dt740_019.I_RC16_CompColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    ' Standard decimal write path, identical in form to the setters above.
    SetField(Me(dt740_019.I_RC16_CompColumn), Value, dt740_019.I_RC16_CompColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_RC16_Comp(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_RC16_CompColumn), dt740_019.I_RC16_CompColumn.ColumnName, bolNegative)
   End Get
  End Property
  ''' <summary>
  ''' MaggIrpefCPB and I_MaggIrpefCPB below are different columns, one without and one with the I_
  ''' prefix. The same holds for MaggAccImpSostCPB and I_MaggAccImpSostCPB. Each property is bound
  ''' only to its own column object.
  ''' </summary>
  Public Property MaggIrpefCPB() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.MaggIrpefCPBColumn), dt740_019.MaggIrpefCPBColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.MaggIrpefCPBColumn), Value, dt740_019.MaggIrpefCPBColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property MaggIrpefCPB(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.MaggIrpefCPBColumn), dt740_019.MaggIrpefCPBColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property MaggAccImpSostCPB() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.MaggAccImpSostCPBColumn), dt740_019.MaggAccImpSostCPBColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.MaggAccImpSostCPBColumn), Value, dt740_019.MaggAccImpSostCPBColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property MaggAccImpSostCPB(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.MaggAccImpSostCPBColumn), dt740_019.MaggAccImpSostCPBColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_MaggIrpefCPB() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_MaggIrpefCPBColumn), dt740_019.I_MaggIrpefCPBColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_MaggIrpefCPBColumn), Value, dt740_019.I_MaggIrpefCPBColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_MaggIrpefCPB(ByVal bolNegative As Boolean) As Decimal
   Get
    ' Read-only overload for the I_ prefixed counterpart. bolNegative is forwarded exactly as in
    ' the unprefixed version.
    Return GetFieldDec(Me(dt740_019.I_MaggIrpefCPBColumn), dt740_019.I_MaggIrpefCPBColumn.ColumnName, bolNegative)
   End Get
  End Property
  Public Property I_MaggAccImpSostCPB() As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_MaggAccImpSostCPBColumn), dt740_019.I_MaggAccImpSostCPBColumn.ColumnName, False)
   End Get
   Set(ByVal Value As Decimal)
    SetField(Me(dt740_019.I_MaggAccImpSostCPBColumn), Value, dt740_019.I_MaggAccImpSostCPBColumn.ColumnName)
   End Set
  End Property
  Public ReadOnly Property I_MaggAccImpSostCPB(ByVal bolNegative As Boolean) As Decimal
   Get
    Return GetFieldDec(Me(dt740_019.I_MaggAccImpSostCPBColumn), dt740_019.I_MaggAccImpSostCPBColumn.ColumnName, bolNegative)
   End Get
  End Property
  ''' <summary>
  ''' String column, read through GetFieldString with no sign flag. It has no read-only overload, so
  ''' there is only one way to read it.
  ''' </summary>
  Public Property Sys_NumArc() As String
   Get
    Return GetFieldString(Me(dt740_019.Sys_NumArcColumn), dt740_019.Sys_NumArcColumn.ColumnName)
   End Get
   Set(ByVal Value As String)
    SetField(Me(dt740_019.Sys_NumArcColumn), Value, dt740_019.Sys_NumArcColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Integer column, read through GetFieldInt and written through the same SetField used for
  ''' decimals and strings. The value's declared type selects which SetField overload is called.
  ''' </summary>
  Public Property Sys_Identity() As Integer
   Get
    Return GetFieldInt(Me(dt740_019.Sys_IdentityColumn), dt740_019.Sys_IdentityColumn.ColumnName)
   End Get
   Set(ByVal Value As Integer)
    SetField(Me(dt740_019.Sys_IdentityColumn), Value, dt740_019.Sys_IdentityColumn.ColumnName)
   End Set
  End Property
  ''' <summary>
  ''' Second integer column, handled the same way as Sys_Identity. Like Sys_NumArc and Sys_Identity,
  ''' it has no bolNegative variant.
  ''' </summary>
  Public Property Sys_NumDic() As Integer
   Get
    Return GetFieldInt(Me(dt740_019.Sys_NumDicColumn), dt740_019.Sys_NumDicColumn.ColumnName)
   End Get
   Set(ByVal Value As Integer)
    SetField(Me(dt740_019.Sys_NumDicColumn), Value, dt740_019.Sys_NumDicColumn.ColumnName)
   End Set
  End Property
#End Region
 End Class
#End Region
End Class

' Exposes the cells of one row of a typed data set as strongly typed properties, one per column of
' the dt740_236 table. Each getter reads the raw cell through the row's DataColumn indexer and
' passes it, with the column's name, to a base-class helper picked by the property type:
' GetFieldlong, GetFieldDec, GetFieldShort or GetFieldstring. Each setter passes the current cell,
' the new value and the name to SetField. Every Long and Decimal property here also has a
' read-only overload whose Boolean argument is forwarded unchanged to the same helper. Properties
' come in N5_, N6_ and N7_ groups that repeat one field layout in the same order and with the same
' types.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_236
       Inherits DataSetBase
       Partial Public Class _740_236Row
           Inherits DataRowBase


           ''' <summary>
           ''' The N5_ properties here cover SpeseMan, SpeMan, QuoReMagQuoCan, OpzCedoSecca and
           ''' CanoneStab. They match the last five N6_ properties below in order and in type.
           ''' </summary>
           Public Property N5_SpeseMan() As Long
               Get
                   ' Me(column) returns the cell as Object, which is DBNull.Value for an unset
                   ' field. Conversion to Long is left entirely to GetFieldlong, so this getter
                   ' adds no null or range handling of its own.
                   Return Me.GetFieldlong(Me(dt740_236.N5_SpeseManColumn), dt740_236.N5_SpeseManColumn.ColumnName)
               End Get
               Set
                   ' Writes go through SetField rather than assigning Me(column) directly, so
                   ' whatever the base class does with the old value, the new value and the name
                   ' applies to every column alike. The getter, the setter and the overload must
                   ' all name the same column object, or reads and writes would reach different
                   ' cells.
                   Me.SetField(Me(dt740_236.N5_SpeseManColumn), value, dt740_236.N5_SpeseManColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' The property is overloaded by parameter. row.N5_SpeseMan(True) or
           ''' row.N5_SpeseMan(False) reaches this read-only form, while row.N5_SpeseMan with no
           ''' argument selects the read/write property above. The Boolean is not interpreted here;
           ''' it is only handed on as GetFieldlong's third argument.
           ''' </summary>
           Public ReadOnly Property N5_SpeseMan(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N5_SpeseManColumn), dt740_236.N5_SpeseManColumn.ColumnName, bolNegative)
               End Get
           End Property

           ''' <summary>
           ''' N5_SpeMan and N5_SpeseMan are separate columns with identical Long handling, so a
           ''' value set through one is not seen through the other.
           ''' </summary>
           Public Property N5_SpeMan() As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N5_SpeManColumn), dt740_236.N5_SpeManColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N5_SpeManColumn), value, dt740_236.N5_SpeManColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property N5_SpeMan(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N5_SpeManColumn), dt740_236.N5_SpeManColumn.ColumnName, bolNegative)
               End Get
           End Property

           ''' <summary>
           ''' String properties use GetFieldstring and get no Boolean overload, and the same holds
           ''' for every String property in this class.
           ''' </summary>
           Public Property N5_QuoReMagQuoCan() As String
               Get
                   Return Me.GetFieldstring(Me(dt740_236.N5_QuoReMagQuoCanColumn), dt740_236.N5_QuoReMagQuoCanColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N5_QuoReMagQuoCanColumn), value, dt740_236.N5_QuoReMagQuoCanColumn.ColumnName)
               End Set
           End Property

           Public Property N5_OpzCedoSecca() As String
               Get
                   Return Me.GetFieldstring(Me(dt740_236.N5_OpzCedoSeccaColumn), dt740_236.N5_OpzCedoSeccaColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N5_OpzCedoSeccaColumn), value, dt740_236.N5_OpzCedoSeccaColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' Decimal columns pair GetFieldDec with the same SetField used for other types, so the
           ''' Decimal value reaches the cell without any conversion in this class.
           ''' </summary>
           Public Property N5_CanoneStab() As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N5_CanoneStabColumn), dt740_236.N5_CanoneStabColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N5_CanoneStabColumn), value, dt740_236.N5_CanoneStabColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' This works like the Long overloads, but the Boolean reaches GetFieldDec instead.
           ''' </summary>
           Public ReadOnly Property N5_CanoneStab(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N5_CanoneStabColumn), dt740_236.N5_CanoneStabColumn.ColumnName, bolNegative)
               End Get
           End Property

           ''' <summary>
           ''' The N6_ group runs from FabbPrec to CanoneStab: eighteen read/write properties. Only
           ''' the Long and Decimal ones get a read-only Boolean overload.
           ''' </summary>
           Public Property N6_FabbPrec() As String
               Get
                   Return Me.GetFieldstring(Me(dt740_236.N6_FabbPrecColumn), dt740_236.N6_FabbPrecColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_FabbPrecColumn), value, dt740_236.N6_FabbPrecColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' RendCat is Decimal while the neighbouring RendRiv is Long, so copying one into the
           ''' other needs a conversion. VB's Decimal-to-Long conversion rounds half to even: 2.5
           ''' becomes 2 and 3.5 becomes 4, so a fractional RendCat does not survive the trip
           ''' unchanged.
           ''' </summary>
           Public Property N6_RendCat() As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N6_RendCatColumn), dt740_236.N6_RendCatColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_RendCatColumn), value, dt740_236.N6_RendCatColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property N6_RendCat(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N6_RendCatColumn), dt740_236.N6_RendCatColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property N6_RendRiv() As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N6_RendRivColumn), dt740_236.N6_RendRivColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_RendRivColumn), value, dt740_236.N6_RendRivColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property N6_RendRiv(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N6_RendRivColumn), dt740_236.N6_RendRivColumn.ColumnName, bolNegative)
               End Get
           End Property

           ''' <summary>
           ''' Short columns go through GetFieldShort and have no Boolean overload. Because the
           ''' property is Short, an Integer such as 40000 fails with an overflow when the caller
           ''' converts it, before SetField is ever reached; only -32768 to 32767 can be written.
           ''' </summary>
           Public Property N6_Utilizzo() As Short
               Get
                   Return Me.GetFieldShort(Me(dt740_236.N6_UtilizzoColumn), dt740_236.N6_UtilizzoColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_UtilizzoColumn), value, dt740_236.N6_UtilizzoColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' N6_Giorni follows the same Short rules as N6_Utilizzo, with its own column, so the
           ''' two never share a value.
           ''' </summary>
           Public Property N6_Giorni() As Short
               Get
                   Return Me.GetFieldShort(Me(dt740_236.N6_GiorniColumn), dt740_236.N6_GiorniColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_GiorniColumn), value, dt740_236.N6_GiorniColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' QuotaPos is Decimal, so a value such as 33.33 keeps its digits. A Short or Long
           ''' column in this group would lose them.
           ''' </summary>
           Public Property N6_QuotaPos() As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N6_QuotaPosColumn), dt740_236.N6_QuotaPosColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_QuotaPosColumn), value, dt740_236.N6_QuotaPosColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property N6_QuotaPos(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N6_QuotaPosColumn), dt740_236.N6_QuotaPosColumn.ColumnName, bolNegative)
               End Get
           End Property

           ''' <summary>
           ''' N6_CalcRid is Short, so it gets no Boolean overload.
           ''' </summary>
           Public Property N6_CalcRid() As Short
               Get
                   Return Me.GetFieldShort(Me(dt740_236.N6_CalcRidColumn), dt740_236.N6_CalcRidColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_CalcRidColumn), value, dt740_236.N6_CalcRidColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' N6_Canone and N6_CanoneStab further down are distinct Decimal columns. Each has its
           ''' own getter, setter and overload, so editing one pair leaves the other untouched.
           ''' </summary>
           Public Property N6_Canone() As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N6_CanoneColumn), dt740_236.N6_CanoneColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_CanoneColumn), value, dt740_236.N6_CanoneColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property N6_Canone(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N6_CanoneColumn), dt740_236.N6_CanoneColumn.ColumnName, bolNegative)
               End Get
           End Property

           ''' <summary>
           ''' RedEff is Long, unlike the Decimal RendCat, so any fractional amount is dropped when
           ''' it is converted into this property.
           ''' </summary>
           Public Property N6_RedEff() As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N6_RedEffColumn), dt740_236.N6_RedEffColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_RedEffColumn), value, dt740_236.N6_RedEffColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property N6_RedEff(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N6_RedEffColumn), dt740_236.N6_RedEffColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property N6_CasiPar() As Short
               Get
                   Return Me.GetFieldShort(Me(dt740_236.N6_CasiParColumn), dt740_236.N6_CasiParColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_CasiParColumn), value, dt740_236.N6_CasiParColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' N6_EseImu is Short and is read through GetFieldShort like the other Short flags in
           ''' this group.
           ''' </summary>
           Public Property N6_EseImu() As Short
               Get
                   Return Me.GetFieldShort(Me(dt740_236.N6_EseImuColumn), dt740_236.N6_EseImuColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_EseImuColumn), value, dt740_236.N6_EseImuColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' N6_CedoSecca and N6_OpzCedoSecca are separate String columns read by the same helper,
           ''' so setting one does not change the other.
           ''' </summary>
           Public Property N6_CedoSecca() As String
               Get
                   Return Me.GetFieldstring(Me(dt740_236.N6_CedoSeccaColumn), dt740_236.N6_CedoSeccaColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_CedoSeccaColumn), value, dt740_236.N6_CedoSeccaColumn.ColumnName)
               End Set
           End Property

           Public Property N6_AltriDati() As Short
               Get
                   Return Me.GetFieldShort(Me(dt740_236.N6_AltriDatiColumn), dt740_236.N6_AltriDatiColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_AltriDatiColumn), value, dt740_236.N6_AltriDatiColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' N6_SpeseMan and N6_SpeMan repeat the N5_ pair: two Long columns, each with its own
           ''' Boolean overload.
           ''' </summary>
           Public Property N6_SpeseMan() As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N6_SpeseManColumn), dt740_236.N6_SpeseManColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_SpeseManColumn), value, dt740_236.N6_SpeseManColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property N6_SpeseMan(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N6_SpeseManColumn), dt740_236.N6_SpeseManColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property N6_SpeMan() As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N6_SpeManColumn), dt740_236.N6_SpeManColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_SpeManColumn), value, dt740_236.N6_SpeManColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' The flag passes through to GetFieldlong exactly as in the N5_ overloads, so any
           ''' change to how the Boolean is handled belongs in the base class, not here.
           ''' </summary>
           Public ReadOnly Property N6_SpeMan(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N6_SpeManColumn), dt740_236.N6_SpeManColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property N6_QuoReMagQuoCan() As String
               Get
                   Return Me.GetFieldstring(Me(dt740_236.N6_QuoReMagQuoCanColumn), dt740_236.N6_QuoReMagQuoCanColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_QuoReMagQuoCanColumn), value, dt740_236.N6_QuoReMagQuoCanColumn.ColumnName)
               End Set
           End Property

           Public Property N6_OpzCedoSecca() As String
               Get
                   Return Me.GetFieldstring(Me(dt740_236.N6_OpzCedoSeccaColumn), dt740_236.N6_OpzCedoSeccaColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_OpzCedoSeccaColumn), value, dt740_236.N6_OpzCedoSeccaColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' N6_CanoneStab is the last property of the N6_ layout. The next property starts the
           ''' N7_ group.
           ''' </summary>
           Public Property N6_CanoneStab() As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N6_CanoneStabColumn), dt740_236.N6_CanoneStabColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N6_CanoneStabColumn), value, dt740_236.N6_CanoneStabColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property N6_CanoneStab(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N6_CanoneStabColumn), dt740_236.N6_CanoneStabColumn.ColumnName, bolNegative)
               End Get
           End Property

           ''' <summary>
           ''' The N7_ group repeats the N6_ layout from its start, with the same types: FabbPrec
           ''' String, RendCat Decimal, RendRiv Long and Utilizzo Short.
           ''' </summary>
           Public Property N7_FabbPrec() As String
               Get
                   Return Me.GetFieldstring(Me(dt740_236.N7_FabbPrecColumn), dt740_236.N7_FabbPrecColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N7_FabbPrecColumn), value, dt740_236.N7_FabbPrecColumn.ColumnName)
               End Set
           End Property

           Public Property N7_RendCat() As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N7_RendCatColumn), dt740_236.N7_RendCatColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N7_RendCatColumn), value, dt740_236.N7_RendCatColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' This read-only overload mirrors N6_RendCat(bolNegative) and differs only in the
           ''' column it reads.
           ''' </summary>
           Public ReadOnly Property N7_RendCat(ByVal bolNegative As Boolean) As Decimal
               Get
                   Return Me.GetFieldDec(Me(dt740_236.N7_RendCatColumn), dt740_236.N7_RendCatColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property N7_RendRiv() As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N7_RendRivColumn), dt740_236.N7_RendRivColumn.ColumnName)
               End Get
               Set
                   Me.SetField(Me(dt740_236.N7_RendRivColumn), value, dt740_236.N7_RendRivColumn.ColumnName)
               End Set
           End Property

           ''' <summary>
           ''' The Boolean is forwarded exactly as in the N5_ and N6_ Long overloads.
           ''' </summary>
           Public ReadOnly Property N7_RendRiv(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(dt740_236.N7_RendRivColumn), dt740_236.N7_RendRivColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property N7_Utilizzo() As Short
               Get
                   Return Me.GetFieldShort(Me(dt740_236.N7_UtilizzoColumn), dt740_236.N7_UtilizzoColumn.ColumnName)
               End Get
               Set
                   ' No property in this class validates before SetField, so any range or null
                   ' rule for a column has to be enforced by the base class or by the caller.
                   Me.SetField(Me(dt740_236.N7_UtilizzoColumn), value, dt740_236.N7_UtilizzoColumn.ColumnName)
               End Set
           End Property


       End Class

   End Class

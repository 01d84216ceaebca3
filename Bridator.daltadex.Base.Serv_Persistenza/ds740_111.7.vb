' Exposes the columns of one table row as typed properties, so callers read and write fields by
' name rather than through Object values. Each getter looks up the column object on the row's
' table reference dt740_111, reads the row's value for that column through the default indexer,
' and hands it with the column name to a typed helper (GetFieldDec, GetFieldShort, GetFieldlong or
' GetFieldString) whose result is returned. Each setter passes the same column value, the new
' value and the column name to SetField, so every write in this class goes through that one
' method. The Decimal and Long columns also get a read-only overload taking bolNegative, which
' forwards that flag where the plain getter passes False. No state is kept here beyond the row
' itself.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_111
    Inherits DataSetBase
	
    Partial Public Class _740_111Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		#Region "Public Properties"
#Region " N3_QuotaPer "
        ''' <summary>
        ''' The plain getter hard-codes False as the helper's third argument, so reads through this
        ''' form get the helper's handling for False. Use the bolNegative overload to choose the
        ''' flag per call.
        ''' </summary>
        Public Property [N3_QuotaPer]() As Decimal
            Get
                ' Converting the raw column value to Decimal is done entirely by GetFieldDec. This
                ' property adds no default, rounding or range check of its own.
                Return GetFieldDec(Me(Me.dt740_111.N3_QuotaPerColumn), dt740_111.N3_QuotaPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The property does no validation or scaling before the write. Any rule on the
                ' stored value must come from SetField or from the column definition.
                SetField(Me(Me.dt740_111.N3_QuotaPerColumn), value, dt740_111.N3_QuotaPerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows properties to be overloaded by parameter list, so this read-only form shares
        ''' its name with the read/write property above and is called as row.N3_QuotaPer(True). It
        ''' has no setter, so assignment must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property [N3_QuotaPer](ByVal bolNegative As Boolean) As Decimal
            Get
                ' Matches the plain getter except that the caller's flag is forwarded, so
                ' N3_QuotaPer(False) returns the same as N3_QuotaPer.
                Return GetFieldDec(Me(Me.dt740_111.N3_QuotaPerColumn), dt740_111.N3_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_GGPer "
        ''' <summary>
        ''' Unlike the Decimal and Long properties around it, this Short column has no bolNegative
        ''' overload, so this class offers no way to pass that flag for it.
        ''' </summary>
        Public Property [N3_GGPer]() As Short
            Get
                ' GetFieldShort takes only the value and the column name, with no flag argument.
                Return GetFieldShort(Me(Me.dt740_111.N3_GGPerColumn), dt740_111.N3_GGPerColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' With Option Strict Off, an Integer argument narrows to Short implicitly at the
                ' call. With overflow checks on, assigning 40000 throws OverflowException before
                ' SetField is reached, because Short tops out at 32767.
                SetField(Me(Me.dt740_111.N3_GGPerColumn), value, dt740_111.N3_GGPerColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N3_QuoImp "
        ''' <summary>
        ''' From here through N3_ImpContrEst, each Long column has the same shape: a read/write
        ''' property whose getter passes False to GetFieldlong, plus a read-only overload that
        ''' forwards bolNegative.
        ''' </summary>
        Public Property [N3_QuoImp]() As Long
            Get
                ' The helper is spelled GetFieldlong. VB identifiers are case-insensitive, so the
                ' lowercase l makes no difference to which member is bound.
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoImpColumn), dt740_111.N3_QuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Under Option Strict Off, a Decimal assigned here is converted to Long with
                ' banker's rounding before SetField sees it: 12.6 becomes 13, 12.5 becomes 12, and
                ' 13.5 becomes 14.
                SetField(Me(Me.dt740_111.N3_QuoImpColumn), value, dt740_111.N3_QuoImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only, so callers can choose the flag on reads but must write through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property [N3_QuoImp](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoImpColumn), dt740_111.N3_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_ReddEseZFU "
        Public Property [N3_ReddEseZFU]() As Long
            Get
                ' Same read path as the other Long getters. Only the column object changes.
                Return GetFieldlong(Me(Me.dt740_111.N3_ReddEseZFUColumn), dt740_111.N3_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_ReddEseZFUColumn), value, dt740_111.N3_ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_ReddEseZFU](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_ReddEseZFUColumn), dt740_111.N3_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_QuoRit "
        Public Property [N3_QuoRit]() As Long
            Get
                ' Each getter resolves its column object on every call rather than caching it, so
                ' each read reflects the row's current table reference.
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoRitColumn), dt740_111.N3_QuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_QuoRitColumn), value, dt740_111.N3_QuoRitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_QuoRit](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoRitColumn), dt740_111.N3_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_QuoCre "
        Public Property [N3_QuoCre]() As Long
            Get
                ' Reads only this one column. There is no cross-check against any other amount in
                ' the row.
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoCreColumn), dt740_111.N3_QuoCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_QuoCreColumn), value, dt740_111.N3_QuoCreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_QuoCre](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoCreColumn), dt740_111.N3_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_UtiCreLim "
        Public Property [N3_UtiCreLim]() As Long
            Get
                ' The value comes straight from GetFieldlong. No upper or lower bound is applied
                ' here.
                Return GetFieldlong(Me(Me.dt740_111.N3_UtiCreLimColumn), dt740_111.N3_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_UtiCreLimColumn), value, dt740_111.N3_UtiCreLimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_UtiCreLim](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_UtiCreLimColumn), dt740_111.N3_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_EccImp "
        Public Property [N3_EccImp]() As Long
            Get
                ' The conversion and any handling of an empty column are entirely up to
                ' GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_111.N3_EccImpColumn), dt740_111.N3_EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_EccImpColumn), value, dt740_111.N3_EccImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_EccImp](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_EccImpColumn), dt740_111.N3_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_AccVers "
        ''' <summary>
        ''' A setter writes only its own column. Nothing here recomputes other columns from this
        ''' one.
        ''' </summary>
        Public Property [N3_AccVers]() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_AccVersColumn), dt740_111.N3_AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_AccVersColumn), value, dt740_111.N3_AccVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_AccVers](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_AccVersColumn), dt740_111.N3_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_QuoImp_Ires "
        ''' <summary>
        ''' N3_QuoImp_Ires and N3_QuoImp are separate columns with separate accessors. Setting one
        ''' leaves the other unchanged, so keeping them in step is the caller's job.
        ''' </summary>
        Public Property [N3_QuoImp_Ires]() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoImp_IresColumn), dt740_111.N3_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_QuoImp_IresColumn), value, dt740_111.N3_QuoImp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_QuoImp_Ires](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoImp_IresColumn), dt740_111.N3_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_QuoMin "
        ''' <summary>
        ''' Same Long pattern. The overload below forwards the caller's flag instead of False.
        ''' </summary>
        Public Property [N3_QuoMin]() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoMinColumn), dt740_111.N3_QuoMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_QuoMinColumn), value, dt740_111.N3_QuoMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_QuoMin](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoMinColumn), dt740_111.N3_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_QuoMin_Ires "
        ''' <summary>
        ''' Like N3_QuoImp_Ires, this column is independent of N3_QuoMin. Writing either one leaves
        ''' the other untouched.
        ''' </summary>
        Public Property [N3_QuoMin_Ires]() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoMin_IresColumn), dt740_111.N3_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_QuoMin_IresColumn), value, dt740_111.N3_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_QuoMin_Ires](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_QuoMin_IresColumn), dt740_111.N3_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_DiCuiNoUti "
        ''' <summary>
        ''' A value assigned here is not checked against any other column before SetField stores it.
        ''' </summary>
        Public Property [N3_DiCuiNoUti]() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_DiCuiNoUtiColumn), dt740_111.N3_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_DiCuiNoUtiColumn), value, dt740_111.N3_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_DiCuiNoUti](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_DiCuiNoUtiColumn), dt740_111.N3_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_ACE "
        ''' <summary>
        ''' Same read/write pair as the other Long columns, with no extra logic.
        ''' </summary>
        Public Property [N3_ACE]() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_ACEColumn), dt740_111.N3_ACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_ACEColumn), value, dt740_111.N3_ACEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_ACE](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_ACEColumn), dt740_111.N3_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_ImpContrEst "
        ''' <summary>
        ''' Last Long column. The properties after it are Strings with no flag overload.
        ''' </summary>
        Public Property [N3_ImpContrEst]() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_ImpContrEstColumn), dt740_111.N3_ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.N3_ImpContrEstColumn), value, dt740_111.N3_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [N3_ImpContrEst](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N3_ImpContrEstColumn), dt740_111.N3_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N4_CodAna "
        ''' <summary>
        ''' String columns go through GetFieldString, which takes no flag. The setter passes the
        ''' string as given, so trimming, length limits and Nothing handling are left to SetField or
        ''' the column.
        ''' </summary>
        Public Property [N4_CodAna]() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N4_CodAnaColumn), dt740_111.N4_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_CodAnaColumn), value, dt740_111.N4_CodAnaColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_DatVarAna "
        ''' <summary>
        ''' The column is typed String rather than Date, so this class does no parsing or format
        ''' check. Callers must write and read text in whatever format the column expects.
        ''' </summary>
        Public Property [N4_DatVarAna]() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N4_DatVarAnaColumn), dt740_111.N4_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_DatVarAnaColumn), value, dt740_111.N4_DatVarAnaColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_OraVarAna "
        ''' <summary>
        ''' Also a String rather than a time type, so an ill-formed value passes through this
        ''' property unchanged.
        ''' </summary>
        Public Property [N4_OraVarAna]() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N4_OraVarAnaColumn), dt740_111.N4_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_OraVarAnaColumn), value, dt740_111.N4_OraVarAnaColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_DatVarCar "
        ''' <summary>
        ''' N4_DatVarCar and N4_OraVarCar are separate columns, each written only by its own setter.
        ''' Updating one without the other leaves them out of step.
        ''' </summary>
        Public Property [N4_DatVarCar]() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N4_DatVarCarColumn), dt740_111.N4_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_DatVarCarColumn), value, dt740_111.N4_DatVarCarColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_OraVarCar "
        ''' <summary>
        ''' No format is enforced here. The text is stored and returned as SetField and
        ''' GetFieldString handle it.
        ''' </summary>
        Public Property [N4_OraVarCar]() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N4_OraVarCarColumn), dt740_111.N4_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_OraVarCarColumn), value, dt740_111.N4_OraVarCarColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_CodFis "
        Public Property [N4_CodFis]() As String
            Get
                ' The value is returned as stored. Any length or character-set check is absent
                ' from this accessor.
                Return GetFieldString(Me(Me.dt740_111.N4_CodFisColumn), dt740_111.N4_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_CodFisColumn), value, dt740_111.N4_CodFisColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_Cognome "
        Public Property [N4_Cognome]() As String
            Get
                ' Text goes to and from the column unchanged by this property. Case and whitespace
                ' are whatever SetField and GetFieldString make of them.
                Return GetFieldString(Me(Me.dt740_111.N4_CognomeColumn), dt740_111.N4_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_CognomeColumn), value, dt740_111.N4_CognomeColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_Nome "
        Public Property [N4_Nome]() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N4_NomeColumn), dt740_111.N4_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_NomeColumn), value, dt740_111.N4_NomeColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_Telefono "
        ''' <summary>
        ''' Held as String, so a value such as "0123" keeps its leading zero, which a numeric column
        ''' would drop and turn into 123.
        ''' </summary>
        Public Property [N4_Telefono]() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N4_TelefonoColumn), dt740_111.N4_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_TelefonoColumn), value, dt740_111.N4_TelefonoColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_CodComN "
        ''' <summary>
        ''' Same string pattern. Any relation to N4_ComNas and N4_ProNas is not enforced here.
        ''' </summary>
        Public Property [N4_CodComN]() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N4_CodComNColumn), dt740_111.N4_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_CodComNColumn), value, dt740_111.N4_CodComNColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_ComNas "
        Public Property [N4_ComNas]() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N4_ComNasColumn), dt740_111.N4_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_ComNasColumn), value, dt740_111.N4_ComNasColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N4_ProNas "
        Public Property [N4_ProNas]() As String
            Get
                ' Last property of the row. Like the other String columns, it has no bolNegative
                ' overload.
                Return GetFieldString(Me(Me.dt740_111.N4_ProNasColumn), dt740_111.N4_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.N4_ProNasColumn), value, dt740_111.N4_ProNasColumn.ColumnName)
            End Set
        End Property
#End Region
        #End Region
    End Class
End Class

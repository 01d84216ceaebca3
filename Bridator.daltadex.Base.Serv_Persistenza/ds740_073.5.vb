' Gives typed access to the cells of one row of dt740_073 inside the dataset ds740_073. Each
' getter fetches the row's cell through the indexer with a column object of dt740_073 and hands
' that cell, together with the column's name, to a typed reader of DataRowBase. Each setter passes
' the cell, the new value and the column name to SetField. N6_Sesso is the only property that
' filters a value before storing it. Every Decimal and Long column also gets a read-only overload
' that takes bolNegative; the plain getter forwards False to the same reader.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

Partial Public Class ds740_073
    Inherits DataSetBase

    '   <summary>
    '   Represents strongly named _740_073 DataRow class.
    '   </summary>
    Partial Public Class _740_073Row
        Inherits DataRowBase

        ''' <summary>
        ''' N6_DatNas is typed String, so the setter stores any text as given; this property does no
        ''' date parsing or format check.
        ''' </summary>
        Public Property N6_DatNas() As String
            Get
                ' Me(column) fetches this row's raw cell by column object, and GetFieldString
                ' receives both that cell and the column's name; every string getter below follows
                ' the same pattern.
                Return GetFieldString(Me(dt740_073.N6_DatNasColumn), dt740_073.N6_DatNasColumn.ColumnName)
            End Get
            Set
                ' SetField always receives the current cell first, then the new value, then the
                ' column name, and every setter in this class keeps that order.
                SetField(Me(dt740_073.N6_DatNasColumn), value, dt740_073.N6_DatNasColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the only setter in the class that checks its input before calling SetField, so
        ''' new validated string columns would copy this shape.
        ''' </summary>
        Public Property N6_Sesso() As String
            Get
                ' The getter does not check the value, so a value that reached the cell without
                ' passing through this setter is returned even if it is outside the list.
                Return GetFieldString(Me(dt740_073.N6_SessoColumn), dt740_073.N6_SessoColumn.ColumnName)
            End Get
            Set
                ' The check matches the value against each whole item of the list, so only a
                ' blank, M or F passes and a fragment such as "|" or "M|F" is refused; "" and
                ' Nothing skip the check and are stored.
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    ' A refused value raises a modal message naming the value and the column,
                    ' which blocks the caller until the user closes it; no exception is thrown, so
                    ' calling code can detect the refusal only by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N6_Sesso della tabella 740_073", value.ToString()))
                    ' Leaving here skips SetField, so the cell keeps its old content; for example,
                    ' assigning "X" when "M" is stored leaves "M".
                    Exit Property
                End If
                ' A single blank passes the list check and reaches this call as a blank; nothing
                ' here trims it or turns it into an empty value.
                SetField(Me(dt740_073.N6_SessoColumn), value, dt740_073.N6_SessoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' N6_CodComR through N6_CapRes and N6_CodComD through N6_CapDom form two parallel groups
        ''' of the same shape, with plain string getters and setters that perform no checks.
        ''' </summary>
        Public Property N6_CodComR() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_CodComRColumn), dt740_073.N6_CodComRColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_CodComRColumn), value, dt740_073.N6_CodComRColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ComRes() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_ComResColumn), dt740_073.N6_ComResColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_ComResColumn), value, dt740_073.N6_ComResColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ProRes() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_ProResColumn), dt740_073.N6_ProResColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_ProResColumn), value, dt740_073.N6_ProResColumn.ColumnName)
            End Set
        End Property
        Public Property N6_IndRes() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_IndResColumn), dt740_073.N6_IndResColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_IndResColumn), value, dt740_073.N6_IndResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value stays a String in this property, so no numeric conversion takes place on read
        ''' or write.
        ''' </summary>
        Public Property N6_CapRes() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_CapResColumn), dt740_073.N6_CapResColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_CapResColumn), value, dt740_073.N6_CapResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This group repeats the previous five properties against separate columns, so writing one
        ''' group never changes the other.
        ''' </summary>
        Public Property N6_CodComD() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_CodComDColumn), dt740_073.N6_CodComDColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_CodComDColumn), value, dt740_073.N6_CodComDColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ComDom() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_ComDomColumn), dt740_073.N6_ComDomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_ComDomColumn), value, dt740_073.N6_ComDomColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ProDom() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_ProDomColumn), dt740_073.N6_ProDomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_ProDomColumn), value, dt740_073.N6_ProDomColumn.ColumnName)
            End Set
        End Property
        Public Property N6_IndDom() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_IndDomColumn), dt740_073.N6_IndDomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_IndDomColumn), value, dt740_073.N6_IndDomColumn.ColumnName)
            End Set
        End Property
        Public Property N6_CapDom() As String
            Get
                Return GetFieldString(Me(dt740_073.N6_CapDomColumn), dt740_073.N6_CapDomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_CapDomColumn), value, dt740_073.N6_CapDomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read/write N6_Quota is Decimal and always reads with bolNegative set to False.
        ''' </summary>
        Public Property N6_Quota() As Decimal
            Get
                Return GetFieldDec(Me(dt740_073.N6_QuotaColumn), dt740_073.N6_QuotaColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_QuotaColumn), value, dt740_073.N6_QuotaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic lets this read-only property share the name because its parameter list
        ''' differs. row.N6_Quota resolves to the read/write version and does exactly what
        ''' row.N6_Quota(False) does, while row.N6_Quota(True) changes only the flag given to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property N6_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_073.N6_QuotaColumn), dt740_073.N6_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Decimal pattern as N6_Quota; for example, assigning 12.5D hands 12.5 to SetField
        ''' unchanged, with no rounding done in this property.
        ''' </summary>
        Public Property N6_QuotaPer() As Decimal
            Get
                Return GetFieldDec(Me(dt740_073.N6_QuotaPerColumn), dt740_073.N6_QuotaPerColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_QuotaPerColumn), value, dt740_073.N6_QuotaPerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell as the read/write N6_QuotaPer and differs only in forwarding the
        ''' caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property N6_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_073.N6_QuotaPerColumn), dt740_073.N6_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N6_GGPer is Int16 and is read through GetFieldShort, which takes no bolNegative
        ''' argument, so it is the only numeric column here without a flag overload.
        ''' </summary>
        Public Property N6_GGPer() As Int16
            Get
                Return GetFieldShort(Me(dt740_073.N6_GGPerColumn), dt740_073.N6_GGPerColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_073.N6_GGPerColumn), value, dt740_073.N6_GGPerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' From here on every numeric column is Long, read through GetFieldlong with False and
        ''' paired with a read-only overload that forwards the caller's flag.
        ''' </summary>
        Public Property N6_QuoImp() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoImpColumn), dt740_073.N6_QuoImpColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_QuoImpColumn), value, dt740_073.N6_QuoImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' row.N6_QuoImp and row.N6_QuoImp(False) make the identical GetFieldlong call, so they
        ''' cannot return different results.
        ''' </summary>
        Public ReadOnly Property N6_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoImpColumn), dt740_073.N6_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pattern; assigning 0 passes 0 to SetField like any other value, with no
        ''' special case in the property.
        ''' </summary>
        Public Property N6_ReddEseZFU() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_ReddEseZFUColumn), dt740_073.N6_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_ReddEseZFUColumn), value, dt740_073.N6_ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_ReddEseZFUColumn), dt740_073.N6_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter stores the Long exactly as given, including negative numbers; any handling of
        ''' sign happens only on read, through bolNegative.
        ''' </summary>
        Public Property N6_QuoRit() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoRitColumn), dt740_073.N6_QuoRitColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_QuoRitColumn), value, dt740_073.N6_QuoRitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoRitColumn), dt740_073.N6_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the Long pattern unchanged; only the column object differs from its neighbours.
        ''' </summary>
        Public Property N6_QuoCre() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoCreColumn), dt740_073.N6_QuoCreColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_QuoCreColumn), value, dt740_073.N6_QuoCreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoCreColumn), dt740_073.N6_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and its overload read the same N6_UtiCreLimColumn cell, so a value written by
        ''' the setter is visible through both.
        ''' </summary>
        Public Property N6_UtiCreLim() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_UtiCreLimColumn), dt740_073.N6_UtiCreLimColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_UtiCreLimColumn), value, dt740_073.N6_UtiCreLimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_UtiCreLimColumn), dt740_073.N6_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pattern; the two getters differ only in the flag passed to GetFieldlong.
        ''' </summary>
        Public Property N6_EccImp() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_EccImpColumn), dt740_073.N6_EccImpColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_EccImpColumn), value, dt740_073.N6_EccImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_EccImpColumn), dt740_073.N6_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Plain Long read/write plus flag overload, bound to N6_AccVersColumn.
        ''' </summary>
        Public Property N6_AccVers() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_AccVersColumn), dt740_073.N6_AccVersColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_AccVersColumn), value, dt740_073.N6_AccVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_AccVersColumn), dt740_073.N6_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N6_QuoImp_Ires is bound to its own column, separate from N6_QuoImp, so setting one
        ''' leaves the other as it was.
        ''' </summary>
        Public Property N6_QuoImp_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoImp_IresColumn), dt740_073.N6_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_QuoImp_IresColumn), value, dt740_073.N6_QuoImp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoImp_IresColumn), dt740_073.N6_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pattern as N6_QuoImp, read and written through N6_QuoMinColumn.
        ''' </summary>
        Public Property N6_QuoMin() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoMinColumn), dt740_073.N6_QuoMinColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_QuoMinColumn), value, dt740_073.N6_QuoMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoMinColumn), dt740_073.N6_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Separate from N6_QuoMin in the same way N6_QuoImp_Ires is separate from N6_QuoImp.
        ''' </summary>
        Public Property N6_QuoMin_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoMin_IresColumn), dt740_073.N6_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_QuoMin_IresColumn), value, dt740_073.N6_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_QuoMin_IresColumn), dt740_073.N6_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Plain Long read/write pair bound to N6_DiCuiNoUtiColumn.
        ''' </summary>
        Public Property N6_DiCuiNoUti() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_DiCuiNoUtiColumn), dt740_073.N6_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_DiCuiNoUtiColumn), value, dt740_073.N6_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_DiCuiNoUtiColumn), dt740_073.N6_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last Long pair and follows the same three-call shape as the others: a reader
        ''' with False, SetField, and a reader with the caller's flag.
        ''' </summary>
        Public Property N6_ACE() As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_ACEColumn), dt740_073.N6_ACEColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt740_073.N6_ACEColumn), value, dt740_073.N6_ACEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload of N6_ACE that forwards bolNegative to GetFieldlong instead of False.
        ''' </summary>
        Public ReadOnly Property N6_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_073.N6_ACEColumn), dt740_073.N6_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class

Option Explicit On
Option Strict On
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_073
    Inherits DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_073Row
        Inherits DataRowBase

        Public Property N3_DatNas As String
            Get
                Return GetFieldString(me(dt740_073.N3_DatNasColumn), dt740_073.N3_DatNasColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_DatNasColumn), Value, dt740_073.N3_DatNasColumn.columnName)
            End Set
        End Property
        Public Property N3_Sesso As String
            Get
                Return GetFieldString(me(dt740_073.N3_SessoColumn), dt740_073.N3_SessoColumn.columnName)
            End Get
            Set(ByVal Value As String)
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N3_Sesso della tabella 740_073", Value.ToString()))
                    Exit Property
                End If
                SetField(me(dt740_073.N3_SessoColumn), Value, dt740_073.N3_SessoColumn.columnName)
            End Set
        End Property
        Public Property N3_CodComR As String
            Get
                Return GetFieldString(me(dt740_073.N3_CodComRColumn), dt740_073.N3_CodComRColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_CodComRColumn), Value, dt740_073.N3_CodComRColumn.columnName)
            End Set
        End Property
        Public Property N3_ComRes As String
            Get
                Return GetFieldString(me(dt740_073.N3_ComResColumn), dt740_073.N3_ComResColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_ComResColumn), Value, dt740_073.N3_ComResColumn.columnName)
            End Set
        End Property
        Public Property N3_ProRes As String
            Get
                Return GetFieldString(me(dt740_073.N3_ProResColumn), dt740_073.N3_ProResColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_ProResColumn), Value, dt740_073.N3_ProResColumn.columnName)
            End Set
        End Property
        Public Property N3_IndRes As String
            Get
                Return GetFieldString(me(dt740_073.N3_IndResColumn), dt740_073.N3_IndResColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_IndResColumn), Value, dt740_073.N3_IndResColumn.columnName)
            End Set
        End Property
        Public Property N3_CapRes As String
            Get
                Return GetFieldString(me(dt740_073.N3_CapResColumn), dt740_073.N3_CapResColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_CapResColumn), Value, dt740_073.N3_CapResColumn.columnName)
            End Set
        End Property
        Public Property N3_CodComD As String
            Get
                Return GetFieldString(me(dt740_073.N3_CodComDColumn), dt740_073.N3_CodComDColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_CodComDColumn), Value, dt740_073.N3_CodComDColumn.columnName)
            End Set
        End Property
        Public Property N3_ComDom As String
            Get
                Return GetFieldString(me(dt740_073.N3_ComDomColumn), dt740_073.N3_ComDomColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_ComDomColumn), Value, dt740_073.N3_ComDomColumn.columnName)
            End Set
        End Property
        Public Property N3_ProDom As String
            Get
                Return GetFieldString(me(dt740_073.N3_ProDomColumn), dt740_073.N3_ProDomColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_ProDomColumn), Value, dt740_073.N3_ProDomColumn.columnName)
            End Set
        End Property
        Public Property N3_IndDom As String
            Get
                Return GetFieldString(me(dt740_073.N3_IndDomColumn), dt740_073.N3_IndDomColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_IndDomColumn), Value, dt740_073.N3_IndDomColumn.columnName)
            End Set
        End Property
        Public Property N3_CapDom As String
            Get
                Return GetFieldString(me(dt740_073.N3_CapDomColumn), dt740_073.N3_CapDomColumn.columnName)
            End Get
            Set(ByVal Value As String)
                SetField(me(dt740_073.N3_CapDomColumn), Value, dt740_073.N3_CapDomColumn.columnName)
            End Set
        End Property
        Public Property N3_Quota As Decimal
            Get
                Return GetFieldDec(me(dt740_073.N3_QuotaColumn), dt740_073.N3_QuotaColumn.columnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(me(dt740_073.N3_QuotaColumn), Value, dt740_073.N3_QuotaColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(me(dt740_073.N3_QuotaColumn), dt740_073.N3_QuotaColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_QuotaPer As Decimal
            Get
                Return GetFieldDec(me(dt740_073.N3_QuotaPerColumn), dt740_073.N3_QuotaPerColumn.columnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(me(dt740_073.N3_QuotaPerColumn), Value, dt740_073.N3_QuotaPerColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(me(dt740_073.N3_QuotaPerColumn), dt740_073.N3_QuotaPerColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_GGPer As Short
            Get
                Return GetFieldShort(me(dt740_073.N3_GGPerColumn), dt740_073.N3_GGPerColumn.columnName)
            End Get
            Set(ByVal Value As Short)
                SetField(me(dt740_073.N3_GGPerColumn), Value, dt740_073.N3_GGPerColumn.columnName)
            End Set
        End Property
        Public Property N3_QuoImp As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoImpColumn), dt740_073.N3_QuoImpColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_QuoImpColumn), Value, dt740_073.N3_QuoImpColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoImpColumn), dt740_073.N3_QuoImpColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_ReddEseZFU As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_ReddEseZFUColumn), dt740_073.N3_ReddEseZFUColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_ReddEseZFUColumn), Value, dt740_073.N3_ReddEseZFUColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_ReddEseZFUColumn), dt740_073.N3_ReddEseZFUColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_QuoRit As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoRitColumn), dt740_073.N3_QuoRitColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_QuoRitColumn), Value, dt740_073.N3_QuoRitColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoRitColumn), dt740_073.N3_QuoRitColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_QuoCre As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoCreColumn), dt740_073.N3_QuoCreColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_QuoCreColumn), Value, dt740_073.N3_QuoCreColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoCreColumn), dt740_073.N3_QuoCreColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_UtiCreLim As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_UtiCreLimColumn), dt740_073.N3_UtiCreLimColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_UtiCreLimColumn), Value, dt740_073.N3_UtiCreLimColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_UtiCreLimColumn), dt740_073.N3_UtiCreLimColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_EccImp As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_EccImpColumn), dt740_073.N3_EccImpColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_EccImpColumn), Value, dt740_073.N3_EccImpColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_EccImpColumn), dt740_073.N3_EccImpColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_AccVers As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_AccVersColumn), dt740_073.N3_AccVersColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_AccVersColumn), Value, dt740_073.N3_AccVersColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_AccVersColumn), dt740_073.N3_AccVersColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_QuoImp_Ires As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoImp_IresColumn), dt740_073.N3_QuoImp_IresColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_QuoImp_IresColumn), Value, dt740_073.N3_QuoImp_IresColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoImp_IresColumn), dt740_073.N3_QuoImp_IresColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_QuoMin As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoMinColumn), dt740_073.N3_QuoMinColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_QuoMinColumn), Value, dt740_073.N3_QuoMinColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoMinColumn), dt740_073.N3_QuoMinColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_QuoMin_Ires As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoMin_IresColumn), dt740_073.N3_QuoMin_IresColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_QuoMin_IresColumn), Value, dt740_073.N3_QuoMin_IresColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_QuoMin_IresColumn), dt740_073.N3_QuoMin_IresColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_DiCuiNoUti As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_DiCuiNoUtiColumn), dt740_073.N3_DiCuiNoUtiColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_DiCuiNoUtiColumn), Value, dt740_073.N3_DiCuiNoUtiColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_DiCuiNoUtiColumn), dt740_073.N3_DiCuiNoUtiColumn.columnName, bolNegative)
            End Get
        End Property
        Public Property N3_ACE As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_ACEColumn), dt740_073.N3_ACEColumn.columnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(me(dt740_073.N3_ACEColumn), Value, dt740_073.N3_ACEColumn.columnName)
            End Set
        End Property
        Public ReadOnly Property N3_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(me(dt740_073.N3_ACEColumn), dt740_073.N3_ACEColumn.columnName, bolNegative)
            End Get
        End Property
    End Class

End Class

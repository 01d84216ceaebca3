Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_059
    Inherits DataSetBase
    
    Partial Public Class _740_059Row
        Inherits DataRowBase
        
        Public ReadOnly Property N4_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N4_ImpContrEstColumn),Me.dt740_059.N4_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_CodAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_CodAnaColumn),Me.dt740_059.N5_CodAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_CodAnaColumn), Value, Me.dt740_059.N5_CodAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_DatVarAnaColumn),Me.dt740_059.N5_DatVarAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_DatVarAnaColumn), Value, Me.dt740_059.N5_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_OraVarAnaColumn),Me.dt740_059.N5_OraVarAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_OraVarAnaColumn), Value, Me.dt740_059.N5_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_DatVarCarColumn),Me.dt740_059.N5_DatVarCarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_DatVarCarColumn), Value, Me.dt740_059.N5_DatVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_OraVarCarColumn),Me.dt740_059.N5_OraVarCarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_OraVarCarColumn), Value, Me.dt740_059.N5_OraVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_CodFisColumn),Me.dt740_059.N5_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_CodFisColumn), Value, Me.dt740_059.N5_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_CognomeColumn),Me.dt740_059.N5_CognomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_CognomeColumn), Value, Me.dt740_059.N5_CognomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_NomeColumn),Me.dt740_059.N5_NomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_NomeColumn), Value, Me.dt740_059.N5_NomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_TelefonoColumn),Me.dt740_059.N5_TelefonoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_TelefonoColumn), Value, Me.dt740_059.N5_TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_CodComN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_CodComNColumn),Me.dt740_059.N5_CodComNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_CodComNColumn), Value, Me.dt740_059.N5_CodComNColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_ComNasColumn),Me.dt740_059.N5_ComNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_ComNasColumn), Value, Me.dt740_059.N5_ComNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_ProNasColumn),Me.dt740_059.N5_ProNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_ProNasColumn), Value, Me.dt740_059.N5_ProNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_DatNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_DatNasColumn),Me.dt740_059.N5_DatNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_DatNasColumn), Value, Me.dt740_059.N5_DatNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_Sesso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_SessoColumn),Me.dt740_059.N5_SessoColumn.ColumnName)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N5_Sesso della tabella 740_059", value.ToString()))
                Else
                    Me.SetField(Of String)(Me(Me.dt740_059.N5_SessoColumn), Value, Me.dt740_059.N5_SessoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property N5_CodComR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_CodComRColumn),Me.dt740_059.N5_CodComRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_CodComRColumn), Value, Me.dt740_059.N5_CodComRColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_ComRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_ComResColumn),Me.dt740_059.N5_ComResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_ComResColumn), Value, Me.dt740_059.N5_ComResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_ProRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_ProResColumn),Me.dt740_059.N5_ProResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_ProResColumn), Value, Me.dt740_059.N5_ProResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_IndRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_IndResColumn),Me.dt740_059.N5_IndResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_IndResColumn), Value, Me.dt740_059.N5_IndResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_CapRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_CapResColumn),Me.dt740_059.N5_CapResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_CapResColumn), Value, Me.dt740_059.N5_CapResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_CodComD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_CodComDColumn),Me.dt740_059.N5_CodComDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_CodComDColumn), Value, Me.dt740_059.N5_CodComDColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_ComDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_ComDomColumn),Me.dt740_059.N5_ComDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_ComDomColumn), Value, Me.dt740_059.N5_ComDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_ProDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_ProDomColumn),Me.dt740_059.N5_ProDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_ProDomColumn), Value, Me.dt740_059.N5_ProDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_IndDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_IndDomColumn),Me.dt740_059.N5_IndDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_IndDomColumn), Value, Me.dt740_059.N5_IndDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_CapDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N5_CapDomColumn),Me.dt740_059.N5_CapDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_059.N5_CapDomColumn), Value, Me.dt740_059.N5_CapDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_059.N5_QuotaColumn),Me.dt740_059.N5_QuotaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_059.N5_QuotaColumn), Value, Me.dt740_059.N5_QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_059.N5_QuotaColumn),Me.dt740_059.N5_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_QuotaPer() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_059.N5_QuotaPerColumn),Me.dt740_059.N5_QuotaPerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_059.N5_QuotaPerColumn), Value, Me.dt740_059.N5_QuotaPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_059.N5_QuotaPerColumn),Me.dt740_059.N5_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_GGPer() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_059.N5_GGPerColumn),Me.dt740_059.N5_GGPerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_059.N5_GGPerColumn), Value, Me.dt740_059.N5_GGPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property N5_QuoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoImpColumn),Me.dt740_059.N5_QuoImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_QuoImpColumn), Value, Me.dt740_059.N5_QuoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoImpColumn),Me.dt740_059.N5_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_ReddEseZFU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_ReddEseZFUColumn),Me.dt740_059.N5_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_ReddEseZFUColumn), Value, Me.dt740_059.N5_ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_ReddEseZFUColumn),Me.dt740_059.N5_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_QuoRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoRitColumn),Me.dt740_059.N5_QuoRitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_QuoRitColumn), Value, Me.dt740_059.N5_QuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoRitColumn),Me.dt740_059.N5_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_QuoCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoCreColumn),Me.dt740_059.N5_QuoCreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_QuoCreColumn), Value, Me.dt740_059.N5_QuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoCreColumn),Me.dt740_059.N5_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class

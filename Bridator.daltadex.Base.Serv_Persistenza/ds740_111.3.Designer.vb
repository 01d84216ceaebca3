Option Strict Off
Option Explicit On

Partial Public Class ds740_111
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_111Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N2_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_DatVarCarColumn), Me.dt740_111.N2_DatVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_DatVarCarColumn), value, Me.dt740_111.N2_DatVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_OraVarCarColumn), Me.dt740_111.N2_OraVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_OraVarCarColumn), value, Me.dt740_111.N2_OraVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_CodFisColumn), Me.dt740_111.N2_CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_CodFisColumn), value, Me.dt740_111.N2_CodFisColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Cognome
        '''</summary>
        Public Property N2_Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_CognomeColumn), Me.dt740_111.N2_CognomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_CognomeColumn), value, Me.dt740_111.N2_CognomeColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Nome
        '''</summary>
        Public Property N2_Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_NomeColumn), Me.dt740_111.N2_NomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_NomeColumn), value, Me.dt740_111.N2_NomeColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Telefono
        '''</summary>
        Public Property N2_Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_TelefonoColumn), Me.dt740_111.N2_TelefonoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_TelefonoColumn), value, Me.dt740_111.N2_TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CodComN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_CodComNColumn), Me.dt740_111.N2_CodComNColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_CodComNColumn), value, Me.dt740_111.N2_CodComNColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_ComNasColumn), Me.dt740_111.N2_ComNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_ComNasColumn), value, Me.dt740_111.N2_ComNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_ProNasColumn), Me.dt740_111.N2_ProNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_ProNasColumn), value, Me.dt740_111.N2_ProNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_DatNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_DatNasColumn), Me.dt740_111.N2_DatNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_DatNasColumn), value, Me.dt740_111.N2_DatNasColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Sesso
        '''</summary>
        Public Property N2_Sesso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_SessoColumn), Me.dt740_111.N2_SessoColumn.ColumnName)
            End Get
            Set(value As String)
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N2_Sesso della tabella 740_111", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_111.N2_SessoColumn), value, Me.dt740_111.N2_SessoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property N2_CodComR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_CodComRColumn), Me.dt740_111.N2_CodComRColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_CodComRColumn), value, Me.dt740_111.N2_CodComRColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ComRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_ComResColumn), Me.dt740_111.N2_ComResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_ComResColumn), value, Me.dt740_111.N2_ComResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ProRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_ProResColumn), Me.dt740_111.N2_ProResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_ProResColumn), value, Me.dt740_111.N2_ProResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_IndRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_IndResColumn), Me.dt740_111.N2_IndResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_IndResColumn), value, Me.dt740_111.N2_IndResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CapRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_CapResColumn), Me.dt740_111.N2_CapResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_CapResColumn), value, Me.dt740_111.N2_CapResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CodComD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_CodComDColumn), Me.dt740_111.N2_CodComDColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_CodComDColumn), value, Me.dt740_111.N2_CodComDColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ComDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_ComDomColumn), Me.dt740_111.N2_ComDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_ComDomColumn), value, Me.dt740_111.N2_ComDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ProDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_ProDomColumn), Me.dt740_111.N2_ProDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_ProDomColumn), value, Me.dt740_111.N2_ProDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_IndDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_IndDomColumn), Me.dt740_111.N2_IndDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_IndDomColumn), value, Me.dt740_111.N2_IndDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CapDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_111.N2_CapDomColumn), Me.dt740_111.N2_CapDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt740_111.N2_CapDomColumn), value, Me.dt740_111.N2_CapDomColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Quota
        '''</summary>
        Public Property N2_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_111.N2_QuotaColumn), Me.dt740_111.N2_QuotaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dt740_111.N2_QuotaColumn), value, Me.dt740_111.N2_QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_Quota(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_111.N2_QuotaColumn), Me.dt740_111.N2_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_QuotaPer() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_111.N2_QuotaPerColumn), Me.dt740_111.N2_QuotaPerColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dt740_111.N2_QuotaPerColumn), value, Me.dt740_111.N2_QuotaPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_QuotaPer(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_111.N2_QuotaPerColumn), Me.dt740_111.N2_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_GGPer() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_111.N2_GGPerColumn), Me.dt740_111.N2_GGPerColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt740_111.N2_GGPerColumn), value, Me.dt740_111.N2_GGPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_QuoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_QuoImpColumn), Me.dt740_111.N2_QuoImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_111.N2_QuoImpColumn), value, Me.dt740_111.N2_QuoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_QuoImp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_QuoImpColumn), Me.dt740_111.N2_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_ReddEseZFU() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_ReddEseZFUColumn), Me.dt740_111.N2_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_111.N2_ReddEseZFUColumn), value, Me.dt740_111.N2_ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_ReddEseZFU(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_ReddEseZFUColumn), Me.dt740_111.N2_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_QuoRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_QuoRitColumn), Me.dt740_111.N2_QuoRitColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_111.N2_QuoRitColumn), value, Me.dt740_111.N2_QuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_QuoRit(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_QuoRitColumn), Me.dt740_111.N2_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_QuoCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_QuoCreColumn), Me.dt740_111.N2_QuoCreColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_111.N2_QuoCreColumn), value, Me.dt740_111.N2_QuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_QuoCre(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_QuoCreColumn), Me.dt740_111.N2_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_UtiCreLim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_UtiCreLimColumn), Me.dt740_111.N2_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_111.N2_UtiCreLimColumn), value, Me.dt740_111.N2_UtiCreLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_UtiCreLim(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_UtiCreLimColumn), Me.dt740_111.N2_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_EccImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_EccImpColumn), Me.dt740_111.N2_EccImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_111.N2_EccImpColumn), value, Me.dt740_111.N2_EccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_EccImp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_EccImpColumn), Me.dt740_111.N2_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_AccVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_111.N2_AccVersColumn), Me.dt740_111.N2_AccVersColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt740_111.N2_AccVersColumn), value, Me.dt740_111.N2_AccVersColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ds740_187
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_187Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_187 As _740_187DataTable
        
        Public Property N1_QuoDIT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N1_QuoDITColumn), Me.dt740_187.N1_QuoDITColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N1_QuoDITColumn), value, Me.dt740_187.N1_QuoDITColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoDIT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N1_QuoDITColumn), Me.dt740_187.N1_QuoDITColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuoRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N1_QuoRitColumn), Me.dt740_187.N1_QuoRitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N1_QuoRitColumn), value, Me.dt740_187.N1_QuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N1_QuoRitColumn), Me.dt740_187.N1_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_QuoCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N1_QuoCreColumn), Me.dt740_187.N1_QuoCreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N1_QuoCreColumn), value, Me.dt740_187.N1_QuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N1_QuoCreColumn), Me.dt740_187.N1_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_DiCuiNoUti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N1_DiCuiNoUtiColumn), Me.dt740_187.N1_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N1_DiCuiNoUtiColumn), value, Me.dt740_187.N1_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N1_DiCuiNoUtiColumn), Me.dt740_187.N1_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_CodAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_CodAnaColumn), Me.dt740_187.N2_CodAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_CodAnaColumn), value, Me.dt740_187.N2_CodAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_DatVarAnaColumn), Me.dt740_187.N2_DatVarAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_DatVarAnaColumn), value, Me.dt740_187.N2_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_OraVarAnaColumn), Me.dt740_187.N2_OraVarAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_OraVarAnaColumn), value, Me.dt740_187.N2_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_DatVarCarColumn), Me.dt740_187.N2_DatVarCarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_DatVarCarColumn), value, Me.dt740_187.N2_DatVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_OraVarCarColumn), Me.dt740_187.N2_OraVarCarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_OraVarCarColumn), value, Me.dt740_187.N2_OraVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_CodFisColumn), Me.dt740_187.N2_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_CodFisColumn), value, Me.dt740_187.N2_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_CognomeColumn), Me.dt740_187.N2_CognomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_CognomeColumn), value, Me.dt740_187.N2_CognomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_NomeColumn), Me.dt740_187.N2_NomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_NomeColumn), value, Me.dt740_187.N2_NomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_TelefonoColumn), Me.dt740_187.N2_TelefonoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_TelefonoColumn), value, Me.dt740_187.N2_TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CodComN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_CodComNColumn), Me.dt740_187.N2_CodComNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_CodComNColumn), value, Me.dt740_187.N2_CodComNColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_ComNasColumn), Me.dt740_187.N2_ComNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_ComNasColumn), value, Me.dt740_187.N2_ComNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_ProNasColumn), Me.dt740_187.N2_ProNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_ProNasColumn), value, Me.dt740_187.N2_ProNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_DatNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_DatNasColumn), Me.dt740_187.N2_DatNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_DatNasColumn), value, Me.dt740_187.N2_DatNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_Sesso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_SessoColumn), Me.dt740_187.N2_SessoColumn.ColumnName)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N2_Sesso della tabella 740_187", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_187.N2_SessoColumn), value, Me.dt740_187.N2_SessoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property N2_CodComR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_CodComRColumn), Me.dt740_187.N2_CodComRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_CodComRColumn), value, Me.dt740_187.N2_CodComRColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ComRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_ComResColumn), Me.dt740_187.N2_ComResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_ComResColumn), value, Me.dt740_187.N2_ComResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ProRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_ProResColumn), Me.dt740_187.N2_ProResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_ProResColumn), value, Me.dt740_187.N2_ProResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_IndRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_IndResColumn), Me.dt740_187.N2_IndResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_IndResColumn), value, Me.dt740_187.N2_IndResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CapRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_CapResColumn), Me.dt740_187.N2_CapResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_CapResColumn), value, Me.dt740_187.N2_CapResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CodComD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_CodComDColumn), Me.dt740_187.N2_CodComDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_CodComDColumn), value, Me.dt740_187.N2_CodComDColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ComDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_ComDomColumn), Me.dt740_187.N2_ComDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_ComDomColumn), value, Me.dt740_187.N2_ComDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_ProDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_ProDomColumn), Me.dt740_187.N2_ProDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_ProDomColumn), value, Me.dt740_187.N2_ProDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_IndDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_IndDomColumn), Me.dt740_187.N2_IndDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_IndDomColumn), value, Me.dt740_187.N2_IndDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_CapDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N2_CapDomColumn), Me.dt740_187.N2_CapDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_CapDomColumn), value, Me.dt740_187.N2_CapDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N2_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_187.N2_QuotaColumn), Me.dt740_187.N2_QuotaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_QuotaColumn), value, Me.dt740_187.N2_QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_187.N2_QuotaColumn), Me.dt740_187.N2_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_QuoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N2_QuoImpColumn), Me.dt740_187.N2_QuoImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_QuoImpColumn), value, Me.dt740_187.N2_QuoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N2_QuoImpColumn), Me.dt740_187.N2_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_QuoDIT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N2_QuoDITColumn), Me.dt740_187.N2_QuoDITColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N2_QuoDITColumn), value, Me.dt740_187.N2_QuoDITColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_QuoDIT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N2_QuoDITColumn), Me.dt740_187.N2_QuoDITColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class

Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ds740_187
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_187Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N3_QuoCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N3_QuoCreColumn), Me.dt740_187.N3_QuoCreColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N3_QuoCreColumn), value, Me.dt740_187.N3_QuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N3_QuoCreColumn), Me.dt740_187.N3_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_DiCuiNoUti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N3_DiCuiNoUtiColumn), Me.dt740_187.N3_DiCuiNoUtiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N3_DiCuiNoUtiColumn), value, Me.dt740_187.N3_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N3_DiCuiNoUtiColumn), Me.dt740_187.N3_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_CodAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_CodAnaColumn), Me.dt740_187.N4_CodAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_CodAnaColumn), value, Me.dt740_187.N4_CodAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_DatVarAnaColumn), Me.dt740_187.N4_DatVarAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_DatVarAnaColumn), value, Me.dt740_187.N4_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_OraVarAnaColumn), Me.dt740_187.N4_OraVarAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_OraVarAnaColumn), value, Me.dt740_187.N4_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_DatVarCarColumn), Me.dt740_187.N4_DatVarCarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_DatVarCarColumn), value, Me.dt740_187.N4_DatVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_OraVarCarColumn), Me.dt740_187.N4_OraVarCarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_OraVarCarColumn), value, Me.dt740_187.N4_OraVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_CodFisColumn), Me.dt740_187.N4_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_CodFisColumn), value, Me.dt740_187.N4_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_CognomeColumn), Me.dt740_187.N4_CognomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_CognomeColumn), value, Me.dt740_187.N4_CognomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_NomeColumn), Me.dt740_187.N4_NomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_NomeColumn), value, Me.dt740_187.N4_NomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_TelefonoColumn), Me.dt740_187.N4_TelefonoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_TelefonoColumn), value, Me.dt740_187.N4_TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CodComN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_CodComNColumn), Me.dt740_187.N4_CodComNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_CodComNColumn), value, Me.dt740_187.N4_CodComNColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_ComNasColumn), Me.dt740_187.N4_ComNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_ComNasColumn), value, Me.dt740_187.N4_ComNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_ProNasColumn), Me.dt740_187.N4_ProNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_ProNasColumn), value, Me.dt740_187.N4_ProNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_DatNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_DatNasColumn), Me.dt740_187.N4_DatNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_DatNasColumn), value, Me.dt740_187.N4_DatNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Sesso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_SessoColumn), Me.dt740_187.N4_SessoColumn.ColumnName)
            End Get
            Set
                If ( (String.IsNullOrEmpty(value)=false) AndAlso (Array.IndexOf(" |M|F".Split("|"c), value) < 0) )Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N4_Sesso della tabella 740_187",value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_187.N4_SessoColumn), value, Me.dt740_187.N4_SessoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property N4_CodComR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_CodComRColumn), Me.dt740_187.N4_CodComRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_CodComRColumn), value, Me.dt740_187.N4_CodComRColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ComRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_ComResColumn), Me.dt740_187.N4_ComResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_ComResColumn), value, Me.dt740_187.N4_ComResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ProRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_ProResColumn), Me.dt740_187.N4_ProResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_ProResColumn), value, Me.dt740_187.N4_ProResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_IndRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_IndResColumn), Me.dt740_187.N4_IndResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_IndResColumn), value, Me.dt740_187.N4_IndResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CapRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_CapResColumn), Me.dt740_187.N4_CapResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_CapResColumn), value, Me.dt740_187.N4_CapResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CodComD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_CodComDColumn), Me.dt740_187.N4_CodComDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_CodComDColumn), value, Me.dt740_187.N4_CodComDColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ComDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_ComDomColumn), Me.dt740_187.N4_ComDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_ComDomColumn), value, Me.dt740_187.N4_ComDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ProDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_ProDomColumn), Me.dt740_187.N4_ProDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_ProDomColumn), value, Me.dt740_187.N4_ProDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_IndDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_IndDomColumn), Me.dt740_187.N4_IndDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_IndDomColumn), value, Me.dt740_187.N4_IndDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CapDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_187.N4_CapDomColumn), Me.dt740_187.N4_CapDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_CapDomColumn), value, Me.dt740_187.N4_CapDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_187.N4_QuotaColumn), Me.dt740_187.N4_QuotaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_QuotaColumn), value, Me.dt740_187.N4_QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_187.N4_QuotaColumn), Me.dt740_187.N4_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N4_QuoImpColumn), Me.dt740_187.N4_QuoImpColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_QuoImpColumn), value, Me.dt740_187.N4_QuoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N4_QuoImpColumn), Me.dt740_187.N4_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoDIT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N4_QuoDITColumn), Me.dt740_187.N4_QuoDITColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_QuoDITColumn), value, Me.dt740_187.N4_QuoDITColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoDIT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N4_QuoDITColumn), Me.dt740_187.N4_QuoDITColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N4_QuoRitColumn), Me.dt740_187.N4_QuoRitColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_QuoRitColumn), value, Me.dt740_187.N4_QuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N4_QuoRitColumn), Me.dt740_187.N4_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_QuoCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N4_QuoCreColumn), Me.dt740_187.N4_QuoCreColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_187.N4_QuoCreColumn), value, Me.dt740_187.N4_QuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_187.N4_QuoCreColumn), Me.dt740_187.N4_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

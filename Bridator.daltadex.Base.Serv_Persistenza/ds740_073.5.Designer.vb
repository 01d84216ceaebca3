Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_073
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_073Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property TotImpContrEst() As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotImpContrEstColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, False)
                End With
            End Get
            Set
                With Me.dt740_073.TotImpContrEstColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotImpContrEst(bolNegative As Boolean) As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotImpContrEstColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        Public Overloads Property TotQuoRedImpSostCPB() As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoRedImpSostCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, False)
                End With
            End Get
            Set
                With Me.dt740_073.TotQuoRedImpSostCPBColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotQuoRedImpSostCPB(bolNegative As Boolean) As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoRedImpSostCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        Public Overloads Property TotQuoImpSostCPB() As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoImpSostCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, False)
                End With
            End Get
            Set
                With Me.dt740_073.TotQuoImpSostCPBColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotQuoImpSostCPB(bolNegative As Boolean) As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoImpSostCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        Public Overloads Property TotQuoRedEffettCPB() As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoRedEffettCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, False)
                End With
            End Get
            Set
                With Me.dt740_073.TotQuoRedEffettCPBColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotQuoRedEffettCPB(bolNegative As Boolean) As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoRedEffettCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        Public Overloads Property TotQuoSogliaCPB() As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoSogliaCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, False)
                End With
            End Get
            Set
                With Me.dt740_073.TotQuoSogliaCPBColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotQuoSogliaCPB(bolNegative As Boolean) As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoSogliaCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        Public Overloads Property TotQuoMaggAccCPB() As Decimal
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoMaggAccCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldDec(objVal, .ColumnName, False)
                End With
            End Get
            Set
                With Me.dt740_073.TotQuoMaggAccCPBColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotQuoMaggAccCPB(bolNegative As Boolean) As Decimal
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotQuoMaggAccCPBColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldDec(objVal, .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        Public Overloads Property TotRedEffettCPB_Ires() As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotRedEffettCPB_IresColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, False)
                End With
            End Get
            Set
                With Me.dt740_073.TotRedEffettCPB_IresColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotRedEffettCPB_Ires(bolNegative As Boolean) As Long
            Get 
                Dim objVal As Object
                With Me.dt740_073.TotRedEffettCPB_IresColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldlong(objVal, .ColumnName, bolNegative)
                End With
            End Get
        End Property
        
        Public Property N1_CodAna() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_CodAnaColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_CodAnaColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_DatVarAna() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_DatVarAnaColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_DatVarAnaColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_OraVarAna() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_OraVarAnaColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_OraVarAnaColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_DatVarCar() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_DatVarCarColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_DatVarCarColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_OraVarCar() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_OraVarCarColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_OraVarCarColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_CodFis() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_CodFisColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_CodFisColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_Cognome() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_CognomeColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_CognomeColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_Nome() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_NomeColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_NomeColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_Telefono() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_TelefonoColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_TelefonoColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_CodComN() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_CodComNColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_CodComNColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_ComNas() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_ComNasColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_ComNasColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_ProNas() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_ProNasColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_ProNasColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_DatNas() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_DatNasColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_DatNasColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_Sesso() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_SessoColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N1_Sesso della tabella 740_073", value.ToString()),MsgBoxStyle.OkOnly,Nothing) 
                    Return 
                End If 
                
                With Me.dt740_073.N1_SessoColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_CodComR() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_CodComRColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_CodComRColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_ComRes() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_ComResColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_ComResColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_ProRes() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_ProResColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_ProResColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_IndRes() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_IndResColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_IndResColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_CapRes() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_CapResColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_CapResColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_CodComD() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_CodComDColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_CodComDColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_ComDom() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_ComDomColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_ComDomColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_ProDom() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_ProDomColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_ProDomColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_IndDom() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_IndDomColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_IndDomColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
        Public Property N1_CapDom() As String
            Get 
                Dim objVal As Object
                With Me.dt740_073.N1_CapDomColumn
                    objVal = Me(.ColumnName)
                     Return MyBase.GetFieldString(objVal, .ColumnName)
                End With
            End Get
            Set
                With Me.dt740_073.N1_CapDomColumn
                    MyBase.SetField(Me(.ColumnName), value, .ColumnName)
                End With
            End Set
        End Property
        
    End Class
    
End Class

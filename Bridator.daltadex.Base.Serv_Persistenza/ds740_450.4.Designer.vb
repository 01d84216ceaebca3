Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_450
    Inherits DataSetBase

    Partial Public Class _740_450Row
        Inherits DataRowBase

        Public Property M2_Calc_Acc() As Short
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_Calc_AccColumn)
                Dim f As Short = GetFieldShort(objField, dt740_450.M2_Calc_AccColumn.ColumnName)
                If Not Object.Equals(Me(dt740_450.M2_Calc_AccColumn), objField) Then Me(dt740_450.M2_Calc_AccColumn) = objField
                Return f

            End Get

            Set
                
                If Not ("0|1|2|3|4".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M2_Calc_Acc della tabella 740_450", Value.ToString))
                Else
                    Dim objField As Object = Me(dt740_450.M2_Calc_AccColumn)
                    SetField(objField, Value, dt740_450.M2_Calc_AccColumn.ColumnName)
                    Me(dt740_450.M2_Calc_AccColumn) = objField                
                End If
            End Set
        End Property

        Public Property M2_Imposta() As Long
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_ImpostaColumn)
                Dim f As Long = GetFieldlong(objField, dt740_450.M2_ImpostaColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.M2_ImpostaColumn), objField) Then Me(dt740_450.M2_ImpostaColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.M2_ImpostaColumn)
                SetField(objField, Value, dt740_450.M2_ImpostaColumn.ColumnName)
                Me(dt740_450.M2_ImpostaColumn) = objField    
            End Set
        End Property

Public ReadOnly Property M2_Imposta(ByVal bolNegative as Boolean) As Long
    Get
        
        Dim objField As Object = Me(dt740_450.M2_ImpostaColumn)
        Dim f As Long = GetFieldlong(objField, dt740_450.M2_ImpostaColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.M2_ImpostaColumn), objField) Then Me(dt740_450.M2_ImpostaColumn) = objField
        Return f
    End Get
End Property


        Public Property M2_AccTot() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_AccTotColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_AccTotColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.M2_AccTotColumn), objField) Then Me(dt740_450.M2_AccTotColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.M2_AccTotColumn)
                SetField(objField, Value, dt740_450.M2_AccTotColumn.ColumnName)
                Me(dt740_450.M2_AccTotColumn) = objField    
            End Set
        End Property

Public ReadOnly Property M2_AccTot(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.M2_AccTotColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_AccTotColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.M2_AccTotColumn), objField) Then Me(dt740_450.M2_AccTotColumn) = objField
        Return f
    End Get
End Property


        Public Property M2_IAcc() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_IAccColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IAccColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.M2_IAccColumn), objField) Then Me(dt740_450.M2_IAccColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.M2_IAccColumn)
                SetField(objField, Value, dt740_450.M2_IAccColumn.ColumnName)
                Me(dt740_450.M2_IAccColumn) = objField    
            End Set
        End Property

Public ReadOnly Property M2_IAcc(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.M2_IAccColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IAccColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.M2_IAccColumn), objField) Then Me(dt740_450.M2_IAccColumn) = objField
        Return f
    End Get
End Property


        Public Property M2_IAccDaVers() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_IAccDaVersColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IAccDaVersColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.M2_IAccDaVersColumn), objField) Then Me(dt740_450.M2_IAccDaVersColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.M2_IAccDaVersColumn)
                SetField(objField, Value, dt740_450.M2_IAccDaVersColumn.ColumnName)
                Me(dt740_450.M2_IAccDaVersColumn) = objField    
            End Set
        End Property

Public ReadOnly Property M2_IAccDaVers(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.M2_IAccDaVersColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IAccDaVersColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.M2_IAccDaVersColumn), objField) Then Me(dt740_450.M2_IAccDaVersColumn) = objField
        Return f
    End Get
End Property


        Public Property M2_IIAcc() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_IIAccColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IIAccColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.M2_IIAccColumn), objField) Then Me(dt740_450.M2_IIAccColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.M2_IIAccColumn)
                SetField(objField, Value, dt740_450.M2_IIAccColumn.ColumnName)
                Me(dt740_450.M2_IIAccColumn) = objField    
            End Set
        End Property

Public ReadOnly Property M2_IIAcc(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.M2_IIAccColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IIAccColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.M2_IIAccColumn), objField) Then Me(dt740_450.M2_IIAccColumn) = objField
        Return f
    End Get
End Property


        Public Property M2_IIAccDaVers() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_IIAccDaVersColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IIAccDaVersColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.M2_IIAccDaVersColumn), objField) Then Me(dt740_450.M2_IIAccDaVersColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.M2_IIAccDaVersColumn)
                SetField(objField, Value, dt740_450.M2_IIAccDaVersColumn.ColumnName)
                Me(dt740_450.M2_IIAccDaVersColumn) = objField    
            End Set
        End Property

Public ReadOnly Property M2_IIAccDaVers(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.M2_IIAccDaVersColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IIAccDaVersColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.M2_IIAccDaVersColumn), objField) Then Me(dt740_450.M2_IIAccDaVersColumn) = objField
        Return f
    End Get
End Property


        Public Property M2_IrpCre() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_IrpCreColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IrpCreColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.M2_IrpCreColumn), objField) Then Me(dt740_450.M2_IrpCreColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.M2_IrpCreColumn)
                SetField(objField, Value, dt740_450.M2_IrpCreColumn.ColumnName)
                Me(dt740_450.M2_IrpCreColumn) = objField    
            End Set
        End Property

Public ReadOnly Property M2_IrpCre(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.M2_IrpCreColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.M2_IrpCreColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.M2_IrpCreColumn), objField) Then Me(dt740_450.M2_IrpCreColumn) = objField
        Return f
    End Get
End Property


        Public Property M2_M37IAcc() As Long
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_M37IAccColumn)
                Dim f As Long = GetFieldlong(objField, dt740_450.M2_M37IAccColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.M2_M37IAccColumn), objField) Then Me(dt740_450.M2_M37IAccColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.M2_M37IAccColumn)
                SetField(objField, Value, dt740_450.M2_M37IAccColumn.ColumnName)
                Me(dt740_450.M2_M37IAccColumn) = objField    
            End Set
        End Property

Public ReadOnly Property M2_M37IAcc(ByVal bolNegative as Boolean) As Long
    Get
        
        Dim objField As Object = Me(dt740_450.M2_M37IAccColumn)
        Dim f As Long = GetFieldlong(objField, dt740_450.M2_M37IAccColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.M2_M37IAccColumn), objField) Then Me(dt740_450.M2_M37IAccColumn) = objField
        Return f
    End Get
End Property


        Public Property M2_M37IIAcc() As Long
            
            Get 
                Dim objField As Object = Me(dt740_450.M2_M37IIAccColumn)
                Dim f As Long = GetFieldlong(objField, dt740_450.M2_M37IIAccColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.M2_M37IIAccColumn), objField) Then Me(dt740_450.M2_M37IIAccColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.M2_M37IIAccColumn)
                SetField(objField, Value, dt740_450.M2_M37IIAccColumn.ColumnName)
                Me(dt740_450.M2_M37IIAccColumn) = objField    
            End Set
        End Property

Public ReadOnly Property M2_M37IIAcc(ByVal bolNegative as Boolean) As Long
    Get
        
        Dim objField As Object = Me(dt740_450.M2_M37IIAccColumn)
        Dim f As Long = GetFieldlong(objField, dt740_450.M2_M37IIAccColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.M2_M37IIAccColumn), objField) Then Me(dt740_450.M2_M37IIAccColumn) = objField
        Return f
    End Get
End Property


        Public Property W_CreIRESDaRX() As Long
            
            Get 
                Dim objField As Object = Me(dt740_450.W_CreIRESDaRXColumn)
                Dim f As Long = GetFieldlong(objField, dt740_450.W_CreIRESDaRXColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W_CreIRESDaRXColumn), objField) Then Me(dt740_450.W_CreIRESDaRXColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W_CreIRESDaRXColumn)
                SetField(objField, Value, dt740_450.W_CreIRESDaRXColumn.ColumnName)
                Me(dt740_450.W_CreIRESDaRXColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W_CreIRESDaRX(ByVal bolNegative as Boolean) As Long
    Get
        
        Dim objField As Object = Me(dt740_450.W_CreIRESDaRXColumn)
        Dim f As Long = GetFieldlong(objField, dt740_450.W_CreIRESDaRXColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W_CreIRESDaRXColumn), objField) Then Me(dt740_450.W_CreIRESDaRXColumn) = objField
        Return f
    End Get
End Property


        Public Property W_CalcCredIRES() As Short
            
            Get 
                Dim objField As Object = Me(dt740_450.W_CalcCredIRESColumn)
                Dim f As Short = GetFieldShort(objField, dt740_450.W_CalcCredIRESColumn.ColumnName)
                If Not Object.Equals(Me(dt740_450.W_CalcCredIRESColumn), objField) Then Me(dt740_450.W_CalcCredIRESColumn) = objField
                Return f

            End Get

            Set
                
                If Not ("0|1|2".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W_CalcCredIRES della tabella 740_450", Value.ToString))
                Else
                    Dim objField As Object = Me(dt740_450.W_CalcCredIRESColumn)
                    SetField(objField, Value, dt740_450.W_CalcCredIRESColumn.ColumnName)
                    Me(dt740_450.W_CalcCredIRESColumn) = objField                
                End If
            End Set
        End Property

        Public Property W_CreDimAcc() As Long
            
            Get 
                Dim objField As Object = Me(dt740_450.W_CreDimAccColumn)
                Dim f As Long = GetFieldlong(objField, dt740_450.W_CreDimAccColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W_CreDimAccColumn), objField) Then Me(dt740_450.W_CreDimAccColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W_CreDimAccColumn)
                SetField(objField, Value, dt740_450.W_CreDimAccColumn.ColumnName)
                Me(dt740_450.W_CreDimAccColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W_CreDimAcc(ByVal bolNegative as Boolean) As Long
    Get
        
        Dim objField As Object = Me(dt740_450.W_CreDimAccColumn)
        Dim f As Long = GetFieldlong(objField, dt740_450.W_CreDimAccColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W_CreDimAccColumn), objField) Then Me(dt740_450.W_CreDimAccColumn) = objField
        Return f
    End Get
End Property


        Public Property W_Calc_Acc() As Short
            
            Get 
                Dim objField As Object = Me(dt740_450.W_Calc_AccColumn)
                Dim f As Short = GetFieldShort(objField, dt740_450.W_Calc_AccColumn.ColumnName)
                If Not Object.Equals(Me(dt740_450.W_Calc_AccColumn), objField) Then Me(dt740_450.W_Calc_AccColumn) = objField
                Return f

            End Get

            Set
                
                If Not ("0|1|2|3|4".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W_Calc_Acc della tabella 740_450", Value.ToString))
                Else
                    Dim objField As Object = Me(dt740_450.W_Calc_AccColumn)
                    SetField(objField, Value, dt740_450.W_Calc_AccColumn.ColumnName)
                    Me(dt740_450.W_Calc_AccColumn) = objField                
                End If
            End Set
        End Property

        Public Property W_Imposta() As Long
            
            Get 
                Dim objField As Object = Me(dt740_450.W_ImpostaColumn)
                Dim f As Long = GetFieldlong(objField, dt740_450.W_ImpostaColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W_ImpostaColumn), objField) Then Me(dt740_450.W_ImpostaColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W_ImpostaColumn)
                SetField(objField, Value, dt740_450.W_ImpostaColumn.ColumnName)
                Me(dt740_450.W_ImpostaColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W_Imposta(ByVal bolNegative as Boolean) As Long
    Get
        
        Dim objField As Object = Me(dt740_450.W_ImpostaColumn)
        Dim f As Long = GetFieldlong(objField, dt740_450.W_ImpostaColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W_ImpostaColumn), objField) Then Me(dt740_450.W_ImpostaColumn) = objField
        Return f
    End Get
End Property


        Public Property W_AccTot() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.W_AccTotColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.W_AccTotColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W_AccTotColumn), objField) Then Me(dt740_450.W_AccTotColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W_AccTotColumn)
                SetField(objField, Value, dt740_450.W_AccTotColumn.ColumnName)
                Me(dt740_450.W_AccTotColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W_AccTot(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.W_AccTotColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.W_AccTotColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W_AccTotColumn), objField) Then Me(dt740_450.W_AccTotColumn) = objField
        Return f
    End Get
End Property


        Public Property W_IAcc() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.W_IAccColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IAccColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W_IAccColumn), objField) Then Me(dt740_450.W_IAccColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W_IAccColumn)
                SetField(objField, Value, dt740_450.W_IAccColumn.ColumnName)
                Me(dt740_450.W_IAccColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W_IAcc(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.W_IAccColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IAccColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W_IAccColumn), objField) Then Me(dt740_450.W_IAccColumn) = objField
        Return f
    End Get
End Property


        Public Property W_IAccDaVers() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.W_IAccDaVersColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IAccDaVersColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W_IAccDaVersColumn), objField) Then Me(dt740_450.W_IAccDaVersColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W_IAccDaVersColumn)
                SetField(objField, Value, dt740_450.W_IAccDaVersColumn.ColumnName)
                Me(dt740_450.W_IAccDaVersColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W_IAccDaVers(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.W_IAccDaVersColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IAccDaVersColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W_IAccDaVersColumn), objField) Then Me(dt740_450.W_IAccDaVersColumn) = objField
        Return f
    End Get
End Property


        Public Property W_IIAcc() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.W_IIAccColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IIAccColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W_IIAccColumn), objField) Then Me(dt740_450.W_IIAccColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W_IIAccColumn)
                SetField(objField, Value, dt740_450.W_IIAccColumn.ColumnName)
                Me(dt740_450.W_IIAccColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W_IIAcc(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.W_IIAccColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IIAccColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W_IIAccColumn), objField) Then Me(dt740_450.W_IIAccColumn) = objField
        Return f
    End Get
End Property


        Public Property W_IIAccDaVers() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.W_IIAccDaVersColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IIAccDaVersColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W_IIAccDaVersColumn), objField) Then Me(dt740_450.W_IIAccDaVersColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W_IIAccDaVersColumn)
                SetField(objField, Value, dt740_450.W_IIAccDaVersColumn.ColumnName)
                Me(dt740_450.W_IIAccDaVersColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W_IIAccDaVers(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.W_IIAccDaVersColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IIAccDaVersColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W_IIAccDaVersColumn), objField) Then Me(dt740_450.W_IIAccDaVersColumn) = objField
        Return f
    End Get
End Property


        Public Property W_IrpCre() As Decimal
            
            Get 
                Dim objField As Object = Me(dt740_450.W_IrpCreColumn)
                Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IrpCreColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W_IrpCreColumn), objField) Then Me(dt740_450.W_IrpCreColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W_IrpCreColumn)
                SetField(objField, Value, dt740_450.W_IrpCreColumn.ColumnName)
                Me(dt740_450.W_IrpCreColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W_IrpCre(ByVal bolNegative as Boolean) As Decimal
    Get
        
        Dim objField As Object = Me(dt740_450.W_IrpCreColumn)
        Dim f As Decimal = GetFieldDec(objField, dt740_450.W_IrpCreColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W_IrpCreColumn), objField) Then Me(dt740_450.W_IrpCreColumn) = objField
        Return f
    End Get
End Property


        Public Property W2_CreIRESDaRX() As Long
            
            Get 
                Dim objField As Object = Me(dt740_450.W2_CreIRESDaRXColumn)
                Dim f As Long = GetFieldlong(objField, dt740_450.W2_CreIRESDaRXColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_450.W2_CreIRESDaRXColumn), objField) Then Me(dt740_450.W2_CreIRESDaRXColumn) = objField
                Return f

            End Get

            Set
                
                
                Dim objField As Object = Me(dt740_450.W2_CreIRESDaRXColumn)
                SetField(objField, Value, dt740_450.W2_CreIRESDaRXColumn.ColumnName)
                Me(dt740_450.W2_CreIRESDaRXColumn) = objField    
            End Set
        End Property

Public ReadOnly Property W2_CreIRESDaRX(ByVal bolNegative as Boolean) As Long
    Get
        
        Dim objField As Object = Me(dt740_450.W2_CreIRESDaRXColumn)
        Dim f As Long = GetFieldlong(objField, dt740_450.W2_CreIRESDaRXColumn.ColumnName,bolNegative)
        If Not Object.Equals(Me(dt740_450.W2_CreIRESDaRXColumn), objField) Then Me(dt740_450.W2_CreIRESDaRXColumn) = objField
        Return f
    End Get
End Property


    End Class

End Class

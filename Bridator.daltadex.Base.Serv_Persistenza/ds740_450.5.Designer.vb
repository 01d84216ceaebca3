Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_450
    Inherits DataSetBase
    
    Public Partial Class _740_450Row
        Inherits DataRowBase
        
        Public Property W2_CalcCredIRES() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_450.W2_CalcCredIRESColumn), Me.dt740_450.W2_CalcCredIRESColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W2_CalcCredIRES della tabella 740_450", Value.ToString))
                Else
                    SetField(Of Short)(Me(Me.dt740_450.W2_CalcCredIRESColumn), Value, Me.dt740_450.W2_CalcCredIRESColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property W2_CreDimAcc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W2_CreDimAccColumn), Me.dt740_450.W2_CreDimAccColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_450.W2_CreDimAccColumn), Value, Me.dt740_450.W2_CreDimAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W2_CreDimAccColumn), Me.dt740_450.W2_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_Calc_Acc() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_450.W2_Calc_AccColumn), Me.dt740_450.W2_Calc_AccColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W2_Calc_Acc della tabella 740_450", Value.ToString))
                Else
                    SetField(Of Short)(Me(Me.dt740_450.W2_Calc_AccColumn), Value, Me.dt740_450.W2_Calc_AccColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property W2_Imposta() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W2_ImpostaColumn), Me.dt740_450.W2_ImpostaColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_450.W2_ImpostaColumn), Value, Me.dt740_450.W2_ImpostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W2_ImpostaColumn), Me.dt740_450.W2_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_AccTot() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_AccTotColumn), Me.dt740_450.W2_AccTotColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W2_AccTotColumn), Value, Me.dt740_450.W2_AccTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_AccTotColumn), Me.dt740_450.W2_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_IAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IAccColumn), Me.dt740_450.W2_IAccColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W2_IAccColumn), Value, Me.dt740_450.W2_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IAccColumn), Me.dt740_450.W2_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_IAccDaVers() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IAccDaVersColumn), Me.dt740_450.W2_IAccDaVersColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W2_IAccDaVersColumn), Value, Me.dt740_450.W2_IAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IAccDaVersColumn), Me.dt740_450.W2_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_IIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IIAccColumn), Me.dt740_450.W2_IIAccColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W2_IIAccColumn), Value, Me.dt740_450.W2_IIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IIAccColumn), Me.dt740_450.W2_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_IIAccDaVers() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IIAccDaVersColumn), Me.dt740_450.W2_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W2_IIAccDaVersColumn), Value, Me.dt740_450.W2_IIAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IIAccDaVersColumn), Me.dt740_450.W2_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W2_IrpCre() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IrpCreColumn), Me.dt740_450.W2_IrpCreColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W2_IrpCreColumn), Value, Me.dt740_450.W2_IrpCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W2_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W2_IrpCreColumn), Me.dt740_450.W2_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SimulaRide() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_450.SimulaRideColumn), Me.dt740_450.SimulaRideColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6|7|8".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SimulaRide della tabella 740_450", Value.ToString))
                Else
                    SetField(Of Short)(Me(Me.dt740_450.SimulaRideColumn), Value, Me.dt740_450.SimulaRideColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property SoggettoISA_Calc() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_450.SoggettoISA_CalcColumn), Me.dt740_450.SoggettoISA_CalcColumn.ColumnName)
            End Get
            Set
                SetField(Of Short)(Me(Me.dt740_450.SoggettoISA_CalcColumn), Value, Me.dt740_450.SoggettoISA_CalcColumn.ColumnName)
            End Set
        End Property
        
        Public Property W3_CreIRESDaRX() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W3_CreIRESDaRXColumn), Me.dt740_450.W3_CreIRESDaRXColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_450.W3_CreIRESDaRXColumn), Value, Me.dt740_450.W3_CreIRESDaRXColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W3_CreIRESDaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W3_CreIRESDaRXColumn), Me.dt740_450.W3_CreIRESDaRXColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W3_CalcCredIRES() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_450.W3_CalcCredIRESColumn), Me.dt740_450.W3_CalcCredIRESColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W3_CalcCredIRES della tabella 740_450", Value.ToString))
                Else
                    SetField(Of Short)(Me(Me.dt740_450.W3_CalcCredIRESColumn), Value, Me.dt740_450.W3_CalcCredIRESColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property W3_CreDimAcc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W3_CreDimAccColumn), Me.dt740_450.W3_CreDimAccColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_450.W3_CreDimAccColumn), Value, Me.dt740_450.W3_CreDimAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W3_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W3_CreDimAccColumn), Me.dt740_450.W3_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W3_Calc_Acc() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_450.W3_Calc_AccColumn), Me.dt740_450.W3_Calc_AccColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W3_Calc_Acc della tabella 740_450", Value.ToString))
                Else
                    SetField(Of Short)(Me(Me.dt740_450.W3_Calc_AccColumn), Value, Me.dt740_450.W3_Calc_AccColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property W3_Imposta() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W3_ImpostaColumn), Me.dt740_450.W3_ImpostaColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_450.W3_ImpostaColumn), Value, Me.dt740_450.W3_ImpostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W3_Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_450.W3_ImpostaColumn), Me.dt740_450.W3_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W3_AccTot() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_AccTotColumn), Me.dt740_450.W3_AccTotColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W3_AccTotColumn), Value, Me.dt740_450.W3_AccTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W3_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_AccTotColumn), Me.dt740_450.W3_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W3_IAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IAccColumn), Me.dt740_450.W3_IAccColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W3_IAccColumn), Value, Me.dt740_450.W3_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W3_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IAccColumn), Me.dt740_450.W3_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W3_IAccDaVers() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IAccDaVersColumn), Me.dt740_450.W3_IAccDaVersColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W3_IAccDaVersColumn), Value, Me.dt740_450.W3_IAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W3_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IAccDaVersColumn), Me.dt740_450.W3_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W3_IIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IIAccColumn), Me.dt740_450.W3_IIAccColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W3_IIAccColumn), Value, Me.dt740_450.W3_IIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W3_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IIAccColumn), Me.dt740_450.W3_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W3_IIAccDaVers() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IIAccDaVersColumn), Me.dt740_450.W3_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W3_IIAccDaVersColumn), Value, Me.dt740_450.W3_IIAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W3_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IIAccDaVersColumn), Me.dt740_450.W3_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property W3_IrpCre() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IrpCreColumn), Me.dt740_450.W3_IrpCreColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_450.W3_IrpCreColumn), Value, Me.dt740_450.W3_IrpCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property W3_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_450.W3_IrpCreColumn), Me.dt740_450.W3_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

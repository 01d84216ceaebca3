Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_097
    Inherits DataSetBase
    
    Partial Public Class _740_097Row
        Inherits DataRowBase
        
        Public ReadOnly Property U17DiCuic1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic1Column), dt740_097.U17DiCuic1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic2() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic2Column), dt740_097.U17DiCuic2Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic2Column), value, dt740_097.U17DiCuic2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic2Column), dt740_097.U17DiCuic2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic3() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic3Column), dt740_097.U17DiCuic3Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic3Column), value, dt740_097.U17DiCuic3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic3Column), dt740_097.U17DiCuic3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic4() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic4Column), dt740_097.U17DiCuic4Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic4Column), value, dt740_097.U17DiCuic4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic4Column), dt740_097.U17DiCuic4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic5() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic5Column), dt740_097.U17DiCuic5Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic5Column), value, dt740_097.U17DiCuic5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic5Column), dt740_097.U17DiCuic5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic6() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic6Column), dt740_097.U17DiCuic6Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic6Column), value, dt740_097.U17DiCuic6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic6Column), dt740_097.U17DiCuic6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic7() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic7Column), dt740_097.U17DiCuic7Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic7Column), value, dt740_097.U17DiCuic7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic7Column), dt740_097.U17DiCuic7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic8() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic8Column), dt740_097.U17DiCuic8Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic8Column), value, dt740_097.U17DiCuic8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic8Column), dt740_097.U17DiCuic8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic9() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic9Column), dt740_097.U17DiCuic9Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic9Column), value, dt740_097.U17DiCuic9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic9Column), dt740_097.U17DiCuic9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic10() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic10Column), dt740_097.U17DiCuic10Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic10Column), value, dt740_097.U17DiCuic10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic10Column), dt740_097.U17DiCuic10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U17DiCuic11() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic11Column), dt740_097.U17DiCuic11Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.U17DiCuic11Column), value, dt740_097.U17DiCuic11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U17DiCuic11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.U17DiCuic11Column), dt740_097.U17DiCuic11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S10_1_ResF24() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.S10_1_ResF24Column), dt740_097.S10_1_ResF24Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.S10_1_ResF24Column), value, dt740_097.S10_1_ResF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S10_1_ResF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.S10_1_ResF24Column), dt740_097.S10_1_ResF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TrasfF24_1() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.TrasfF24_1Column), dt740_097.TrasfF24_1Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.TrasfF24_1Column), value, dt740_097.TrasfF24_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.TrasfF24_1Column), dt740_097.TrasfF24_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TrasfF24_2() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.TrasfF24_2Column), dt740_097.TrasfF24_2Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.TrasfF24_2Column), value, dt740_097.TrasfF24_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.TrasfF24_2Column), dt740_097.TrasfF24_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TrasfF24_3() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.TrasfF24_3Column), dt740_097.TrasfF24_3Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.TrasfF24_3Column), value, dt740_097.TrasfF24_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.TrasfF24_3Column), dt740_097.TrasfF24_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DiCuiRegIst() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.DiCuiRegIstColumn), dt740_097.DiCuiRegIstColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.DiCuiRegIstColumn), value, dt740_097.DiCuiRegIstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiCuiRegIst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.DiCuiRegIstColumn), dt740_097.DiCuiRegIstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DiCui2007Aut() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.DiCui2007AutColumn), dt740_097.DiCui2007AutColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.DiCui2007AutColumn), value, dt740_097.DiCui2007AutColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiCui2007Aut(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.DiCui2007AutColumn), dt740_097.DiCui2007AutColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DiCui2007Ist() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.DiCui2007IstColumn), dt740_097.DiCui2007IstColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.DiCui2007IstColumn), value, dt740_097.DiCui2007IstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiCui2007Ist(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.DiCui2007IstColumn), dt740_097.DiCui2007IstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ContrCO2_50() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.ContrCO2_50Column), dt740_097.ContrCO2_50Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.ContrCO2_50Column), value, dt740_097.ContrCO2_50Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrCO2_50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.ContrCO2_50Column), dt740_097.ContrCO2_50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ContrCO2_95() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.ContrCO2_95Column), dt740_097.ContrCO2_95Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.ContrCO2_95Column), value, dt740_097.ContrCO2_95Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrCO2_95(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.ContrCO2_95Column), dt740_097.ContrCO2_95Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ContrCO2_120() As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.ContrCO2_120Column), dt740_097.ContrCO2_120Column.ColumnName, False)
            End Get
            Set
                SetField(Of Long)(Me(Me.dt740_097.ContrCO2_120Column), value, dt740_097.ContrCO2_120Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrCO2_120(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(Me.dt740_097.ContrCO2_120Column), dt740_097.ContrCO2_120Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreA9I() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me(Me.dt740_097.CreA9IColumn), dt740_097.CreA9IColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_097.CreA9IColumn), value, dt740_097.CreA9IColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreA9I(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me(Me.dt740_097.CreA9IColumn), dt740_097.CreA9IColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreA9II() As Decimal
            Get
                Return GetFieldDec(Of Object)(Me(Me.dt740_097.CreA9IIColumn), dt740_097.CreA9IIColumn.ColumnName, False)
            End Get
            Set
                SetField(Of Decimal)(Me(Me.dt740_097.CreA9IIColumn), value, dt740_097.CreA9IIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreA9II(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Of Object)(Me(Me.dt740_097.CreA9IIColumn), dt740_097.CreA9IIColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class

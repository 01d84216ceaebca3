Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds740_020
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_020Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property R9_RITA() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_RITAColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_RITAColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_RITAColumn), value, Me.dt740_020.R9_RITAColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_RITA(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_RITAColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R9_AddReg() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_AddRegColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_AddRegColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_AddRegColumn), value, Me.dt740_020.R9_AddRegColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_AddReg(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_AddRegColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R9_Acc() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_AccColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_AccColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_AccColumn), value, Me.dt740_020.R9_AccColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_Acc(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_AccColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R9_SaldoAddCom() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_SaldoAddComColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_SaldoAddComColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_SaldoAddComColumn), value, Me.dt740_020.R9_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_SaldoAddComColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R9_AccCor() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_AccCorColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_AccCorColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_AccCorColumn), value, Me.dt740_020.R9_AccCorColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_AccCor(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_AccCorColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9_CodTra390() As Short
            Get
                Dim item As Object = Me(Me.dt740_020.R9_CodTra390Column)
                Return MyBase.GetFieldShort(item, Me.dt740_020.R9_CodTra390Column.ColumnName)
            End Get
            Set
                If ("0|1|2".Contains(value.ToString()) = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R9_CodTra390 della tabella 740_020", value.ToString()))
                Else
                    MyBase.SetField(Me(Me.dt740_020.R9_CodTra390Column), value, Me.dt740_020.R9_CodTra390Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Overloads Property R9_Tra391() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_Tra391Column)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_Tra391Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_Tra391Column), value, Me.dt740_020.R9_Tra391Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_Tra391(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_Tra391Column)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R9_QuoReddEse() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_QuoReddEseColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_QuoReddEseColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_QuoReddEseColumn), value, Me.dt740_020.R9_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_QuoReddEseColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R9_Ese463() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_Ese463Column)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_Ese463Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_Ese463Column), value, Me.dt740_020.R9_Ese463Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_Ese463(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_Ese463Column)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R9_RedLav721() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_RedLav721Column)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_RedLav721Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_RedLav721Column), value, Me.dt740_020.R9_RedLav721Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_RedLav721Column)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R9_Bonus723() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R9_Bonus723Column)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R9_Bonus723Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_Bonus723Column), value, Me.dt740_020.R9_Bonus723Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R9_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R9_Bonus723Column)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R9_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9_GGBonus726() As Short
            Get
                Dim item As Object = Me(Me.dt740_020.R9_GGBonus726Column)
                Return MyBase.GetFieldShort(item, Me.dt740_020.R9_GGBonus726Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_GGBonus726Column), value, Me.dt740_020.R9_GGBonus726Column.ColumnName)
            End Set
        End Property
        
        Public Property R9_DaCU() As String
            Get
                Dim item As Object = Me(Me.dt740_020.R9_DaCUColumn)
                Return MyBase.GetFieldString(item, Me.dt740_020.R9_DaCUColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R9_DaCUColumn), value, Me.dt740_020.R9_DaCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property R10_CodPen() As Short
            Get
                Dim item As Object = Me(Me.dt740_020.R10_CodPenColumn)
                Return MyBase.GetFieldShort(item, Me.dt740_020.R10_CodPenColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|7|8|9".Contains(value.ToString()) = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R10_CodPen della tabella 740_020", value.ToString()))
                Else
                    MyBase.SetField(Me(Me.dt740_020.R10_CodPenColumn), value, Me.dt740_020.R10_CodPenColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property R10_TfrAssente() As Short
            Get
                Dim item As Object = Me(Me.dt740_020.R10_TfrAssenteColumn)
                Return MyBase.GetFieldShort(item, Me.dt740_020.R10_TfrAssenteColumn.ColumnName)
            End Get
            Set
                If ("0|1|2".Contains(value.ToString()) = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R10_TfrAssente della tabella 740_020", value.ToString()))
                Else
                    MyBase.SetField(Me(Me.dt740_020.R10_TfrAssenteColumn), value, Me.dt740_020.R10_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property R10_AzzGG() As String
            Get
                Dim item As Object = Me(Me.dt740_020.R10_AzzGGColumn)
                Return MyBase.GetFieldString(item, Me.dt740_020.R10_AzzGGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R10_AzzGGColumn), value, Me.dt740_020.R10_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        Public Property R10_GGTot() As Short
            Get
                Dim item As Object = Me(Me.dt740_020.R10_GGTotColumn)
                Return MyBase.GetFieldShort(item, Me.dt740_020.R10_GGTotColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R10_GGTotColumn), value, Me.dt740_020.R10_GGTotColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property R10_Redd() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R10_ReddColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R10_ReddColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R10_ReddColumn), value, Me.dt740_020.R10_ReddColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R10_Redd(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R10_ReddColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R10_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R10_ReddEsteri() As Short
            Get
                Dim item As Object = Me(Me.dt740_020.R10_ReddEsteriColumn)
                Return MyBase.GetFieldShort(item, Me.dt740_020.R10_ReddEsteriColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|5|6".Contains(value.ToString()) = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R10_ReddEsteri della tabella 740_020", value.ToString()))
                Else
                    MyBase.SetField(Me(Me.dt740_020.R10_ReddEsteriColumn), value, Me.dt740_020.R10_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Overloads Property R10_Riten() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R10_RitenColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R10_RitenColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R10_RitenColumn), value, Me.dt740_020.R10_RitenColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R10_Riten(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R10_RitenColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R10_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R10_RITA() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R10_RITAColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R10_RITAColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R10_RITAColumn), value, Me.dt740_020.R10_RITAColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R10_RITA(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R10_RITAColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R10_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R10_AddReg() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R10_AddRegColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R10_AddRegColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R10_AddRegColumn), value, Me.dt740_020.R10_AddRegColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R10_AddReg(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R10_AddRegColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R10_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R10_Acc() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R10_AccColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R10_AccColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R10_AccColumn), value, Me.dt740_020.R10_AccColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R10_Acc(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R10_AccColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R10_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property R10_SaldoAddCom() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R10_SaldoAddComColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R10_SaldoAddComColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R10_SaldoAddComColumn), value, Me.dt740_020.R10_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance","CA1811:AvoidUncalledPrivateCode")>  _
        Public Overloads ReadOnly Property R10_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
            Dim item As Object = Me(Me.dt740_020.R10_SaldoAddComColumn)
            Return MyBase.GetFieldlong(item, Me.dt740_020.R10_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R10_AccCor() As Long
            Get
                Dim item As Object = Me(Me.dt740_020.R10_AccCorColumn)
                Return MyBase.GetFieldlong(item, Me.dt740_020.R10_AccCorColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_020.R10_AccCorColumn), value, Me.dt740_020.R10_AccCorColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

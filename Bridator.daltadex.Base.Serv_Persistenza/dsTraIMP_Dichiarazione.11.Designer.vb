Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System
Imports System.Data
Imports System.Runtime.CompilerServices
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits DataRowBase
        
        Public Property F102ImpB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F102ImpBColumn), Me.dtIMP_072.F102ImpBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F102ImpBColumn), value, Me.dtIMP_072.F102ImpBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102ImpB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F102ImpBColumn), Me.dtIMP_072.F102ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F102CodC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.F102CodCColumn), Me.dtIMP_072.F102CodCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_072.F102CodCColumn), value, Me.dtIMP_072.F102CodCColumn.ColumnName)
            End Set
        End Property
        
        Public Property F102ImpC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F102ImpCColumn), Me.dtIMP_072.F102ImpCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F102ImpCColumn), value, Me.dtIMP_072.F102ImpCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F102ImpCColumn), Me.dtIMP_072.F102ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F102CodD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.F102CodDColumn), Me.dtIMP_072.F102CodDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_072.F102CodDColumn), value, Me.dtIMP_072.F102CodDColumn.ColumnName)
            End Set
        End Property
        
        Public Property F102ImpD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F102ImpDColumn), Me.dtIMP_072.F102ImpDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F102ImpDColumn), value, Me.dtIMP_072.F102ImpDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F102ImpDColumn), Me.dtIMP_072.F102ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F102() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F102Column), Me.dtIMP_072.F102Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F102Column), value, Me.dtIMP_072.F102Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F102(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F102Column), Me.dtIMP_072.F102Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F103CodA() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.F103CodAColumn), Me.dtIMP_072.F103CodAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_072.F103CodAColumn), value, Me.dtIMP_072.F103CodAColumn.ColumnName)
            End Set
        End Property
        
        Public Property F103ImpA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103ImpAColumn), Me.dtIMP_072.F103ImpAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F103ImpAColumn), value, Me.dtIMP_072.F103ImpAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F103ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103ImpAColumn), Me.dtIMP_072.F103ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F103CodB() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.F103CodBColumn), Me.dtIMP_072.F103CodBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_072.F103CodBColumn), value, Me.dtIMP_072.F103CodBColumn.ColumnName)
            End Set
        End Property
        
        Public Property F103ImpB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103ImpBColumn), Me.dtIMP_072.F103ImpBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F103ImpBColumn), value, Me.dtIMP_072.F103ImpBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F103ImpB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103ImpBColumn), Me.dtIMP_072.F103ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F103CodC() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.F103CodCColumn), Me.dtIMP_072.F103CodCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_072.F103CodCColumn), value, Me.dtIMP_072.F103CodCColumn.ColumnName)
            End Set
        End Property
        
        Public Property F103ImpC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103ImpCColumn), Me.dtIMP_072.F103ImpCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F103ImpCColumn), value, Me.dtIMP_072.F103ImpCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F103ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103ImpCColumn), Me.dtIMP_072.F103ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F103CodD() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.F103CodDColumn), Me.dtIMP_072.F103CodDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtIMP_072.F103CodDColumn), value, Me.dtIMP_072.F103CodDColumn.ColumnName)
            End Set
        End Property
        
        Public Property F103ImpD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103ImpDColumn), Me.dtIMP_072.F103ImpDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F103ImpDColumn), value, Me.dtIMP_072.F103ImpDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F103ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103ImpDColumn), Me.dtIMP_072.F103ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F103() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103Column), Me.dtIMP_072.F103Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F103Column), value, Me.dtIMP_072.F103Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F103(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F103Column), Me.dtIMP_072.F103Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F104() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F104Column), Me.dtIMP_072.F104Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F104Column), value, Me.dtIMP_072.F104Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F104(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F104Column), Me.dtIMP_072.F104Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F105() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F105Column), Me.dtIMP_072.F105Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F105Column), value, Me.dtIMP_072.F105Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F105(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F105Column), Me.dtIMP_072.F105Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c1_Tot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c1_TotColumn), Me.dtIMP_072.F118_c1_TotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F118_c1_TotColumn), value, Me.dtIMP_072.F118_c1_TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c1_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c1_TotColumn), Me.dtIMP_072.F118_c1_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c2_Tot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c2_TotColumn), Me.dtIMP_072.F118_c2_TotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F118_c2_TotColumn), value, Me.dtIMP_072.F118_c2_TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c2_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c2_TotColumn), Me.dtIMP_072.F118_c2_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c3Column), Me.dtIMP_072.F118_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F118_c3Column), value, Me.dtIMP_072.F118_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c3Column), Me.dtIMP_072.F118_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c4Column), Me.dtIMP_072.F118_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F118_c4Column), value, Me.dtIMP_072.F118_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c4Column), Me.dtIMP_072.F118_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c5Column), Me.dtIMP_072.F118_c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F118_c5Column), value, Me.dtIMP_072.F118_c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c5Column), Me.dtIMP_072.F118_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c6Column), Me.dtIMP_072.F118_c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F118_c6Column), value, Me.dtIMP_072.F118_c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F118_c6Column), Me.dtIMP_072.F118_c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F119_c5Column), Me.dtIMP_072.F119_c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F119_c5Column), value, Me.dtIMP_072.F119_c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F119_c5Column), Me.dtIMP_072.F119_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F119_c6Column), Me.dtIMP_072.F119_c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.F119_c6Column), value, Me.dtIMP_072.F119_c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.F119_c6Column), Me.dtIMP_072.F119_c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_410
    Inherits DataSetBase
    
    Partial Public Class _740_410Row
        Inherits DataRowBase
        
        Public Property O24Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O24Rev2Column), Me.dt740_410.O24Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O24Rev2Column), Value, Me.dt740_410.O24Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O25Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O25Opz1Column), Me.dt740_410.O25Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O25Opz1Column), Value, Me.dt740_410.O25Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O25Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O25Rev2Column), Me.dt740_410.O25Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O25Rev2Column), Value, Me.dt740_410.O25Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O26Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O26Opz1Column), Me.dt740_410.O26Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O26Opz1Column), Value, Me.dt740_410.O26Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O26Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O26Rev2Column), Me.dt740_410.O26Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O26Rev2Column), Value, Me.dt740_410.O26Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O27Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O27Opz1Column), Me.dt740_410.O27Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O27Opz1Column), Value, Me.dt740_410.O27Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O30Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O30Opz1Column), Me.dt740_410.O30Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O30Opz1Column), Value, Me.dt740_410.O30Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O30Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O30Rev2Column), Me.dt740_410.O30Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O30Rev2Column), Value, Me.dt740_410.O30Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O31Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O31Opz1Column), Me.dt740_410.O31Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O31Opz1Column), Value, Me.dt740_410.O31Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O31Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O31Rev2Column), Me.dt740_410.O31Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O31Rev2Column), Value, Me.dt740_410.O31Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O32Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O32Opz1Column), Me.dt740_410.O32Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O32Opz1Column), Value, Me.dt740_410.O32Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O32Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O32Rev2Column), Me.dt740_410.O32Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O32Rev2Column), Value, Me.dt740_410.O32Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O33Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O33Opz1Column), Me.dt740_410.O33Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O33Opz1Column), Value, Me.dt740_410.O33Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O33Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O33Rev2Column), Me.dt740_410.O33Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O33Rev2Column), Value, Me.dt740_410.O33Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O34Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O34Opz1Column), Me.dt740_410.O34Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O34Opz1Column), Value, Me.dt740_410.O34Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O34Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O34Rev2Column), Me.dt740_410.O34Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O34Rev2Column), Value, Me.dt740_410.O34Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O34Rev3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O34Rev3Column), Me.dt740_410.O34Rev3Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O34Rev3Column), Value, Me.dt740_410.O34Rev3Column.ColumnName)
            End Set
        End Property
        
        Public Property O35Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O35Opz1Column), Me.dt740_410.O35Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O35Opz1Column), Value, Me.dt740_410.O35Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O35Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O35Rev2Column), Me.dt740_410.O35Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O35Rev2Column), Value, Me.dt740_410.O35Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O36Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O36Opz1Column), Me.dt740_410.O36Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O36Opz1Column), Value, Me.dt740_410.O36Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O36Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O36Rev2Column), Me.dt740_410.O36Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O36Rev2Column), Value, Me.dt740_410.O36Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O40Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O40Opz1Column), Me.dt740_410.O40Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O40Opz1Column), Value, Me.dt740_410.O40Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O40Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O40Rev2Column), Me.dt740_410.O40Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O40Rev2Column), Value, Me.dt740_410.O40Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O50Opz1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O50Opz1Column), Me.dt740_410.O50Opz1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O50Opz1Column), Value, Me.dt740_410.O50Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O50Rev2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.O50Rev2Column), Me.dt740_410.O50Rev2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.O50Rev2Column), Value, Me.dt740_410.O50Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_410.Sys_NumArcColumn), Me.dt740_410.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.Sys_NumArcColumn), Value, Me.dt740_410.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_410.Sys_IdentityColumn), Me.dt740_410.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.Sys_IdentityColumn), Value, Me.dt740_410.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_410.Sys_NumDicColumn), Me.dt740_410.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_410.Sys_NumDicColumn), Value, Me.dt740_410.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

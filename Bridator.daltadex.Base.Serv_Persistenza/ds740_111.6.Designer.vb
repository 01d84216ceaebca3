Option Strict Off
Option Explicit On

Partial Public Class ds740_111
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_111Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N6_RecAgeZES As Long
            Get
                Dim dummy As Object = Me(Me.dt740_111.N6_RecAgeZESColumn)
                Dim result As Long = MyBase.GetFieldlong(dummy, Me.dt740_111.N6_RecAgeZESColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_111.N6_RecAgeZESColumn), dummy) Then Me(Me.dt740_111.N6_RecAgeZESColumn) = dummy
                Return result
            End Get
            
            Set
                Dim dummy As Object = Me(Me.dt740_111.N6_RecAgeZESColumn)
                MyBase.SetField(dummy, value, Me.dt740_111.N6_RecAgeZESColumn.ColumnName)
                Me(Me.dt740_111.N6_RecAgeZESColumn) = dummy
            End Set
        End Property
        
        Public ReadOnly Property N6_RecAgeZES(ByVal bolNegative As Boolean) As Long
            Get
                Dim dummy As Object = Me(Me.dt740_111.N6_RecAgeZESColumn)
                Dim result As Long = MyBase.GetFieldlong(dummy, Me.dt740_111.N6_RecAgeZESColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_111.N6_RecAgeZESColumn), dummy) Then Me(Me.dt740_111.N6_RecAgeZESColumn) = dummy
                Return result
            End Get
        End Property
        
        Public Property Sys_NumArc As String
            Get
                Dim dummy As Object = Me(Me.dt740_111.Sys_NumArcColumn)
                Dim result As String = MyBase.GetFieldString(dummy, Me.dt740_111.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_111.Sys_NumArcColumn), dummy) Then Me(Me.dt740_111.Sys_NumArcColumn) = dummy
                Return result
            End Get
            
            Set
                Dim dummy As Object = Me(Me.dt740_111.Sys_NumArcColumn)
                MyBase.SetField(dummy, value, Me.dt740_111.Sys_NumArcColumn.ColumnName)
                Me(Me.dt740_111.Sys_NumArcColumn) = dummy
            End Set
        End Property
        
        Public Property Sys_Identity As Integer
            Get
                Dim dummy As Object = Me(Me.dt740_111.Sys_IdentityColumn)
                Dim result As Integer = MyBase.GetFieldInt(dummy, Me.dt740_111.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_111.Sys_IdentityColumn), dummy) Then Me(Me.dt740_111.Sys_IdentityColumn) = dummy
                Return result
            End Get
            
            Set
                Dim dummy As Object = Me(Me.dt740_111.Sys_IdentityColumn)
                MyBase.SetField(dummy, value, Me.dt740_111.Sys_IdentityColumn.ColumnName)
                Me(Me.dt740_111.Sys_IdentityColumn) = dummy
            End Set
        End Property
        
        Public Property Sys_NumDic As Integer
            Get
                Dim dummy As Object = Me(Me.dt740_111.Sys_NumDicColumn)
                Dim result As Integer = MyBase.GetFieldInt(dummy, Me.dt740_111.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_111.Sys_NumDicColumn), dummy) Then Me(Me.dt740_111.Sys_NumDicColumn) = dummy
                Return result
            End Get
            
            Set
                Dim dummy As Object = Me(Me.dt740_111.Sys_NumDicColumn)
                MyBase.SetField(dummy, value, Me.dt740_111.Sys_NumDicColumn.ColumnName)
                Me(Me.dt740_111.Sys_NumDicColumn) = dummy
            End Set
        End Property
        
    End Class
    
End Class

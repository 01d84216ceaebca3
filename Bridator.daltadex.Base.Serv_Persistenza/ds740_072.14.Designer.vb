Option Strict Off
Option Explicit On

Partial Public Class ds740_072
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property TotRettMinusv() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.TotRettMinusvColumn), Me.dt740_072.TotRettMinusvColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.TotRettMinusvColumn), value, Me.dt740_072.TotRettMinusvColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotRettMinusv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.TotRettMinusvColumn), Me.dt740_072.TotRettMinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TotRettSopravvPass() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.TotRettSopravvPassColumn), Me.dt740_072.TotRettSopravvPassColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.TotRettSopravvPassColumn), value, Me.dt740_072.TotRettSopravvPassColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotRettSopravvPass(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.TotRettSopravvPassColumn), Me.dt740_072.TotRettSopravvPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TotRettPerdCred() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.TotRettPerdCredColumn), Me.dt740_072.TotRettPerdCredColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.TotRettPerdCredColumn), value, Me.dt740_072.TotRettPerdCredColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TotRettPerdCred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.TotRettPerdCredColumn), Me.dt740_072.TotRettPerdCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RedditoCPB25() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.RedditoCPB25Column), Me.dt740_072.RedditoCPB25Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.RedditoCPB25Column), value, Me.dt740_072.RedditoCPB25Column.ColumnName)
            End Set
        End Property
        
        Public Property RedditoCPB_26() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.RedditoCPB_26Column), Me.dt740_072.RedditoCPB_26Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.RedditoCPB_26Column), value, Me.dt740_072.RedditoCPB_26Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_072.Sys_NumArcColumn), Me.dt740_072.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.Sys_NumArcColumn), value, Me.dt740_072.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_072.Sys_IdentityColumn), Me.dt740_072.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.Sys_IdentityColumn), value, Me.dt740_072.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_072.Sys_NumDicColumn), Me.dt740_072.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_072.Sys_NumDicColumn), value, Me.dt740_072.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
        
End Class

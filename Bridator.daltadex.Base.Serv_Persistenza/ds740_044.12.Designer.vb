Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports Bridator.Framework.Base
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_044
    Inherits DataSetBase
	
	Partial Public Class _740_044Row
		Inherits DataRowBase
		
		
		Public ReadOnly Property TotRettPerdCred(ByVal bolNegative As Boolean) As Long
            Get
				Return GetFieldlong(Me(Me.dt740_044.TotRettPerdCredColumn), Me.dt740_044.TotRettPerdCredColumn.ColumnName, bolNegative)
			End Get
		End Property
		
        Public Property RedditoCPB25 As String
            Get
                Return GetFieldString(Me(Me.dt740_044.RedditoCPB25Column), _
                                   Me.dt740_044.RedditoCPB25Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_044.RedditoCPB25Column), _
                         value, _
                         Me.dt740_044.RedditoCPB25Column.ColumnName)
            End Set
        End Property

        Public Property RedditoCPB_26 As String
            Get
                Return GetFieldString(Me(Me.dt740_044.RedditoCPB_26Column), _
                                      Me.dt740_044.RedditoCPB_26Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_044.RedditoCPB_26Column), _
                         value, _
                         Me.dt740_044.RedditoCPB_26Column.ColumnName)
            End Set
        End Property

        Public Property TassReddConc_Calc() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_044.TassReddConc_CalcColumn), Me.dt740_044.TassReddConc_CalcColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_044.TassReddConc_CalcColumn), value, Me.dt740_044.TassReddConc_CalcColumn.ColumnName)
            End Set
        End Property

        Public Property TassReddConc_Combo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_044.TassReddConc_ComboColumn), Me.dt740_044.TassReddConc_ComboColumn.ColumnName)
            End Get
            Set(bolNegative As Short)
                Dim intVal As Int32
                intVal = bolNegative

                If (Not ("0|1|2".Contains(intVal.ToString()))) Then
                    MsgBox("Il valore " & intVal.ToString & " non e' un valore ammesso nel combo associato " &
                               "alla colonna TassReddConc_Combo della tabella 740_044", _
               MsgBoxStyle.OkOnly)
                    Exit Property
                End If

                SetField(Me(Me.dt740_044.TassReddConc_ComboColumn), bolNegative, Me.dt740_044.TassReddConc_ComboColumn.ColumnName)
            End Set
        End Property

        Public Property P04Reddito() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.P04RedditoColumn), Me.dt740_044.P04RedditoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_044.P04RedditoColumn), Value, Me.dt740_044.P04RedditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P04Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.P04RedditoColumn), Me.dt740_044.P04RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc As String
            Get
                Return GetFieldString(Me(Me.dt740_044.Sys_NumArcColumn), _
                                    Me.dt740_044.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_044.Sys_NumArcColumn), _
                        Value, _
                        Me.dt740_044.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_044.Sys_IdentityColumn), _
                                        Me.dt740_044.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_044.Sys_IdentityColumn), _
                        Value, _
                        Me.dt740_044.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic As Integer
            Get
                Return GetFieldInt(Me(Me.dt740_044.Sys_NumDicColumn), _
                                        Me.dt740_044.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt740_044.Sys_NumDicColumn), _
                        Value, _
                        Me.dt740_044.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
	
End Class

Option Explicit On
Option Infer Off
Imports Bridator.Framework.Base.Serv_DefBase

Imports System
Imports System.Data

Partial Public Class ds740_015
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class _740_015Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property CP9Variazioni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_015.CP9VariazioniColumn), Me.dt740_015.CP9VariazioniColumn.ColumnName, False)
            End Get
            Set(ByVal propVal As Long)
                Me.SetField(Of Long)(Me(Me.dt740_015.CP9VariazioniColumn), propVal, Me.dt740_015.CP9VariazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP9Variazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_015.CP9VariazioniColumn), Me.dt740_015.CP9VariazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP9RedditoConcVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_015.CP9RedditoConcVarColumn), Me.dt740_015.CP9RedditoConcVarColumn.ColumnName, False)
            End Get
            Set(ByVal propVal As Long)
                Me.SetField(Of Long)(Me(Me.dt740_015.CP9RedditoConcVarColumn), propVal, Me.dt740_015.CP9RedditoConcVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP9RedditoConcVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_015.CP9RedditoConcVarColumn), Me.dt740_015.CP9RedditoConcVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP9PerdNonComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_015.CP9PerdNonCompColumn), Me.dt740_015.CP9PerdNonCompColumn.ColumnName, False)
            End Get
            Set(ByVal propVal As Long)
                Me.SetField(Of Long)(Me(Me.dt740_015.CP9PerdNonCompColumn), propVal, Me.dt740_015.CP9PerdNonCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP9PerdNonComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_015.CP9PerdNonCompColumn), Me.dt740_015.CP9PerdNonCompColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property CP12Cessazione() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_015.CP12CessazioneColumn), Me.dt740_015.CP12CessazioneColumn.ColumnName)
            End Get
            Set(ByVal propVal As Short)
                If Not "0|1|2|3|5|6|7".Contains(propVal.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP12Cessazione della tabella 740_015", propVal.ToString))
                    Exit Property
                End If

                Me.SetField(Of Short)(Me(Me.dt740_015.CP12CessazioneColumn), propVal, Me.dt740_015.CP12CessazioneColumn.ColumnName)
            End Set
        End Property
        Public Property CP12Decadenza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_015.CP12DecadenzaColumn), Me.dt740_015.CP12DecadenzaColumn.ColumnName)
            End Get
            Set(ByVal propVal As Short)
                If Not "0|1|2|3|4|5".Contains(propVal.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP12Decadenza della tabella 740_015", propVal.ToString))
                    Exit Property
                End If

                Me.SetField(Of Short)(Me(Me.dt740_015.CP12DecadenzaColumn), propVal, Me.dt740_015.CP12DecadenzaColumn.ColumnName)
            End Set
        End Property

        Public Property CP12Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_015.CP12AnnoColumn), Me.dt740_015.CP12AnnoColumn.ColumnName)
            End Get
            Set(ByVal propVal As String)
                Me.SetField(Of String)(Me(Me.dt740_015.CP12AnnoColumn), propVal, Me.dt740_015.CP12AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property RedditoCPB25() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_015.RedditoCPB25Column), Me.dt740_015.RedditoCPB25Column.ColumnName)
            End Get
            Set(ByVal propVal As String)
                Me.SetField(Of String)(Me(Me.dt740_015.RedditoCPB25Column), propVal, Me.dt740_015.RedditoCPB25Column.ColumnName)
            End Set
        End Property

        Public Property RedditoCPB_26() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_015.RedditoCPB_26Column), Me.dt740_015.RedditoCPB_26Column.ColumnName)
            End Get
            Set(ByVal propVal As String)
                Me.SetField(Of String)(Me(Me.dt740_015.RedditoCPB_26Column), propVal, Me.dt740_015.RedditoCPB_26Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_015.Sys_NumArcColumn), Me.dt740_015.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal propVal As String)
                Me.SetField(Of String)(Me(Me.dt740_015.Sys_NumArcColumn), propVal, Me.dt740_015.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_015.Sys_IdentityColumn), Me.dt740_015.Sys_IdentityColumn.ColumnName)

            End Get
            Set(ByVal propVal As Integer)
                Me.SetField(Of Integer)(Me(Me.dt740_015.Sys_IdentityColumn), propVal, Me.dt740_015.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_015.Sys_NumDicColumn), Me.dt740_015.Sys_NumDicColumn.ColumnName)

            End Get
            Set(ByVal propVal As Integer)
                Me.SetField(Of Integer)(Me(Me.dt740_015.Sys_NumDicColumn), propVal, Me.dt740_015.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class

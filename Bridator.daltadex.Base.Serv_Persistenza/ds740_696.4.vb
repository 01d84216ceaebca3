' Typed properties on the _740_696Row partial class read and write four columns of the owning
' dt740_696 table. Each getter passes the cell value and that column's name to the base-class
' helper matching the property type. Each setter hands the new value and the column name to
' SetField.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_696
    Inherits DataSetBase

    Partial Public Class _740_696Row
        Inherits DataRowBase

        ''' <summary>
        ''' The optional bolNegative flag goes only to GetFieldlong when the value is read; an
        ''' assignment does not use it.
        ''' </summary>
        Public Property SpesaDetraibile(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.SpesaDetraibileColumn), Me.dt740_696.SpesaDetraibileColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_696.SpesaDetraibileColumn), value, Me.dt740_696.SpesaDetraibileColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A string column, read through GetFieldString rather than the Long or Integer helpers.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.Sys_NumArcColumn), Me.dt740_696.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_696.Sys_NumArcColumn), value, Me.dt740_696.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' An integer column, read through GetFieldInt; Sys_NumDic below follows the same pattern.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_696.Sys_IdentityColumn), Me.dt740_696.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt740_696.Sys_IdentityColumn), value, Me.dt740_696.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_696.Sys_NumDicColumn), Me.dt740_696.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt740_696.Sys_NumDicColumn), value, Me.dt740_696.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

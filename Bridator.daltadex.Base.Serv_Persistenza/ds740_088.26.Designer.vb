Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_088
    Inherits DataSetBase
    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property NumIns_RR_sezIII() As Long
            Get
                Return Me.GetFieldLong(Me.Item(Me.dt740_088.NumIns_RR_sezIIIColumn), Me.dt740_088.NumIns_RR_sezIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RR_sezIIIColumn), Value, Me.dt740_088.NumIns_RR_sezIIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumTSezIX() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumTSezIXColumn), Me.dt740_088.NumTSezIXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumTSezIXColumn), Value, Me.dt740_088.NumTSezIXColumn.ColumnName)
            End Set
        End Property
        Public Property IndiceISA() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_088.IndiceISAColumn), Me.dt740_088.IndiceISAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.IndiceISAColumn), Value, Me.dt740_088.IndiceISAColumn.ColumnName)
            End Set
        End Property
        Public Property MediaIndISA() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_088.MediaIndISAColumn), Me.dt740_088.MediaIndISAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.MediaIndISAColumn), Value, Me.dt740_088.MediaIndISAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumIns_RR_sezIII(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RR_sezIIIColumn), Me.dt740_088.NumIns_RR_sezIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property IndiceISA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_088.IndiceISAColumn), Me.dt740_088.IndiceISAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property MediaIndISA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_088.MediaIndISAColumn), Me.dt740_088.MediaIndISAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumIns_RC17() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumIns_RC17Column), Me.dt740_088.NumIns_RC17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RC17Column), Value, Me.dt740_088.NumIns_RC17Column.ColumnName)
            End Set
        End Property
        Public Property LasDelega() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasDelegaColumn), Me.dt740_088.LasDelegaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasDelegaColumn), Value, Me.dt740_088.LasDelegaColumn.ColumnName)
            End Set
        End Property
        Public Property LasRifiuto() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasRifiutoColumn), Me.dt740_088.LasRifiutoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasRifiutoColumn), Value, Me.dt740_088.LasRifiutoColumn.ColumnName)
            End Set
        End Property
        Public Property LasDelegaSucc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasDelegaSuccColumn), Me.dt740_088.LasDelegaSuccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasDelegaSuccColumn), Value, Me.dt740_088.LasDelegaSuccColumn.ColumnName)
            End Set
        End Property
        Public Property LasRifiutoSucc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasRifiutoSuccColumn), Me.dt740_088.LasRifiutoSuccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasRifiutoSuccColumn), Value, Me.dt740_088.LasRifiutoSuccColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.Sys_NumArcColumn), Me.dt740_088.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.Sys_NumArcColumn), Value, Me.dt740_088.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_088.Sys_IdentityColumn), Me.dt740_088.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.Sys_IdentityColumn), Value, Me.dt740_088.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_088.Sys_NumDicColumn), Me.dt740_088.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.Sys_NumDicColumn), Value, Me.dt740_088.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

Option Strict Off
Option Explicit On

Partial Public Class ds740_138
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_138Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property SpesaOnereCorr_29() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_29Column), dt740_138.SpesaOnereCorr_29Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereCorr_29Column), value, dt740_138.SpesaOnereCorr_29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_29(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_29Column), dt740_138.SpesaOnereCorr_29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Righi_30() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_138.Righi_30Column), dt740_138.Righi_30Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.Righi_30Column), value, dt740_138.Righi_30Column.ColumnName)
            End Set
        End Property

        Public Property SpesaOnereOld_30() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_30Column), dt740_138.SpesaOnereOld_30Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereOld_30Column), value, dt740_138.SpesaOnereOld_30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereOld_30(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_30Column), dt740_138.SpesaOnereOld_30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpesaOnereCorr_30() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_30Column), dt740_138.SpesaOnereCorr_30Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereCorr_30Column), value, dt740_138.SpesaOnereCorr_30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_30(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_30Column), dt740_138.SpesaOnereCorr_30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Righi_31() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_138.Righi_31Column), dt740_138.Righi_31Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.Righi_31Column), value, dt740_138.Righi_31Column.ColumnName)
            End Set
        End Property

        Public Property SpesaOnereOld_31() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_31Column), dt740_138.SpesaOnereOld_31Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereOld_31Column), value, dt740_138.SpesaOnereOld_31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereOld_31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_31Column), dt740_138.SpesaOnereOld_31Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpesaOnereCorr_31() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_31Column), dt740_138.SpesaOnereCorr_31Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereCorr_31Column), value, dt740_138.SpesaOnereCorr_31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_31Column), dt740_138.SpesaOnereCorr_31Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Righi_32() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_138.Righi_32Column), dt740_138.Righi_32Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.Righi_32Column), value, dt740_138.Righi_32Column.ColumnName)
            End Set
        End Property

        Public Property SpesaOnereOld_32() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_32Column), dt740_138.SpesaOnereOld_32Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereOld_32Column), value, dt740_138.SpesaOnereOld_32Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereOld_32(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_32Column), dt740_138.SpesaOnereOld_32Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpesaOnereCorr_32() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_32Column), dt740_138.SpesaOnereCorr_32Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereCorr_32Column), value, dt740_138.SpesaOnereCorr_32Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_32(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_32Column), dt740_138.SpesaOnereCorr_32Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Righi_33() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_138.Righi_33Column), dt740_138.Righi_33Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.Righi_33Column), value, dt740_138.Righi_33Column.ColumnName)
            End Set
        End Property

        Public Property SpesaOnereOld_33() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_33Column), dt740_138.SpesaOnereOld_33Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereOld_33Column), value, dt740_138.SpesaOnereOld_33Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereOld_33(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_33Column), dt740_138.SpesaOnereOld_33Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpesaOnereCorr_33() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_33Column), dt740_138.SpesaOnereCorr_33Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereCorr_33Column), value, dt740_138.SpesaOnereCorr_33Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_33(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_33Column), dt740_138.SpesaOnereCorr_33Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Righi_34() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_138.Righi_34Column), dt740_138.Righi_34Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.Righi_34Column), value, dt740_138.Righi_34Column.ColumnName)
            End Set
        End Property

        Public Property SpesaOnereOld_34() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_34Column), dt740_138.SpesaOnereOld_34Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereOld_34Column), value, dt740_138.SpesaOnereOld_34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereOld_34(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_34Column), dt740_138.SpesaOnereOld_34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpesaOnereCorr_34() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_34Column), dt740_138.SpesaOnereCorr_34Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereCorr_34Column), value, dt740_138.SpesaOnereCorr_34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_34(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_34Column), dt740_138.SpesaOnereCorr_34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Righi_35() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_138.Righi_35Column), dt740_138.Righi_35Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.Righi_35Column), value, dt740_138.Righi_35Column.ColumnName)
            End Set
        End Property

        Public Property SpesaOnereOld_35() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_35Column), dt740_138.SpesaOnereOld_35Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereOld_35Column), value, dt740_138.SpesaOnereOld_35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereOld_35(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereOld_35Column), dt740_138.SpesaOnereOld_35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpesaOnereCorr_35() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_35Column), dt740_138.SpesaOnereCorr_35Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.SpesaOnereCorr_35Column), value, dt740_138.SpesaOnereCorr_35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_35(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_138.SpesaOnereCorr_35Column), dt740_138.SpesaOnereCorr_35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_138.Sys_IdentityColumn), dt740_138.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.Sys_IdentityColumn), value, dt740_138.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_138.Sys_ProcessIdColumn), dt740_138.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.Sys_ProcessIdColumn), value, dt740_138.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_138.Sys_UserNumberColumn), dt740_138.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_138.Sys_UserNumberColumn), value, dt740_138.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
End Class

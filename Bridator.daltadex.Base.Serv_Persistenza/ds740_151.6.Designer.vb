Option Strict Off
Option Explicit On

Partial Public Class ds740_151
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_151Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property IRataIII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_151.IRataIIIColumn), Me.dt740_151.IRataIIIColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.IRataIIIColumn), value, Me.dt740_151.IRataIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRataIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_151.IRataIIIColumn), Me.dt740_151.IRataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IRata_VerIII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_151.IRata_VerIIIColumn), Me.dt740_151.IRata_VerIIIColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.IRata_VerIIIColumn), value, Me.dt740_151.IRata_VerIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IRata_VerIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_151.IRata_VerIIIColumn), Me.dt740_151.IRata_VerIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIRataIII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_151.IIRataIIIColumn), Me.dt740_151.IIRataIIIColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.IIRataIIIColumn), value, Me.dt740_151.IIRataIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIRataIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_151.IIRataIIIColumn), Me.dt740_151.IIRataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIRata_VerIII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_151.IIRata_VerIIIColumn), Me.dt740_151.IIRata_VerIIIColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.IIRata_VerIIIColumn), value, Me.dt740_151.IIRata_VerIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIRata_VerIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_151.IIRata_VerIIIColumn), Me.dt740_151.IIRata_VerIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9ReddSoggContr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9ReddSoggContrColumn), Me.dt740_151.R9ReddSoggContrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9ReddSoggContrColumn), value, Me.dt740_151.R9ReddSoggContrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R9ReddSoggContr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R9ReddSoggContrColumn), Me.dt740_151.R9ReddSoggContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property InsManIII() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_151.InsManIIIColumn), Me.dt740_151.InsManIIIColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna InsManIII della tabella 740_151", value.ToString()))
                Else
                    MyBase.SetField(Me(Me.dt740_151.InsManIIIColumn), value, Me.dt740_151.InsManIIIColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property NumIns_RR9() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.NumIns_RR9Column), Me.dt740_151.NumIns_RR9Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.NumIns_RR9Column), value, Me.dt740_151.NumIns_RR9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RR9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.NumIns_RR9Column), Me.dt740_151.NumIns_RR9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R9c8Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_151.R9c8FlagColumn), Me.dt740_151.R9c8FlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R9c8FlagColumn), value, Me.dt740_151.R9c8FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property R12c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c1Column), Me.dt740_151.R12c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R12c1Column), value, Me.dt740_151.R12c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c1Column), Me.dt740_151.R12c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c2Column), Me.dt740_151.R12c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R12c2Column), value, Me.dt740_151.R12c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c2Column), Me.dt740_151.R12c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c3Column), Me.dt740_151.R12c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R12c3Column), value, Me.dt740_151.R12c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c3Column), Me.dt740_151.R12c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c4Column), Me.dt740_151.R12c4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R12c4Column), value, Me.dt740_151.R12c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c4Column), Me.dt740_151.R12c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c5Column), Me.dt740_151.R12c5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R12c5Column), value, Me.dt740_151.R12c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c5Column), Me.dt740_151.R12c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c6Column), Me.dt740_151.R12c6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R12c6Column), value, Me.dt740_151.R12c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c6Column), Me.dt740_151.R12c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c7() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c7Column), Me.dt740_151.R12c7Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R12c7Column), value, Me.dt740_151.R12c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c7Column), Me.dt740_151.R12c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R12c8() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c8Column), Me.dt740_151.R12c8Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.R12c8Column), value, Me.dt740_151.R12c8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R12c8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_151.R12c8Column), Me.dt740_151.R12c8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_151.Sys_NumArcColumn), Me.dt740_151.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.Sys_NumArcColumn), value, Me.dt740_151.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_151.Sys_IdentityColumn), Me.dt740_151.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.Sys_IdentityColumn), value, Me.dt740_151.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_151.Sys_NumDicColumn), Me.dt740_151.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_151.Sys_NumDicColumn), value, Me.dt740_151.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

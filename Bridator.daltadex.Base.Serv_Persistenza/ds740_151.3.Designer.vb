Option Strict Off
Option Explicit On

Partial Public Class ds740_151
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_151Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_151 As _740_151DataTable
        
        Public Property R2ContrCompNoF24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2ContrCompNoF24Column), Me.dt740_151.R2ContrCompNoF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2ContrCompNoF24Column), Value, Me.dt740_151.R2ContrCompNoF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2ContrCompNoF24(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2ContrCompNoF24Column), Me.dt740_151.R2ContrCompNoF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2ConMinDeb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2ConMinDebColumn), Me.dt740_151.R2ConMinDebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2ConMinDebColumn), Value, Me.dt740_151.R2ConMinDebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2ConMinDeb(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2ConMinDebColumn), Me.dt740_151.R2ConMinDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2ConMinCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2ConMinCreColumn), Me.dt740_151.R2ConMinCreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2ConMinCreColumn), Value, Me.dt740_151.R2ConMinCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2ConMinCre(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2ConMinCreColumn), Me.dt740_151.R2ConMinCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2EccVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2EccVersColumn), Me.dt740_151.R2EccVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2EccVersColumn), Value, Me.dt740_151.R2EccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2EccVers(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2EccVersColumn), Me.dt740_151.R2EccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2Cre98() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2Cre98Column), Me.dt740_151.R2Cre98Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2Cre98Column), Value, Me.dt740_151.R2Cre98Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2Cre98(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2Cre98Column), Me.dt740_151.R2Cre98Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2CredRimbo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2CredRimboColumn), Me.dt740_151.R2CredRimboColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2CredRimboColumn), Value, Me.dt740_151.R2CredRimboColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2CredRimbo(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2CredRimboColumn), Me.dt740_151.R2CredRimboColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2CredCompe() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2CredCompeColumn), Me.dt740_151.R2CredCompeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2CredCompeColumn), Value, Me.dt740_151.R2CredCompeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2CredCompe(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2CredCompeColumn), Me.dt740_151.R2CredCompeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2EccResRimborso() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2EccResRimborsoColumn), Me.dt740_151.R2EccResRimborsoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2EccResRimborsoColumn), Value, Me.dt740_151.R2EccResRimborsoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2EccResRimborso(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2EccResRimborsoColumn), Me.dt740_151.R2EccResRimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2CredF24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2CredF24Column), Me.dt740_151.R2CredF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2CredF24Column), Value, Me.dt740_151.R2CredF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2CredF24(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2CredF24Column), Me.dt740_151.R2CredF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1c1DetC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R1c1DetCColumn), Me.dt740_151.R1c1DetCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R1c1DetCColumn), Value, Me.dt740_151.R1c1DetCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1c1DetC(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R1c1DetCColumn), Me.dt740_151.R1c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1c2DetT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R1c2DetTColumn), Me.dt740_151.R1c2DetTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R1c2DetTColumn), Value, Me.dt740_151.R1c2DetTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1c2DetT(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R1c2DetTColumn), Me.dt740_151.R1c2DetTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2c1DetC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2c1DetCColumn), Me.dt740_151.R2c1DetCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2c1DetCColumn), Value, Me.dt740_151.R2c1DetCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2c1DetC(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2c1DetCColumn), Me.dt740_151.R2c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R2c2DetT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2c2DetTColumn), Me.dt740_151.R2c2DetTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R2c2DetTColumn), Value, Me.dt740_151.R2c2DetTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R2c2DetT(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R2c2DetTColumn), Me.dt740_151.R2c2DetTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R3c1DetC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R3c1DetCColumn), Me.dt740_151.R3c1DetCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R3c1DetCColumn), Value, Me.dt740_151.R3c1DetCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R3c1DetC(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R3c1DetCColumn), Me.dt740_151.R3c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R3c2DetT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R3c2DetTColumn), Me.dt740_151.R3c2DetTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R3c2DetTColumn), Value, Me.dt740_151.R3c2DetTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R3c2DetT(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R3c2DetTColumn), Me.dt740_151.R3c2DetTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R4c1DetC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R4c1DetCColumn), Me.dt740_151.R4c1DetCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R4c1DetCColumn), Value, Me.dt740_151.R4c1DetCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R4c1DetC(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R4c1DetCColumn), Me.dt740_151.R4c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R4c2DetT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R4c2DetTColumn), Me.dt740_151.R4c2DetTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R4c2DetTColumn), Value, Me.dt740_151.R4c2DetTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R4c2DetT(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R4c2DetTColumn), Me.dt740_151.R4c2DetTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R5c1DetC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5c1DetCColumn), Me.dt740_151.R5c1DetCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5c1DetCColumn), Value, Me.dt740_151.R5c1DetCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5c1DetC(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5c1DetCColumn), Me.dt740_151.R5c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R5c2DetT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5c2DetTColumn), Me.dt740_151.R5c2DetTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5c2DetTColumn), Value, Me.dt740_151.R5c2DetTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5c2DetT(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5c2DetTColumn), Me.dt740_151.R5c2DetTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6c1DetC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R6c1DetCColumn), Me.dt740_151.R6c1DetCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R6c1DetCColumn), Value, Me.dt740_151.R6c1DetCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6c1DetC(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R6c1DetCColumn), Me.dt740_151.R6c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R6c2DetT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R6c2DetTColumn), Me.dt740_151.R6c2DetTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R6c2DetTColumn), Value, Me.dt740_151.R6c2DetTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R6c2DetT(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R6c2DetTColumn), Me.dt740_151.R6c2DetTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R7c1DetC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R7c1DetCColumn), Me.dt740_151.R7c1DetCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R7c1DetCColumn), Value, Me.dt740_151.R7c1DetCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R7c1DetC(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R7c1DetCColumn), Me.dt740_151.R7c1DetCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R7c2DetT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R7c2DetTColumn), Me.dt740_151.R7c2DetTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R7c2DetTColumn), Value, Me.dt740_151.R7c2DetTColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

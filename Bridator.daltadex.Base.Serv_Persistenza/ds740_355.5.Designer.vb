Imports Bridator.Framework.Base

Partial Public Class ds740_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property F55_VarDimVal91() As Long
            Get
                Return CType(Me(Me.dt740_355.F55_VarDimVal91Column),Long)
            End Get
            Set
                Me(Me.dt740_355.F55_VarDimVal91Column) = value
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal91(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F55_VarDimVal91
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F55_VarDimCod92() As String
            Get
                Return CType(Me(Me.dt740_355.F55_VarDimCod92Column),String)
            End Get
            Set
                Me(Me.dt740_355.F55_VarDimCod92Column) = value
            End Set
        End Property
        
        Public Property F55_VarDimVal92() As Long
            Get
                Return CType(Me(Me.dt740_355.F55_VarDimVal92Column),Long)
            End Get
            Set
                Me(Me.dt740_355.F55_VarDimVal92Column) = value
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal92(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F55_VarDimVal92
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F55_VarDimCod93() As String
            Get
                Return CType(Me(Me.dt740_355.F55_VarDimCod93Column),String)
            End Get
            Set
                Me(Me.dt740_355.F55_VarDimCod93Column) = value
            End Set
        End Property
        
        Public Property F55_VarDimVal93() As Long
            Get
                Return CType(Me(Me.dt740_355.F55_VarDimVal93Column),Long)
            End Get
            Set
                Me(Me.dt740_355.F55_VarDimVal93Column) = value
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal93(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F55_VarDimVal93
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F55_VarDimCod94() As String
            Get
                Return CType(Me(Me.dt740_355.F55_VarDimCod94Column),String)
            End Get
            Set
                Me(Me.dt740_355.F55_VarDimCod94Column) = value
            End Set
        End Property
        
        Public Property F55_VarDimVal94() As Long
            Get
                Return CType(Me(Me.dt740_355.F55_VarDimVal94Column),Long)
            End Get
            Set
                Me(Me.dt740_355.F55_VarDimVal94Column) = value
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal94(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F55_VarDimVal94
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F99_ReddImpatriati() As Long
            Get
                Return CType(Me(Me.dt740_355.F99_ReddImpatriatiColumn),Long)
            End Get
            Set
                Me(Me.dt740_355.F99_ReddImpatriatiColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property F99_ReddImpatriati(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F99_ReddImpatriati
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F50_AttTrasfTerrStat() As Long
            Get
                Return CType(Me(Me.dt740_355.F50_AttTrasfTerrStatColumn),Long)
            End Get
            Set
                Me(Me.dt740_355.F50_AttTrasfTerrStatColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property F50_AttTrasfTerrStat(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F50_AttTrasfTerrStat
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F58_ReddPart_c3A() As Long
            Get
                Return CType(Me(Me.dt740_355.F58_ReddPart_c3AColumn),Long)
            End Get
            Set
                Me(Me.dt740_355.F58_ReddPart_c3AColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property F58_ReddPart_c3A(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F58_ReddPart_c3A
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F58_ReddPart_c3B() As Long
            Get
                Return CType(Me(Me.dt740_355.F58_ReddPart_c3BColumn),Long)
            End Get
            Set
                Me(Me.dt740_355.F58_ReddPart_c3BColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property F58_ReddPart_c3B(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F58_ReddPart_c3B
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F58_ReddPart_c3C() As Long
            Get
                Return CType(Me(Me.dt740_355.F58_ReddPart_c3CColumn),Long)
            End Get
            Set
                Me(Me.dt740_355.F58_ReddPart_c3CColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property F58_ReddPart_c3C(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F58_ReddPart_c3C
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F58_ReddPartCPB() As Short
            Get
                Return CType(Me(Me.dt740_355.F58_ReddPartCPBColumn),Short)
            End Get
            Set
                Me(Me.dt740_355.F58_ReddPartCPBColumn) = value
            End Set
        End Property
        
        Public Property F59_PerdPart_c2A() As Long
            Get
                Return CType(Me(Me.dt740_355.F59_PerdPart_c2AColumn),Long)
            End Get
            Set
                Me(Me.dt740_355.F59_PerdPart_c2AColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property F59_PerdPart_c2A(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F59_PerdPart_c2A
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F98_ConiugaleReddEff() As Long
            Get
                Return CType(Me(Me.dt740_355.F98_ConiugaleReddEffColumn),Long)
            End Get
            Set
                Me(Me.dt740_355.F98_ConiugaleReddEffColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property F98_ConiugaleReddEff(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F98_ConiugaleReddEff
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F98_ConiugaleSoglCPB() As Long
            Get
                Return CType(Me(Me.dt740_355.F98_ConiugaleSoglCPBColumn),Long)
            End Get
            Set
                Me(Me.dt740_355.F98_ConiugaleSoglCPBColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property F98_ConiugaleSoglCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F98_ConiugaleSoglCPB
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property F98_ConiugalePerdCPB() As Long
            Get
                Return CType(Me(Me.dt740_355.F98_ConiugalePerdCPBColumn),Long)
            End Get
            Set
                Me(Me.dt740_355.F98_ConiugalePerdCPBColumn) = value
            End Set
        End Property
        
        Public ReadOnly Property F98_ConiugalePerdCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim ris As Long
                ris = Me.F98_ConiugalePerdCPB
                If bolNegative Then ris *= -1
                Return ris
            End Get
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return CType(Me(Me.dt740_355.Sys_IdentityColumn),Integer)
            End Get
            Set
                Me(Me.dt740_355.Sys_IdentityColumn) = value
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return CType(Me(Me.dt740_355.Sys_ProcessIdColumn),Integer)
            End Get
            Set
                Me(Me.dt740_355.Sys_ProcessIdColumn) = value
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Return CType(Me(Me.dt740_355.Sys_UserNumberColumn),Integer)
            End Get
            Set
                Me(Me.dt740_355.Sys_UserNumberColumn) = value
            End Set
        End Property
    End Class
    
End Class

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property NumIns_RW(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RWColumn), Me.dt740_088.NumIns_RWColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_TR2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR2Column), Me.dt740_088.NumIns_TR2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_088.NumIns_TR2Column), value, Me.dt740_088.NumIns_TR2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_TR2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR2Column), Me.dt740_088.NumIns_TR2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_TR5 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR5Column), Me.dt740_088.NumIns_TR5Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_088.NumIns_TR5Column), value, Me.dt740_088.NumIns_TR5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_TR5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR5Column), Me.dt740_088.NumIns_TR5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_TR6 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR6Column), Me.dt740_088.NumIns_TR6Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_088.NumIns_TR6Column), value, Me.dt740_088.NumIns_TR6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_TR6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR6Column), Me.dt740_088.NumIns_TR6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_TR11 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR11Column), Me.dt740_088.NumIns_TR11Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_088.NumIns_TR11Column), value, Me.dt740_088.NumIns_TR11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_TR11(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR11Column), Me.dt740_088.NumIns_TR11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumX As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumXColumn), Me.dt740_088.NumXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumXColumn), value, Me.dt740_088.NumXColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumIVSCollab As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIVSCollabColumn), Me.dt740_088.NumIVSCollabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumIVSCollabColumn), value, Me.dt740_088.NumIVSCollabColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumRighiCSezI As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiCSezIColumn), Me.dt740_088.NumRighiCSezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumRighiCSezIColumn), value, Me.dt740_088.NumRighiCSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM1 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM1Column), Me.dt740_088.NumMSez_RM1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM1Column), value, Me.dt740_088.NumMSez_RM1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM2 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM2Column), Me.dt740_088.NumMSez_RM2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM2Column), value, Me.dt740_088.NumMSez_RM2Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM3 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM3Column), Me.dt740_088.NumMSez_RM3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM3Column), value, Me.dt740_088.NumMSez_RM3Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM4 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM4Column), Me.dt740_088.NumMSez_RM4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM4Column), value, Me.dt740_088.NumMSez_RM4Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM5 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM5Column), Me.dt740_088.NumMSez_RM5Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM5Column), value, Me.dt740_088.NumMSez_RM5Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM7 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM7Column), Me.dt740_088.NumMSez_RM7Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM7Column), value, Me.dt740_088.NumMSez_RM7Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM31 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM31Column), Me.dt740_088.NumMSez_RM31Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM31Column), value, Me.dt740_088.NumMSez_RM31Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM32 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM32Column), Me.dt740_088.NumMSez_RM32Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM32Column), value, Me.dt740_088.NumMSez_RM32Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM91 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM91Column), Me.dt740_088.NumMSez_RM91Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM91Column), value, Me.dt740_088.NumMSez_RM91Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM_Altri As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM_AltriColumn), Me.dt740_088.NumMSez_RM_AltriColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumMSez_RM_AltriColumn), value, Me.dt740_088.NumMSez_RM_AltriColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumRighiLSezIIA As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiLSezIIAColumn), Me.dt740_088.NumRighiLSezIIAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumRighiLSezIIAColumn), value, Me.dt740_088.NumRighiLSezIIAColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumRighiLSezIIB As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiLSezIIBColumn), Me.dt740_088.NumRighiLSezIIBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumRighiLSezIIBColumn), value, Me.dt740_088.NumRighiLSezIIBColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumRighiLSezIII_IV As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiLSezIII_IVColumn), Me.dt740_088.NumRighiLSezIII_IVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumRighiLSezIII_IVColumn), value, Me.dt740_088.NumRighiLSezIII_IVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumRighiXSezII As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiXSezIIColumn), Me.dt740_088.NumRighiXSezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumRighiXSezIIColumn), value, Me.dt740_088.NumRighiXSezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumRighiXSezIV As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiXSezIVColumn), Me.dt740_088.NumRighiXSezIVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumRighiXSezIVColumn), value, Me.dt740_088.NumRighiXSezIVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumRighiCSezII As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiCSezIIColumn), Me.dt740_088.NumRighiCSezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumRighiCSezIIColumn), value, Me.dt740_088.NumRighiCSezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumModNRSezIII As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumModNRSezIIIColumn), Me.dt740_088.NumModNRSezIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumModNRSezIIIColumn), value, Me.dt740_088.NumModNRSezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP4 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP4Column), Me.dt740_088.NumIns_RP4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumIns_RP4Column), value, Me.dt740_088.NumIns_RP4Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP6 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP6Column), Me.dt740_088.NumIns_RP6Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumIns_RP6Column), value, Me.dt740_088.NumIns_RP6Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_Oneri As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_OneriColumn), Me.dt740_088.NumIns_OneriColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_088.NumIns_OneriColumn), value, Me.dt740_088.NumIns_OneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_Oneri(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_OneriColumn), Me.dt740_088.NumIns_OneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RP14 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP14Column), Me.dt740_088.NumIns_RP14Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumIns_RP14Column), value, Me.dt740_088.NumIns_RP14Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP22 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP22Column), Me.dt740_088.NumIns_RP22Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumIns_RP22Column), value, Me.dt740_088.NumIns_RP22Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP26 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP26Column), Me.dt740_088.NumIns_RP26Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumIns_RP26Column), value, Me.dt740_088.NumIns_RP26Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP32 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RP32Column), Me.dt740_088.NumIns_RP32Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_088.NumIns_RP32Column), value, Me.dt740_088.NumIns_RP32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP32(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RP32Column), Me.dt740_088.NumIns_RP32Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class

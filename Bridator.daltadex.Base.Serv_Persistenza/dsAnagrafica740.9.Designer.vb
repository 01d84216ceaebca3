Partial Public Class dsAnagrafica740
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Public Partial Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property NumIns_RR_Prof(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RR_ProfColumn), dt740_088.NumIns_RR_ProfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumIns_RW As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RWColumn), dt740_088.NumIns_RWColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt740_088.NumIns_RWColumn), value, dt740_088.NumIns_RWColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_RW(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_RWColumn), dt740_088.NumIns_RWColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumIns_TR2 As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR2Column), dt740_088.NumIns_TR2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt740_088.NumIns_TR2Column), value, dt740_088.NumIns_TR2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_TR2(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR2Column), dt740_088.NumIns_TR2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumIns_TR5 As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR5Column), dt740_088.NumIns_TR5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt740_088.NumIns_TR5Column), value, dt740_088.NumIns_TR5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_TR5(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR5Column), dt740_088.NumIns_TR5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumIns_TR6 As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR6Column), dt740_088.NumIns_TR6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt740_088.NumIns_TR6Column), value, dt740_088.NumIns_TR6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_TR6(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR6Column), dt740_088.NumIns_TR6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumIns_TR11 As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR11Column), dt740_088.NumIns_TR11Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt740_088.NumIns_TR11Column), value, dt740_088.NumIns_TR11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_TR11(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_TR11Column), dt740_088.NumIns_TR11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumX As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumXColumn), dt740_088.NumXColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumXColumn), value, dt740_088.NumXColumn.ColumnName)
            End Set
        End Property

        Public Property NumIVSCollab As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIVSCollabColumn), dt740_088.NumIVSCollabColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumIVSCollabColumn), value, dt740_088.NumIVSCollabColumn.ColumnName)
            End Set
        End Property

        Public Property NumRighiCSezI As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiCSezIColumn), dt740_088.NumRighiCSezIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumRighiCSezIColumn), value, dt740_088.NumRighiCSezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM1 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM1Column), dt740_088.NumMSez_RM1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM1Column), value, dt740_088.NumMSez_RM1Column.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM2 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM2Column), dt740_088.NumMSez_RM2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM2Column), value, dt740_088.NumMSez_RM2Column.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM3 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM3Column), dt740_088.NumMSez_RM3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM3Column), value, dt740_088.NumMSez_RM3Column.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM4 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM4Column), dt740_088.NumMSez_RM4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM4Column), value, dt740_088.NumMSez_RM4Column.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM5 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM5Column), dt740_088.NumMSez_RM5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM5Column), value, dt740_088.NumMSez_RM5Column.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM7 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM7Column), dt740_088.NumMSez_RM7Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM7Column), value, dt740_088.NumMSez_RM7Column.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM31 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM31Column), dt740_088.NumMSez_RM31Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM31Column), value, dt740_088.NumMSez_RM31Column.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM32 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM32Column), dt740_088.NumMSez_RM32Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM32Column), value, dt740_088.NumMSez_RM32Column.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM91 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM91Column), dt740_088.NumMSez_RM91Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM91Column), value, dt740_088.NumMSez_RM91Column.ColumnName)
            End Set
        End Property

        Public Property NumMSez_RM_Altri As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumMSez_RM_AltriColumn), dt740_088.NumMSez_RM_AltriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumMSez_RM_AltriColumn), value, dt740_088.NumMSez_RM_AltriColumn.ColumnName)
            End Set
        End Property

        Public Property NumRighiLSezIIA As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiLSezIIAColumn), dt740_088.NumRighiLSezIIAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumRighiLSezIIAColumn), value, dt740_088.NumRighiLSezIIAColumn.ColumnName)
            End Set
        End Property

        Public Property NumRighiLSezIIB As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiLSezIIBColumn), dt740_088.NumRighiLSezIIBColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumRighiLSezIIBColumn), value, dt740_088.NumRighiLSezIIBColumn.ColumnName)
            End Set
        End Property

        Public Property NumRighiLSezIII_IV As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiLSezIII_IVColumn), dt740_088.NumRighiLSezIII_IVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumRighiLSezIII_IVColumn), value, dt740_088.NumRighiLSezIII_IVColumn.ColumnName)
            End Set
        End Property

        Public Property NumRighiXSezII As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiXSezIIColumn), dt740_088.NumRighiXSezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumRighiXSezIIColumn), value, dt740_088.NumRighiXSezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumRighiXSezIV As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiXSezIVColumn), dt740_088.NumRighiXSezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumRighiXSezIVColumn), value, dt740_088.NumRighiXSezIVColumn.ColumnName)
            End Set
        End Property

        Public Property NumRighiCSezII As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumRighiCSezIIColumn), dt740_088.NumRighiCSezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumRighiCSezIIColumn), value, dt740_088.NumRighiCSezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumModNRSezIII As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumModNRSezIIIColumn), dt740_088.NumModNRSezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_088.NumModNRSezIIIColumn), value, dt740_088.NumModNRSezIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumIns_RP4 As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP4Column), dt740_088.NumIns_RP4Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(Me(Me.dt740_088.NumIns_RP4Column), value, dt740_088.NumIns_RP4Column.ColumnName)
            End Set
        End Property

        Public Property NumIns_RP6 As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP6Column), dt740_088.NumIns_RP6Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(Me(Me.dt740_088.NumIns_RP6Column), value, dt740_088.NumIns_RP6Column.ColumnName)
            End Set
        End Property

        Public Property NumIns_Oneri As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_OneriColumn), dt740_088.NumIns_OneriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(Me.dt740_088.NumIns_OneriColumn), value, dt740_088.NumIns_OneriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumIns_Oneri(bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_088.NumIns_OneriColumn), dt740_088.NumIns_OneriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumIns_RP14 As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP14Column), dt740_088.NumIns_RP14Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(Me(Me.dt740_088.NumIns_RP14Column), value, dt740_088.NumIns_RP14Column.ColumnName)
            End Set
        End Property

        Public Property NumIns_RP22 As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP22Column), dt740_088.NumIns_RP22Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(Me(Me.dt740_088.NumIns_RP22Column), value, dt740_088.NumIns_RP22Column.ColumnName)
            End Set
        End Property

        Public Property NumIns_RP26 As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP26Column), dt740_088.NumIns_RP26Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(Me(Me.dt740_088.NumIns_RP26Column), value, dt740_088.NumIns_RP26Column.ColumnName)
            End Set
        End Property

    End Class
End Class

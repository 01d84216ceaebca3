Option Strict Off
Option Explicit On

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NumIns_RP34 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP34Column), Me.dt740_088.NumIns_RP34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RP34Column), value, Me.dt740_088.NumIns_RP34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP34Column), Me.dt740_088.NumIns_RP34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_Oneri_III As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_Oneri_IIIColumn), Me.dt740_088.NumIns_Oneri_IIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_Oneri_IIIColumn), value, Me.dt740_088.NumIns_Oneri_IIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_Oneri_III(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_Oneri_IIIColumn), Me.dt740_088.NumIns_Oneri_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_Oneri_IIIB As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_Oneri_IIIBColumn), Me.dt740_088.NumIns_Oneri_IIIBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_Oneri_IIIBColumn), value, Me.dt740_088.NumIns_Oneri_IIIBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_Oneri_IIIB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_Oneri_IIIBColumn), Me.dt740_088.NumIns_Oneri_IIIBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RP56 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP56Column), Me.dt740_088.NumIns_RP56Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RP56Column), value, Me.dt740_088.NumIns_RP56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP56(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP56Column), Me.dt740_088.NumIns_RP56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RP56C As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP56CColumn), Me.dt740_088.NumIns_RP56CColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RP56CColumn), value, Me.dt740_088.NumIns_RP56CColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP56C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP56CColumn), Me.dt740_088.NumIns_RP56CColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RP57 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP57Column), Me.dt740_088.NumIns_RP57Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RP57Column), value, Me.dt740_088.NumIns_RP57Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP57(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP57Column), Me.dt740_088.NumIns_RP57Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_RP59 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP59Column), Me.dt740_088.NumIns_RP59Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RP59Column), value, Me.dt740_088.NumIns_RP59Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_RP59(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_088.NumIns_RP59Column), Me.dt740_088.NumIns_RP59Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_Oneri_IV As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumIns_Oneri_IVColumn), Me.dt740_088.NumIns_Oneri_IVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_Oneri_IVColumn), value, Me.dt740_088.NumIns_Oneri_IVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP71 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumIns_RP71Column), Me.dt740_088.NumIns_RP71Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RP71Column), value, Me.dt740_088.NumIns_RP71Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP72 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumIns_RP72Column), Me.dt740_088.NumIns_RP72Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RP72Column), value, Me.dt740_088.NumIns_RP72Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP80 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumIns_RP80Column), Me.dt740_088.NumIns_RP80Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RP80Column), value, Me.dt740_088.NumIns_RP80Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP83 As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumIns_RP83Column), Me.dt740_088.NumIns_RP83Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumIns_RP83Column), value, Me.dt740_088.NumIns_RP83Column.ColumnName)
            End Set
        End Property
        
        Public Property NumCP_RE As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCP_REColumn), Me.dt740_088.NumCP_REColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumCP_REColumn), value, Me.dt740_088.NumCP_REColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCP_RF As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCP_RFColumn), Me.dt740_088.NumCP_RFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumCP_RFColumn), value, Me.dt740_088.NumCP_RFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCP_RG As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCP_RGColumn), Me.dt740_088.NumCP_RGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumCP_RGColumn), value, Me.dt740_088.NumCP_RGColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCP_RH As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_088.NumCP_RHColumn), Me.dt740_088.NumCP_RHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.NumCP_RHColumn), value, Me.dt740_088.NumCP_RHColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasBase As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasBaseColumn), Me.dt740_088.LasBaseColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasBaseColumn), value, Me.dt740_088.LasBaseColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasAFam As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasAFamColumn), Me.dt740_088.LasAFamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasAFamColumn), value, Me.dt740_088.LasAFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasB As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasBColumn), Me.dt740_088.LasBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasBColumn), value, Me.dt740_088.LasBColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasN As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasNColumn), Me.dt740_088.LasNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasNColumn), value, Me.dt740_088.LasNColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasDI As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasDIColumn), Me.dt740_088.LasDIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasDIColumn), value, Me.dt740_088.LasDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasP As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasPColumn), Me.dt740_088.LasPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasPColumn), value, Me.dt740_088.LasPColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasCCR As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasCCRColumn), Me.dt740_088.LasCCRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasCCRColumn), value, Me.dt740_088.LasCCRColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasX As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasXColumn), Me.dt740_088.LasXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasXColumn), value, Me.dt740_088.LasXColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasD As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasDColumn), Me.dt740_088.LasDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasDColumn), value, Me.dt740_088.LasDColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasE As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasEColumn), Me.dt740_088.LasEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasEColumn), value, Me.dt740_088.LasEColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasF As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasFColumn), Me.dt740_088.LasFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasFColumn), value, Me.dt740_088.LasFColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasFC As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasFCColumn), Me.dt740_088.LasFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasFCColumn), value, Me.dt740_088.LasFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasG As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasGColumn), Me.dt740_088.LasGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasGColumn), value, Me.dt740_088.LasGColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasH As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasHColumn), Me.dt740_088.LasHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasHColumn), value, Me.dt740_088.LasHColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasL As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasLColumn), Me.dt740_088.LasLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasLColumn), value, Me.dt740_088.LasLColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasM As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasMColumn), Me.dt740_088.LasMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasMColumn), value, Me.dt740_088.LasMColumn.ColumnName)
            End Set
        End Property
        
        Public Property LasQ As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_088.LasQColumn), Me.dt740_088.LasQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt740_088.LasQColumn), value, Me.dt740_088.LasQColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

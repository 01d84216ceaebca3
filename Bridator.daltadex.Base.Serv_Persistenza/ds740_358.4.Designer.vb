Option Strict Off
Option Explicit On

Partial Public Class ds740_358
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_358Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property G22_VarDimCod38() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod38Column), Me.dt740_358.G22_VarDimCod38Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod38Column), value, Me.dt740_358.G22_VarDimCod38Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal38() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal38Column), Me.dt740_358.G22_VarDimVal38Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal38Column), value, Me.dt740_358.G22_VarDimVal38Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal38Column), Me.dt740_358.G22_VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod41() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod41Column), Me.dt740_358.G22_VarDimCod41Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod41Column), value, Me.dt740_358.G22_VarDimCod41Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal41Column), Me.dt740_358.G22_VarDimVal41Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal41Column), value, Me.dt740_358.G22_VarDimVal41Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal41Column), Me.dt740_358.G22_VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod42() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod42Column), Me.dt740_358.G22_VarDimCod42Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod42Column), value, Me.dt740_358.G22_VarDimCod42Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal42Column), Me.dt740_358.G22_VarDimVal42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal42Column), value, Me.dt740_358.G22_VarDimVal42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal42Column), Me.dt740_358.G22_VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod43() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod43Column), Me.dt740_358.G22_VarDimCod43Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod43Column), value, Me.dt740_358.G22_VarDimCod43Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal43Column), Me.dt740_358.G22_VarDimVal43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal43Column), value, Me.dt740_358.G22_VarDimVal43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal43Column), Me.dt740_358.G22_VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod44() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod44Column), Me.dt740_358.G22_VarDimCod44Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod44Column), value, Me.dt740_358.G22_VarDimCod44Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal44Column), Me.dt740_358.G22_VarDimVal44Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal44Column), value, Me.dt740_358.G22_VarDimVal44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal44Column), Me.dt740_358.G22_VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod45() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod45Column), Me.dt740_358.G22_VarDimCod45Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod45Column), value, Me.dt740_358.G22_VarDimCod45Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal45Column), Me.dt740_358.G22_VarDimVal45Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal45Column), value, Me.dt740_358.G22_VarDimVal45Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal45Column), Me.dt740_358.G22_VarDimVal45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod47() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod47Column), Me.dt740_358.G22_VarDimCod47Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod47Column), value, Me.dt740_358.G22_VarDimCod47Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal47Column), Me.dt740_358.G22_VarDimVal47Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal47Column), value, Me.dt740_358.G22_VarDimVal47Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal47Column), Me.dt740_358.G22_VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod99() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G22_VarDimCod99Column), Me.dt740_358.G22_VarDimCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimCod99Column), value, Me.dt740_358.G22_VarDimCod99Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal99Column), Me.dt740_358.G22_VarDimVal99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_VarDimVal99Column), value, Me.dt740_358.G22_VarDimVal99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_VarDimVal99Column), Me.dt740_358.G22_VarDimVal99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_TotAltriCompNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_TotAltriCompNegColumn), Me.dt740_358.G22_TotAltriCompNegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G22_TotAltriCompNegColumn), value, Me.dt740_358.G22_TotAltriCompNegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_TotAltriCompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G22_TotAltriCompNegColumn), Me.dt740_358.G22_TotAltriCompNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G23_BonusCap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_BonusCapColumn), Me.dt740_358.G23_BonusCapColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G23_BonusCapColumn), value, Me.dt740_358.G23_BonusCapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G23_BonusCap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_BonusCapColumn), Me.dt740_358.G23_BonusCapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G23_PatentBox_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_PatentBox_c2Column), Me.dt740_358.G23_PatentBox_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G23_PatentBox_c2Column), value, Me.dt740_358.G23_PatentBox_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G23_PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_PatentBox_c2Column), Me.dt740_358.G23_PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G23_Documentazione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_DocumentazioneColumn), Me.dt740_358.G23_DocumentazioneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G23_DocumentazioneColumn), value, Me.dt740_358.G23_DocumentazioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G23_Documentazione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_DocumentazioneColumn), Me.dt740_358.G23_DocumentazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G23_EsNaviPescaC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_EsNaviPescaC3Column), Me.dt740_358.G23_EsNaviPescaC3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G23_EsNaviPescaC3Column), value, Me.dt740_358.G23_EsNaviPescaC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G23_EsNaviPescaC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_EsNaviPescaC3Column), Me.dt740_358.G23_EsNaviPescaC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G23_NaviRegrInt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_NaviRegrIntColumn), Me.dt740_358.G23_NaviRegrIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G23_NaviRegrIntColumn), value, Me.dt740_358.G23_NaviRegrIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G23_NaviRegrInt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_NaviRegrIntColumn), Me.dt740_358.G23_NaviRegrIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G23_NaviCrociera() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_NaviCrocieraColumn), Me.dt740_358.G23_NaviCrocieraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G23_NaviCrocieraColumn), value, Me.dt740_358.G23_NaviCrocieraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G23_NaviCrociera(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_NaviCrocieraColumn), Me.dt740_358.G23_NaviCrocieraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G23_ReddDetTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_ReddDetTOTColumn), Me.dt740_358.G23_ReddDetTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G23_ReddDetTOTColumn), value, Me.dt740_358.G23_ReddDetTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G23_ReddDetTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G23_ReddDetTOTColumn), Me.dt740_358.G23_ReddDetTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G24_TotCompNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G24_TotCompNegColumn), Me.dt740_358.G24_TotCompNegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_358.G24_TotCompNegColumn), value, Me.dt740_358.G24_TotCompNegColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

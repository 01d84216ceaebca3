Partial Public Class ds740_236
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_236Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_236 As _740_236DataTable
        
        Public Property N7_Giorni() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N7_GiorniColumn), Me.dt740_236.N7_GiorniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N7_GiorniColumn), value, Me.dt740_236.N7_GiorniColumn.ColumnName)
            End Set
        End Property
        
        Public Property N7_QuotaPos() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N7_QuotaPosColumn), Me.dt740_236.N7_QuotaPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_236.N7_QuotaPosColumn), value, Me.dt740_236.N7_QuotaPosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7_QuotaPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N7_QuotaPosColumn), Me.dt740_236.N7_QuotaPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N7_CalcRid() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N7_CalcRidColumn), Me.dt740_236.N7_CalcRidColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N7_CalcRidColumn), value, Me.dt740_236.N7_CalcRidColumn.ColumnName)
            End Set
        End Property
        
        Public Property N7_Canone() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N7_CanoneColumn), Me.dt740_236.N7_CanoneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_236.N7_CanoneColumn), value, Me.dt740_236.N7_CanoneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7_Canone(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N7_CanoneColumn), Me.dt740_236.N7_CanoneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N7_RedEff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N7_RedEffColumn), Me.dt740_236.N7_RedEffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_236.N7_RedEffColumn), value, Me.dt740_236.N7_RedEffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7_RedEff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N7_RedEffColumn), Me.dt740_236.N7_RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N7_CasiPar() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N7_CasiParColumn), Me.dt740_236.N7_CasiParColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N7_CasiParColumn), value, Me.dt740_236.N7_CasiParColumn.ColumnName)
            End Set
        End Property
        
        Public Property N7_EseImu() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N7_EseImuColumn), Me.dt740_236.N7_EseImuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N7_EseImuColumn), value, Me.dt740_236.N7_EseImuColumn.ColumnName)
            End Set
        End Property
        
        Public Property N7_CedoSecca() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N7_CedoSeccaColumn), Me.dt740_236.N7_CedoSeccaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N7_CedoSeccaColumn), value, Me.dt740_236.N7_CedoSeccaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N7_AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N7_AltriDatiColumn), Me.dt740_236.N7_AltriDatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N7_AltriDatiColumn), value, Me.dt740_236.N7_AltriDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property N7_SpeseMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N7_SpeseManColumn), Me.dt740_236.N7_SpeseManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_236.N7_SpeseManColumn), value, Me.dt740_236.N7_SpeseManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7_SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N7_SpeseManColumn), Me.dt740_236.N7_SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N7_SpeMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N7_SpeManColumn), Me.dt740_236.N7_SpeManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_236.N7_SpeManColumn), value, Me.dt740_236.N7_SpeManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7_SpeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N7_SpeManColumn), Me.dt740_236.N7_SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N7_QuoReMagQuoCan() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N7_QuoReMagQuoCanColumn), Me.dt740_236.N7_QuoReMagQuoCanColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N7_QuoReMagQuoCanColumn), value, Me.dt740_236.N7_QuoReMagQuoCanColumn.ColumnName)
            End Set
        End Property
        
        Public Property N7_OpzCedoSecca() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N7_OpzCedoSeccaColumn), Me.dt740_236.N7_OpzCedoSeccaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N7_OpzCedoSeccaColumn), value, Me.dt740_236.N7_OpzCedoSeccaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N7_CanoneStab() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N7_CanoneStabColumn), Me.dt740_236.N7_CanoneStabColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_236.N7_CanoneStabColumn), value, Me.dt740_236.N7_CanoneStabColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7_CanoneStab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N7_CanoneStabColumn), Me.dt740_236.N7_CanoneStabColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_FabbPrec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N8_FabbPrecColumn), Me.dt740_236.N8_FabbPrecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N8_FabbPrecColumn), value, Me.dt740_236.N8_FabbPrecColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_RendCat() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N8_RendCatColumn), Me.dt740_236.N8_RendCatColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_236.N8_RendCatColumn), value, Me.dt740_236.N8_RendCatColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_RendCat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N8_RendCatColumn), Me.dt740_236.N8_RendCatColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_RendRiv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N8_RendRivColumn), Me.dt740_236.N8_RendRivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_236.N8_RendRivColumn), value, Me.dt740_236.N8_RendRivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_RendRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N8_RendRivColumn), Me.dt740_236.N8_RendRivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_Utilizzo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N8_UtilizzoColumn), Me.dt740_236.N8_UtilizzoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N8_UtilizzoColumn), value, Me.dt740_236.N8_UtilizzoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_Giorni() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N8_GiorniColumn), Me.dt740_236.N8_GiorniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N8_GiorniColumn), value, Me.dt740_236.N8_GiorniColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_QuotaPos() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N8_QuotaPosColumn), Me.dt740_236.N8_QuotaPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_236.N8_QuotaPosColumn), value, Me.dt740_236.N8_QuotaPosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_QuotaPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N8_QuotaPosColumn), Me.dt740_236.N8_QuotaPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_CalcRid() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N8_CalcRidColumn), Me.dt740_236.N8_CalcRidColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N8_CalcRidColumn), value, Me.dt740_236.N8_CalcRidColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_Canone() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N8_CanoneColumn), Me.dt740_236.N8_CanoneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_236.N8_CanoneColumn), value, Me.dt740_236.N8_CanoneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_Canone(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_236.N8_CanoneColumn), Me.dt740_236.N8_CanoneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_RedEff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N8_RedEffColumn), Me.dt740_236.N8_RedEffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_236.N8_RedEffColumn), value, Me.dt740_236.N8_RedEffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_RedEff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N8_RedEffColumn), Me.dt740_236.N8_RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_CasiPar() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N8_CasiParColumn), Me.dt740_236.N8_CasiParColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N8_CasiParColumn), value, Me.dt740_236.N8_CasiParColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_EseImu() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N8_EseImuColumn), Me.dt740_236.N8_EseImuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N8_EseImuColumn), value, Me.dt740_236.N8_EseImuColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_CedoSecca() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.N8_CedoSeccaColumn), Me.dt740_236.N8_CedoSeccaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.N8_CedoSeccaColumn), value, Me.dt740_236.N8_CedoSeccaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.N8_AltriDatiColumn), Me.dt740_236.N8_AltriDatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.N8_AltriDatiColumn), value, Me.dt740_236.N8_AltriDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property N8_SpeseMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N8_SpeseManColumn), Me.dt740_236.N8_SpeseManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_236.N8_SpeseManColumn), value, Me.dt740_236.N8_SpeseManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_236.N8_SpeseManColumn), Me.dt740_236.N8_SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ds740_358
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_358Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property G37_AV_CreFondC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_CreFondC2Column), Me.dt740_358.G37_AV_CreFondC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G37_AV_CreFondC2Column), value, Me.dt740_358.G37_AV_CreFondC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G37_AV_CreFondC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_CreFondC2Column), Me.dt740_358.G37_AV_CreFondC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G37_AV_CreEsteroC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_CreEsteroC2Column), Me.dt740_358.G37_AV_CreEsteroC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G37_AV_CreEsteroC2Column), value, Me.dt740_358.G37_AV_CreEsteroC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G37_AV_CreEsteroC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_CreEsteroC2Column), Me.dt740_358.G37_AV_CreEsteroC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G37_AV_CreAltriC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_CreAltriC2Column), Me.dt740_358.G37_AV_CreAltriC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G37_AV_CreAltriC2Column), value, Me.dt740_358.G37_AV_CreAltriC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G37_AV_CreAltriC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_CreAltriC2Column), Me.dt740_358.G37_AV_CreAltriC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G37_G35c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_G35c5Column), Me.dt740_358.G37_G35c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G37_G35c5Column), value, Me.dt740_358.G37_G35c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G37_G35c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_G35c5Column), Me.dt740_358.G37_G35c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G37_AV_RitC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_RitC2Column), Me.dt740_358.G37_AV_RitC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G37_AV_RitC2Column), value, Me.dt740_358.G37_AV_RitC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G37_AV_RitC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_RitC2Column), Me.dt740_358.G37_AV_RitC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G37_AV_EccTrasC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_EccTrasC2Column), Me.dt740_358.G37_AV_EccTrasC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G37_AV_EccTrasC2Column), value, Me.dt740_358.G37_AV_EccTrasC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G37_AV_EccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_EccTrasC2Column), Me.dt740_358.G37_AV_EccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G37_AV_AccTrasC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_AccTrasC2Column), Me.dt740_358.G37_AV_AccTrasC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G37_AV_AccTrasC2Column), value, Me.dt740_358.G37_AV_AccTrasC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G37_AV_AccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_AccTrasC2Column), Me.dt740_358.G37_AV_AccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G37_AV_ImpEstereC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_ImpEstereC2Column), Me.dt740_358.G37_AV_ImpEstereC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G37_AV_ImpEstereC2Column), value, Me.dt740_358.G37_AV_ImpEstereC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G37_AV_ImpEstereC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G37_AV_ImpEstereC2Column), Me.dt740_358.G37_AV_ImpEstereC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G38_InsusRimanenze() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G38_InsusRimanenzeColumn), Me.dt740_358.G38_InsusRimanenzeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_358.G38_InsusRimanenzeColumn), value, Me.dt740_358.G38_InsusRimanenzeColumn.ColumnName)
            End Set
        End Property
        
        Public Property G38_RimFinaliArt92() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G38_RimFinaliArt92Column), Me.dt740_358.G38_RimFinaliArt92Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G38_RimFinaliArt92Column), value, Me.dt740_358.G38_RimFinaliArt92Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G38_RimFinaliArt92(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G38_RimFinaliArt92Column), Me.dt740_358.G38_RimFinaliArt92Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G38_RimFinaliArt93() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G38_RimFinaliArt93Column), Me.dt740_358.G38_RimFinaliArt93Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G38_RimFinaliArt93Column), value, Me.dt740_358.G38_RimFinaliArt93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G38_RimFinaliArt93(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G38_RimFinaliArt93Column), Me.dt740_358.G38_RimFinaliArt93Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G38_RimFinaliArt94() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G38_RimFinaliArt94Column), Me.dt740_358.G38_RimFinaliArt94Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G38_RimFinaliArt94Column), value, Me.dt740_358.G38_RimFinaliArt94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G38_RimFinaliArt94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G38_RimFinaliArt94Column), Me.dt740_358.G38_RimFinaliArt94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Art167() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_358.G41_Art167Column), Me.dt740_358.G41_Art167Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_358.G41_Art167Column), value, Me.dt740_358.G41_Art167Column.ColumnName)
            End Set
        End Property
        
        Public Property G41_CodIdEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G41_CodIdEstColumn), Me.dt740_358.G41_CodIdEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_358.G41_CodIdEstColumn), value, Me.dt740_358.G41_CodIdEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property G41_CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_358.G41_CodEstColumn), Me.dt740_358.G41_CodEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_358.G41_CodEstColumn), value, Me.dt740_358.G41_CodEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property G41_Periodo5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo5Column), Me.dt740_358.G41_Periodo5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G41_Periodo5Column), value, Me.dt740_358.G41_Periodo5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo5Column), Me.dt740_358.G41_Periodo5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo4Column), Me.dt740_358.G41_Periodo4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G41_Periodo4Column), value, Me.dt740_358.G41_Periodo4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo4Column), Me.dt740_358.G41_Periodo4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo3Column), Me.dt740_358.G41_Periodo3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G41_Periodo3Column), value, Me.dt740_358.G41_Periodo3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo3Column), Me.dt740_358.G41_Periodo3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo2Column), Me.dt740_358.G41_Periodo2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G41_Periodo2Column), value, Me.dt740_358.G41_Periodo2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo2Column), Me.dt740_358.G41_Periodo2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo1Column), Me.dt740_358.G41_Periodo1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G41_Periodo1Column), value, Me.dt740_358.G41_Periodo1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_Periodo1Column), Me.dt740_358.G41_Periodo1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_PerdNetta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_PerdNettaColumn), Me.dt740_358.G41_PerdNettaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G41_PerdNettaColumn), value, Me.dt740_358.G41_PerdNettaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_PerdNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_PerdNettaColumn), Me.dt740_358.G41_PerdNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_ReddImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_ReddImpColumn), Me.dt740_358.G41_ReddImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G41_ReddImpColumn), value, Me.dt740_358.G41_ReddImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_ReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_ReddImpColumn), Me.dt740_358.G41_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_PerdNettaRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_PerdNettaResColumn), Me.dt740_358.G41_PerdNettaResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_358.G41_PerdNettaResColumn), value, Me.dt740_358.G41_PerdNettaResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_PerdNettaRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_358.G41_PerdNettaResColumn), Me.dt740_358.G41_PerdNettaResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

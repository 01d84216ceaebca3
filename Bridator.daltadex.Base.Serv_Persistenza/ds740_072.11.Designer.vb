Option Strict Off
Option Explicit On

Partial Public Class ds740_072
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property AV_CreAltriC1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_CreAltriC1Column), Me.dt740_072.AV_CreAltriC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_CreAltriC1Column), value, Me.dt740_072.AV_CreAltriC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreAltriC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_CreAltriC1Column), Me.dt740_072.AV_CreAltriC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreAltriC2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_CreAltriC2Column), Me.dt740_072.AV_CreAltriC2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_CreAltriC2Column), value, Me.dt740_072.AV_CreAltriC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreAltriC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_CreAltriC2Column), Me.dt740_072.AV_CreAltriC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F52c5Man() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.F52c5ManColumn), Me.dt740_072.F52c5ManColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.F52c5ManColumn), value, Me.dt740_072.F52c5ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F52c5Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.F52c5ManColumn), Me.dt740_072.F52c5ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F52c5() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.F52c5Column), Me.dt740_072.F52c5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.F52c5Column), value, Me.dt740_072.F52c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F52c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.F52c5Column), Me.dt740_072.F52c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_RitC1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_RitC1Column), Me.dt740_072.AV_RitC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_RitC1Column), value, Me.dt740_072.AV_RitC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_RitC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_RitC1Column), Me.dt740_072.AV_RitC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_RitC2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_RitC2Column), Me.dt740_072.AV_RitC2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_RitC2Column), value, Me.dt740_072.AV_RitC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_RitC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_RitC2Column), Me.dt740_072.AV_RitC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_EccTrasC1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_EccTrasC1Column), Me.dt740_072.AV_EccTrasC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_EccTrasC1Column), value, Me.dt740_072.AV_EccTrasC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_EccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_EccTrasC1Column), Me.dt740_072.AV_EccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_EccTrasC2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_EccTrasC2Column), Me.dt740_072.AV_EccTrasC2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_EccTrasC2Column), value, Me.dt740_072.AV_EccTrasC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_EccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_EccTrasC2Column), Me.dt740_072.AV_EccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_AccTrasC1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_AccTrasC1Column), Me.dt740_072.AV_AccTrasC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_AccTrasC1Column), value, Me.dt740_072.AV_AccTrasC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_AccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_AccTrasC1Column), Me.dt740_072.AV_AccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_AccTrasC2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_AccTrasC2Column), Me.dt740_072.AV_AccTrasC2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_AccTrasC2Column), value, Me.dt740_072.AV_AccTrasC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_AccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_AccTrasC2Column), Me.dt740_072.AV_AccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_ImpEstereC1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_ImpEstereC1Column), Me.dt740_072.AV_ImpEstereC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_ImpEstereC1Column), value, Me.dt740_072.AV_ImpEstereC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_ImpEstereC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_ImpEstereC1Column), Me.dt740_072.AV_ImpEstereC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_ImpEstereC2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_ImpEstereC2Column), Me.dt740_072.AV_ImpEstereC2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.AV_ImpEstereC2Column), value, Me.dt740_072.AV_ImpEstereC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_ImpEstereC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.AV_ImpEstereC2Column), Me.dt740_072.AV_ImpEstereC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SommaAlg_Rid() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.SommaAlg_RidColumn), Me.dt740_072.SommaAlg_RidColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.SommaAlg_RidColumn), value, Me.dt740_072.SommaAlg_RidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SommaAlg_Rid(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.SommaAlg_RidColumn), Me.dt740_072.SommaAlg_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDim28_Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.VarDim28_IresColumn), Me.dt740_072.VarDim28_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.VarDim28_IresColumn), value, Me.dt740_072.VarDim28_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDim28_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.VarDim28_IresColumn), Me.dt740_072.VarDim28_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumVal29_Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.VarAumVal29_IresColumn), Me.dt740_072.VarAumVal29_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.VarAumVal29_IresColumn), value, Me.dt740_072.VarAumVal29_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal29_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.VarAumVal29_IresColumn), Me.dt740_072.VarAumVal29_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvNoComp_Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ProvNoComp_IresColumn), Me.dt740_072.ProvNoComp_IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.ProvNoComp_IresColumn), value, Me.dt740_072.ProvNoComp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ProvNoComp_IresColumn), Me.dt740_072.ProvNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimValDeduzNewAss() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.VarDimValDeduzNewAssColumn), Me.dt740_072.VarDimValDeduzNewAssColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.VarDimValDeduzNewAssColumn), value, Me.dt740_072.VarDimValDeduzNewAssColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimValDeduzNewAss(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.VarDimValDeduzNewAssColumn), Me.dt740_072.VarDimValDeduzNewAssColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SommaAlgIres() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.SommaAlgIresColumn), Me.dt740_072.SommaAlgIresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.SommaAlgIresColumn), value, Me.dt740_072.SommaAlgIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SommaAlgIres(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.SommaAlgIresColumn), Me.dt740_072.SommaAlgIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c1Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ReddPart_c1IresColumn), Me.dt740_072.ReddPart_c1IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.ReddPart_c1IresColumn), value, Me.dt740_072.ReddPart_c1IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c1Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ReddPart_c1IresColumn), Me.dt740_072.ReddPart_c1IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c2Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ReddPart_c2IresColumn), Me.dt740_072.ReddPart_c2IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.ReddPart_c2IresColumn), value, Me.dt740_072.ReddPart_c2IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c2Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ReddPart_c2IresColumn), Me.dt740_072.ReddPart_c2IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3Ires() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ReddPart_c3IresColumn), Me.dt740_072.ReddPart_c3IresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.ReddPart_c3IresColumn), value, Me.dt740_072.ReddPart_c3IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c3Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ReddPart_c3IresColumn), Me.dt740_072.ReddPart_c3IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3AIres() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ReddPart_c3AIresColumn), Me.dt740_072.ReddPart_c3AIresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(MyBase.Item(Me.dt740_072.ReddPart_c3AIresColumn), value, Me.dt740_072.ReddPart_c3AIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c3AIres(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_072.ReddPart_c3AIresColumn), Me.dt740_072.ReddPart_c3AIresColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class

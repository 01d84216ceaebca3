Option Strict Off
Option Explicit On

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property AV_CreFondC1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreFondC1Column), Me.dtIMP_072.AV_CreFondC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_CreFondC1Column), Value, Me.dtIMP_072.AV_CreFondC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreFondC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreFondC1Column), Me.dtIMP_072.AV_CreFondC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreFondTrust As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreFondTrustColumn), Me.dtIMP_072.AV_CreFondTrustColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_CreFondTrustColumn), Value, Me.dtIMP_072.AV_CreFondTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreFondTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreFondTrustColumn), Me.dtIMP_072.AV_CreFondTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreEsteroC1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreEsteroC1Column), Me.dtIMP_072.AV_CreEsteroC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_CreEsteroC1Column), Value, Me.dtIMP_072.AV_CreEsteroC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreEsteroC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreEsteroC1Column), Me.dtIMP_072.AV_CreEsteroC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreEsteroTrust As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreEsteroTrustColumn), Me.dtIMP_072.AV_CreEsteroTrustColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_CreEsteroTrustColumn), Value, Me.dtIMP_072.AV_CreEsteroTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreEsteroTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreEsteroTrustColumn), Me.dtIMP_072.AV_CreEsteroTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreAltriC1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreAltriC1Column), Me.dtIMP_072.AV_CreAltriC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_CreAltriC1Column), Value, Me.dtIMP_072.AV_CreAltriC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreAltriC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreAltriC1Column), Me.dtIMP_072.AV_CreAltriC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreAltriTrust As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreAltriTrustColumn), Me.dtIMP_072.AV_CreAltriTrustColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_CreAltriTrustColumn), Value, Me.dtIMP_072.AV_CreAltriTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreAltriTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_CreAltriTrustColumn), Me.dtIMP_072.AV_CreAltriTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_RitC1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_RitC1Column), Me.dtIMP_072.AV_RitC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_RitC1Column), Value, Me.dtIMP_072.AV_RitC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_RitC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_RitC1Column), Me.dtIMP_072.AV_RitC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_RitTrust As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_RitTrustColumn), Me.dtIMP_072.AV_RitTrustColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_RitTrustColumn), Value, Me.dtIMP_072.AV_RitTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_RitTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_RitTrustColumn), Me.dtIMP_072.AV_RitTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_EccTrasC1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_EccTrasC1Column), Me.dtIMP_072.AV_EccTrasC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_EccTrasC1Column), Value, Me.dtIMP_072.AV_EccTrasC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_EccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_EccTrasC1Column), Me.dtIMP_072.AV_EccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_AccTrasC1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_AccTrasC1Column), Me.dtIMP_072.AV_AccTrasC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_AccTrasC1Column), Value, Me.dtIMP_072.AV_AccTrasC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_AccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_AccTrasC1Column), Me.dtIMP_072.AV_AccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_AccTrasTrust As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_AccTrasTrustColumn), Me.dtIMP_072.AV_AccTrasTrustColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_AccTrasTrustColumn), Value, Me.dtIMP_072.AV_AccTrasTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_AccTrasTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_AccTrasTrustColumn), Me.dtIMP_072.AV_AccTrasTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_ImpEstereC1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_ImpEstereC1Column), Me.dtIMP_072.AV_ImpEstereC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_ImpEstereC1Column), Value, Me.dtIMP_072.AV_ImpEstereC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_ImpEstereC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_ImpEstereC1Column), Me.dtIMP_072.AV_ImpEstereC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_ImpEstereTrust As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_ImpEstereTrustColumn), Me.dtIMP_072.AV_ImpEstereTrustColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.AV_ImpEstereTrustColumn), Value, Me.dtIMP_072.AV_ImpEstereTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_ImpEstereTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.AV_ImpEstereTrustColumn), Me.dtIMP_072.AV_ImpEstereTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProventiC1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.ProventiC1Column), Me.dtIMP_072.ProventiC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.ProventiC1Column), Value, Me.dtIMP_072.ProventiC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProventiC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.ProventiC1Column), Me.dtIMP_072.ProventiC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProventiC2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.ProventiC2Column), Me.dtIMP_072.ProventiC2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.ProventiC2Column), Value, Me.dtIMP_072.ProventiC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProventiC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.ProventiC2Column), Me.dtIMP_072.ProventiC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvNoIrap As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.PlusvNoIrapColumn), Me.dtIMP_072.PlusvNoIrapColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.PlusvNoIrapColumn), Value, Me.dtIMP_072.PlusvNoIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvNoIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.PlusvNoIrapColumn), Me.dtIMP_072.PlusvNoIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvPatr As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.PlusvPatrColumn), Me.dtIMP_072.PlusvPatrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.PlusvPatrColumn), Value, Me.dtIMP_072.PlusvPatrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvPatr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.PlusvPatrColumn), Me.dtIMP_072.PlusvPatrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdScomC2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.PerdScomC2Column), Me.dtIMP_072.PerdScomC2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.PerdScomC2Column), Value, Me.dtIMP_072.PerdScomC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdScomC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.PerdScomC2Column), Me.dtIMP_072.PerdScomC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpC1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.ReddImpC1Column), Me.dtIMP_072.ReddImpC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.ReddImpC1Column), Value, Me.dtIMP_072.ReddImpC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpC1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.ReddImpC1Column), Me.dtIMP_072.ReddImpC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpC2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.ReddImpC2Column), Me.dtIMP_072.ReddImpC2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.ReddImpC2Column), Value, Me.dtIMP_072.ReddImpC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpC2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.ReddImpC2Column), Me.dtIMP_072.ReddImpC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F96 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.F96Column), Me.dtIMP_072.F96Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.F96Column), Value, Me.dtIMP_072.F96Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F96(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.F96Column), Me.dtIMP_072.F96Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F97 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIMP_072.F97Column), Me.dtIMP_072.F97Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIMP_072.F97Column), Value, Me.dtIMP_072.F97Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

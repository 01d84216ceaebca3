Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_Altro04Cod() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro04CodColumn), Me.dt740_088.ChkLst_Altro04CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro04CodColumn), value, Me.dt740_088.ChkLst_Altro04CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro04Dex() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro04DexColumn), Me.dt740_088.ChkLst_Altro04DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro04DexColumn), value, Me.dt740_088.ChkLst_Altro04DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro04Yes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro04YesColumn), Me.dt740_088.ChkLst_Altro04YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro04YesColumn), value, Me.dt740_088.ChkLst_Altro04YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro04No() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro04NoColumn), Me.dt740_088.ChkLst_Altro04NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro04NoColumn), value, Me.dt740_088.ChkLst_Altro04NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro05Cod() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro05CodColumn), Me.dt740_088.ChkLst_Altro05CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro05CodColumn), value, Me.dt740_088.ChkLst_Altro05CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro05Dex() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro05DexColumn), Me.dt740_088.ChkLst_Altro05DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro05DexColumn), value, Me.dt740_088.ChkLst_Altro05DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro05Yes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro05YesColumn), Me.dt740_088.ChkLst_Altro05YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro05YesColumn), value, Me.dt740_088.ChkLst_Altro05YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro05No() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro05NoColumn), Me.dt740_088.ChkLst_Altro05NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro05NoColumn), value, Me.dt740_088.ChkLst_Altro05NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro06Cod() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro06CodColumn), Me.dt740_088.ChkLst_Altro06CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro06CodColumn), value, Me.dt740_088.ChkLst_Altro06CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro06Dex() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro06DexColumn), Me.dt740_088.ChkLst_Altro06DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro06DexColumn), value, Me.dt740_088.ChkLst_Altro06DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro06Yes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro06YesColumn), Me.dt740_088.ChkLst_Altro06YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro06YesColumn), value, Me.dt740_088.ChkLst_Altro06YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro06No() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro06NoColumn), Me.dt740_088.ChkLst_Altro06NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro06NoColumn), value, Me.dt740_088.ChkLst_Altro06NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro07Cod() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro07CodColumn), Me.dt740_088.ChkLst_Altro07CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro07CodColumn), value, Me.dt740_088.ChkLst_Altro07CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro07Dex() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro07DexColumn), Me.dt740_088.ChkLst_Altro07DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro07DexColumn), value, Me.dt740_088.ChkLst_Altro07DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro07Yes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro07YesColumn), Me.dt740_088.ChkLst_Altro07YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro07YesColumn), value, Me.dt740_088.ChkLst_Altro07YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro07No() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro07NoColumn), Me.dt740_088.ChkLst_Altro07NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro07NoColumn), value, Me.dt740_088.ChkLst_Altro07NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro08Cod() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro08CodColumn), Me.dt740_088.ChkLst_Altro08CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro08CodColumn), value, Me.dt740_088.ChkLst_Altro08CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro08Dex() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro08DexColumn), Me.dt740_088.ChkLst_Altro08DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro08DexColumn), value, Me.dt740_088.ChkLst_Altro08DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro08Yes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro08YesColumn), Me.dt740_088.ChkLst_Altro08YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro08YesColumn), value, Me.dt740_088.ChkLst_Altro08YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro08No() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro08NoColumn), Me.dt740_088.ChkLst_Altro08NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro08NoColumn), value, Me.dt740_088.ChkLst_Altro08NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro09Cod() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro09CodColumn), Me.dt740_088.ChkLst_Altro09CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro09CodColumn), value, Me.dt740_088.ChkLst_Altro09CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro09Dex() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro09DexColumn), Me.dt740_088.ChkLst_Altro09DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro09DexColumn), value, Me.dt740_088.ChkLst_Altro09DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro09Yes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro09YesColumn), Me.dt740_088.ChkLst_Altro09YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro09YesColumn), value, Me.dt740_088.ChkLst_Altro09YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro09No() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro09NoColumn), Me.dt740_088.ChkLst_Altro09NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro09NoColumn), value, Me.dt740_088.ChkLst_Altro09NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro10Cod() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro10CodColumn), Me.dt740_088.ChkLst_Altro10CodColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro10CodColumn), value, Me.dt740_088.ChkLst_Altro10CodColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro10Dex() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro10DexColumn), Me.dt740_088.ChkLst_Altro10DexColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro10DexColumn), value, Me.dt740_088.ChkLst_Altro10DexColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro10Yes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro10YesColumn), Me.dt740_088.ChkLst_Altro10YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro10YesColumn), value, Me.dt740_088.ChkLst_Altro10YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Altro10No() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Altro10NoColumn), Me.dt740_088.ChkLst_Altro10NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Altro10NoColumn), value, Me.dt740_088.ChkLst_Altro10NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Tra750Yes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Tra750YesColumn), Me.dt740_088.ChkLst_Tra750YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Tra750YesColumn), value, Me.dt740_088.ChkLst_Tra750YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Tra750No() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Tra750NoColumn), Me.dt740_088.ChkLst_Tra750NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Tra750NoColumn), value, Me.dt740_088.ChkLst_Tra750NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_Tra750UnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_Tra750UnNecColumn), Me.dt740_088.ChkLst_Tra750UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_Tra750UnNecColumn), value, Me.dt740_088.ChkLst_Tra750UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ITDelYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_ITDelYesColumn), Me.dt740_088.ChkLst_ITDelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ITDelYesColumn), value, Me.dt740_088.ChkLst_ITDelYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ITDelNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_ITDelNoColumn), Me.dt740_088.ChkLst_ITDelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ITDelNoColumn), value, Me.dt740_088.ChkLst_ITDelNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ITDelUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_ITDelUnNecColumn), Me.dt740_088.ChkLst_ITDelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ITDelUnNecColumn), value, Me.dt740_088.ChkLst_ITDelUnNecColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

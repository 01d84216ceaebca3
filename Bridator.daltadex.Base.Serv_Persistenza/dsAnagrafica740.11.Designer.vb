Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_Altro03No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro03NoColumn), dt740_088.ChkLst_Altro03NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro03NoColumn), value, dt740_088.ChkLst_Altro03NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04Cod() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro04CodColumn), dt740_088.ChkLst_Altro04CodColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro04CodColumn), value, dt740_088.ChkLst_Altro04CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04Dex() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro04DexColumn), dt740_088.ChkLst_Altro04DexColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro04DexColumn), value, dt740_088.ChkLst_Altro04DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04Yes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro04YesColumn), dt740_088.ChkLst_Altro04YesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro04YesColumn), value, dt740_088.ChkLst_Altro04YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro04NoColumn), dt740_088.ChkLst_Altro04NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro04NoColumn), value, dt740_088.ChkLst_Altro04NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro05Cod() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro05CodColumn), dt740_088.ChkLst_Altro05CodColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro05CodColumn), value, dt740_088.ChkLst_Altro05CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro05Dex() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro05DexColumn), dt740_088.ChkLst_Altro05DexColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro05DexColumn), value, dt740_088.ChkLst_Altro05DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro05Yes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro05YesColumn), dt740_088.ChkLst_Altro05YesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro05YesColumn), value, dt740_088.ChkLst_Altro05YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro05No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro05NoColumn), dt740_088.ChkLst_Altro05NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro05NoColumn), value, dt740_088.ChkLst_Altro05NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro06Cod() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro06CodColumn), dt740_088.ChkLst_Altro06CodColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro06CodColumn), value, dt740_088.ChkLst_Altro06CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro06Dex() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro06DexColumn), dt740_088.ChkLst_Altro06DexColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro06DexColumn), value, dt740_088.ChkLst_Altro06DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro06Yes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro06YesColumn), dt740_088.ChkLst_Altro06YesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro06YesColumn), value, dt740_088.ChkLst_Altro06YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro06No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro06NoColumn), dt740_088.ChkLst_Altro06NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro06NoColumn), value, dt740_088.ChkLst_Altro06NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro07Cod() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro07CodColumn), dt740_088.ChkLst_Altro07CodColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro07CodColumn), value, dt740_088.ChkLst_Altro07CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro07Dex() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro07DexColumn), dt740_088.ChkLst_Altro07DexColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro07DexColumn), value, dt740_088.ChkLst_Altro07DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro07Yes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro07YesColumn), dt740_088.ChkLst_Altro07YesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro07YesColumn), value, dt740_088.ChkLst_Altro07YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro07No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro07NoColumn), dt740_088.ChkLst_Altro07NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro07NoColumn), value, dt740_088.ChkLst_Altro07NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro08Cod() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro08CodColumn), dt740_088.ChkLst_Altro08CodColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro08CodColumn), value, dt740_088.ChkLst_Altro08CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro08Dex() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro08DexColumn), dt740_088.ChkLst_Altro08DexColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro08DexColumn), value, dt740_088.ChkLst_Altro08DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro08Yes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro08YesColumn), dt740_088.ChkLst_Altro08YesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro08YesColumn), value, dt740_088.ChkLst_Altro08YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro08No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro08NoColumn), dt740_088.ChkLst_Altro08NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro08NoColumn), value, dt740_088.ChkLst_Altro08NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09Cod() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro09CodColumn), dt740_088.ChkLst_Altro09CodColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro09CodColumn), value, dt740_088.ChkLst_Altro09CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09Dex() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro09DexColumn), dt740_088.ChkLst_Altro09DexColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro09DexColumn), value, dt740_088.ChkLst_Altro09DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09Yes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro09YesColumn), dt740_088.ChkLst_Altro09YesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro09YesColumn), value, dt740_088.ChkLst_Altro09YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro09No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro09NoColumn), dt740_088.ChkLst_Altro09NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro09NoColumn), value, dt740_088.ChkLst_Altro09NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10Cod() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro10CodColumn), dt740_088.ChkLst_Altro10CodColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro10CodColumn), value, dt740_088.ChkLst_Altro10CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10Dex() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro10DexColumn), dt740_088.ChkLst_Altro10DexColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro10DexColumn), value, dt740_088.ChkLst_Altro10DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10Yes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro10YesColumn), dt740_088.ChkLst_Altro10YesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro10YesColumn), value, dt740_088.ChkLst_Altro10YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro10No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Altro10NoColumn), dt740_088.ChkLst_Altro10NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Altro10NoColumn), value, dt740_088.ChkLst_Altro10NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Tra750Yes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Tra750YesColumn), dt740_088.ChkLst_Tra750YesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Tra750YesColumn), value, dt740_088.ChkLst_Tra750YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Tra750No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Tra750NoColumn), dt740_088.ChkLst_Tra750NoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Tra750NoColumn), value, dt740_088.ChkLst_Tra750NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Tra750UnNec() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_Tra750UnNecColumn), dt740_088.ChkLst_Tra750UnNecColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_Tra750UnNecColumn), value, dt740_088.ChkLst_Tra750UnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ITDelYes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_ITDelYesColumn), dt740_088.ChkLst_ITDelYesColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_ITDelYesColumn), value, dt740_088.ChkLst_ITDelYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ITDelNo() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_ITDelNoColumn), dt740_088.ChkLst_ITDelNoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_088.ChkLst_ITDelNoColumn), value, dt740_088.ChkLst_ITDelNoColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

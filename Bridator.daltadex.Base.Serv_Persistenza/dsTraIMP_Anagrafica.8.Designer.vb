Option Strict Off
Option Explicit On

Partial Public Class dsTraIMP_Anagrafica
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property C_Terreni() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_TerreniColumn), Me.dtIMP_088.C_TerreniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_TerreniColumn), value, Me.dtIMP_088.C_TerreniColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_Fabbricati() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_FabbricatiColumn), Me.dtIMP_088.C_FabbricatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_FabbricatiColumn), value, Me.dtIMP_088.C_FabbricatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldTerreni() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldTerreniColumn), Me.dtIMP_088.C_OldTerreniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldTerreniColumn), value, Me.dtIMP_088.C_OldTerreniColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldFabbricati() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldFabbricatiColumn), Me.dtIMP_088.C_OldFabbricatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_OldFabbricatiColumn), value, Me.dtIMP_088.C_OldFabbricatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_GetImmoYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_GetImmoYesColumn), Me.dtIMP_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_GetImmoYesColumn), value, Me.dtIMP_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_GetImmoNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_GetImmoNoColumn), Me.dtIMP_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_GetImmoNoColumn), value, Me.dtIMP_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_GetImmoUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.ChkLst_GetImmoUnNecColumn), Me.dtIMP_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.ChkLst_GetImmoUnNecColumn), value, Me.dtIMP_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler14() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.Filler14Column), Me.dtIMP_088.Filler14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler14Column), value, Me.dtIMP_088.Filler14Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler15() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.Filler15Column), Me.dtIMP_088.Filler15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler15Column), value, Me.dtIMP_088.Filler15Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler16() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Filler16Column), Me.dtIMP_088.Filler16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler16Column), value, Me.dtIMP_088.Filler16Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler17() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Filler17Column), Me.dtIMP_088.Filler17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler17Column), value, Me.dtIMP_088.Filler17Column.ColumnName)
            End Set
        End Property
        
        Public Property R_QuaTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuaTRColumn), Me.dtIMP_088.R_QuaTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.R_QuaTRColumn), value, Me.dtIMP_088.R_QuaTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_QuaRK() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuaRKColumn), Me.dtIMP_088.R_QuaRKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.R_QuaRKColumn), value, Me.dtIMP_088.R_QuaRKColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_QuaRU() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuaRUColumn), Me.dtIMP_088.R_QuaRUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.R_QuaRUColumn), value, Me.dtIMP_088.R_QuaRUColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_QuaCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuaCEColumn), Me.dtIMP_088.R_QuaCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.R_QuaCEColumn), value, Me.dtIMP_088.R_QuaCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_QuaRH() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuaRHColumn), Me.dtIMP_088.R_QuaRHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.R_QuaRHColumn), value, Me.dtIMP_088.R_QuaRHColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_QuaRL() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuaRLColumn), Me.dtIMP_088.R_QuaRLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.R_QuaRLColumn), value, Me.dtIMP_088.R_QuaRLColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_QuaRT() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuaRTColumn), Me.dtIMP_088.R_QuaRTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.R_QuaRTColumn), value, Me.dtIMP_088.R_QuaRTColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_QuaRJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.R_QuaRJColumn), Me.dtIMP_088.R_QuaRJColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.R_QuaRJColumn), value, Me.dtIMP_088.R_QuaRJColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_QuaTR() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaTRColumn), Me.dtIMP_088.C_QuaTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_QuaTRColumn), value, Me.dtIMP_088.C_QuaTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_QuaRK() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaRKColumn), Me.dtIMP_088.C_QuaRKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_QuaRKColumn), value, Me.dtIMP_088.C_QuaRKColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_QuaRU() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaRUColumn), Me.dtIMP_088.C_QuaRUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_QuaRUColumn), value, Me.dtIMP_088.C_QuaRUColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_QuaCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaCEColumn), Me.dtIMP_088.C_QuaCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_QuaCEColumn), value, Me.dtIMP_088.C_QuaCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_QuaRH() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaRHColumn), Me.dtIMP_088.C_QuaRHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_QuaRHColumn), value, Me.dtIMP_088.C_QuaRHColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_QuaRL() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaRLColumn), Me.dtIMP_088.C_QuaRLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_QuaRLColumn), value, Me.dtIMP_088.C_QuaRLColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_QuaRT() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaRTColumn), Me.dtIMP_088.C_QuaRTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_QuaRTColumn), value, Me.dtIMP_088.C_QuaRTColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_QuaRJ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_QuaRJColumn), Me.dtIMP_088.C_QuaRJColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.C_QuaRJColumn), value, Me.dtIMP_088.C_QuaRJColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Filler18Column), Me.dtIMP_088.Filler18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler18Column), value, Me.dtIMP_088.Filler18Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Filler19Column), Me.dtIMP_088.Filler19Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler19Column), value, Me.dtIMP_088.Filler19Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Filler20Column), Me.dtIMP_088.Filler20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler20Column), value, Me.dtIMP_088.Filler20Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler21() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Filler21Column), Me.dtIMP_088.Filler21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler21Column), value, Me.dtIMP_088.Filler21Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler22() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Filler22Column), Me.dtIMP_088.Filler22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler22Column), value, Me.dtIMP_088.Filler22Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler23() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.Filler23Column), Me.dtIMP_088.Filler23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler23Column), value, Me.dtIMP_088.Filler23Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler24() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.Filler24Column), Me.dtIMP_088.Filler24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler24Column), value, Me.dtIMP_088.Filler24Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler25() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.Filler25Column), Me.dtIMP_088.Filler25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler25Column), value, Me.dtIMP_088.Filler25Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler26() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.Filler26Column), Me.dtIMP_088.Filler26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_088.Filler26Column), value, Me.dtIMP_088.Filler26Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

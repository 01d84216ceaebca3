Partial Public Class dsTraVer_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Filler056() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler056Column), Me.dtF24_088.Filler056Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler056Column), value, Me.dtF24_088.Filler056Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler057() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler057Column), Me.dtF24_088.Filler057Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler057Column), value, Me.dtF24_088.Filler057Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler058() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler058Column), Me.dtF24_088.Filler058Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler058Column), value, Me.dtF24_088.Filler058Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler059() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler059Column), Me.dtF24_088.Filler059Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler059Column), value, Me.dtF24_088.Filler059Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler060() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler060Column), Me.dtF24_088.Filler060Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler060Column), value, Me.dtF24_088.Filler060Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler061() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler061Column), Me.dtF24_088.Filler061Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler061Column), value, Me.dtF24_088.Filler061Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler062() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler062Column), Me.dtF24_088.Filler062Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler062Column), value, Me.dtF24_088.Filler062Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler102() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_088.Filler102Column), Me.dtF24_088.Filler102Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler102Column), value, Me.dtF24_088.Filler102Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler103() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_088.Filler103Column), Me.dtF24_088.Filler103Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler103Column), value, Me.dtF24_088.Filler103Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler104() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_088.Filler104Column), Me.dtF24_088.Filler104Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler104Column), value, Me.dtF24_088.Filler104Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler105() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_088.Filler105Column), Me.dtF24_088.Filler105Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler105Column), value, Me.dtF24_088.Filler105Column.ColumnName)
            End Set
        End Property
        
        Public Property TipoCons() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_088.TipoConsColumn), Me.dtF24_088.TipoConsColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.TipoConsColumn), value, Me.dtF24_088.TipoConsColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumCc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.NumCcColumn), Me.dtF24_088.NumCcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.NumCcColumn), value, Me.dtF24_088.NumCcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler023() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler023Column), Me.dtF24_088.Filler023Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler023Column), value, Me.dtF24_088.Filler023Column.ColumnName)
            End Set
        End Property
        
        Public Property CodiceFornitore() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.CodiceFornitoreColumn), Me.dtF24_088.CodiceFornitoreColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.CodiceFornitoreColumn), value, Me.dtF24_088.CodiceFornitoreColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisIntestatario() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.CodFisIntestatarioColumn), Me.dtF24_088.CodFisIntestatarioColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.CodFisIntestatarioColumn), value, Me.dtF24_088.CodFisIntestatarioColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataRifCon() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.DataRifConColumn), Me.dtF24_088.DataRifConColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.DataRifConColumn), value, Me.dtF24_088.DataRifConColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVerCon() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.NumVerConColumn), Me.dtF24_088.NumVerConColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.NumVerConColumn), value, Me.dtF24_088.NumVerConColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataRifConN() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.DataRifConNColumn), Me.dtF24_088.DataRifConNColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.DataRifConNColumn), value, Me.dtF24_088.DataRifConNColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVerConN() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.NumVerConNColumn), Me.dtF24_088.NumVerConNColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.NumVerConNColumn), value, Me.dtF24_088.NumVerConNColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarCon() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.VarConColumn), Me.dtF24_088.VarConColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.VarConColumn), value, Me.dtF24_088.VarConColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarOmn() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.DatVarOmnColumn), Me.dtF24_088.DatVarOmnColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.DatVarOmnColumn), value, Me.dtF24_088.DatVarOmnColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataRifCnc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.DataRifCncColumn), Me.dtF24_088.DataRifCncColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.DataRifCncColumn), value, Me.dtF24_088.DataRifCncColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVerCnc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.NumVerCncColumn), Me.dtF24_088.NumVerCncColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.NumVerCncColumn), value, Me.dtF24_088.NumVerCncColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataRifCncN() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.DataRifCncNColumn), Me.dtF24_088.DataRifCncNColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.DataRifCncNColumn), value, Me.dtF24_088.DataRifCncNColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVerCncN() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.NumVerCncNColumn), Me.dtF24_088.NumVerCncNColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.NumVerCncNColumn), value, Me.dtF24_088.NumVerCncNColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarCnc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.VarCncColumn), Me.dtF24_088.VarCncColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.VarCncColumn), value, Me.dtF24_088.VarCncColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Var_SiglaOpColumn), Me.dtF24_088.Var_SiglaOpColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Var_SiglaOpColumn), value, Me.dtF24_088.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodCIN() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.CodCINColumn), Me.dtF24_088.CodCINColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.CodCINColumn), value, Me.dtF24_088.CodCINColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodSedeDM10() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.CodSedeDM10Column), Me.dtF24_088.CodSedeDM10Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.CodSedeDM10Column), value, Me.dtF24_088.CodSedeDM10Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler067() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler067Column), Me.dtF24_088.Filler067Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler067Column), value, Me.dtF24_088.Filler067Column.ColumnName)
            End Set
        End Property
        
        Public Property CodCabAdd() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.CodCabAddColumn), Me.dtF24_088.CodCabAddColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.CodCabAddColumn), value, Me.dtF24_088.CodCabAddColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler080() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler080Column), Me.dtF24_088.Filler080Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler080Column), value, Me.dtF24_088.Filler080Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler081() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.Filler081Column), Me.dtF24_088.Filler081Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.Filler081Column), value, Me.dtF24_088.Filler081Column.ColumnName)
            End Set
        End Property
        
        Public Property CodSia() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.CodSiaColumn), Me.dtF24_088.CodSiaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.CodSiaColumn), value, Me.dtF24_088.CodSiaColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodSiaVeic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.CodSiaVeicColumn), Me.dtF24_088.CodSiaVeicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.CodSiaVeicColumn), value, Me.dtF24_088.CodSiaVeicColumn.ColumnName)
            End Set
        End Property
        
        Public Property AbiRif() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_088.AbiRifColumn), Me.dtF24_088.AbiRifColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_088.AbiRifColumn), value, Me.dtF24_088.AbiRifColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ds740_019
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_019Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccDaVersColumn), Me.dt740_019.IIAccDaVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.IIAccDaVersColumn), value, Me.dt740_019.IIAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.IIAccDaVersColumn), Me.dt740_019.IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.TotIIAccColumn), Me.dt740_019.TotIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.TotIIAccColumn), value, Me.dt740_019.TotIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.TotIIAccColumn), Me.dt740_019.TotIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DirCamVersSede() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.DirCamVersSedeColumn), Me.dt740_019.DirCamVersSedeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.DirCamVersSedeColumn), value, Me.dt740_019.DirCamVersSedeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DirCamVersSede(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.DirCamVersSedeColumn), Me.dt740_019.DirCamVersSedeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Irpef() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IrpefColumn), Me.dt740_019.I_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_IrpefColumn), value, Me.dt740_019.I_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Irpef(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IrpefColumn), Me.dt740_019.I_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_AddReg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_AddRegColumn), Me.dt740_019.I_AddRegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_AddRegColumn), value, Me.dt740_019.I_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_AddReg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_AddRegColumn), Me.dt740_019.I_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_AddCom() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_AddComColumn), Me.dt740_019.I_AddComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_AddComColumn), value, Me.dt740_019.I_AddComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_AddCom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_AddComColumn), Me.dt740_019.I_AddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_AddComRV17() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_AddComRV17Column), Me.dt740_019.I_AddComRV17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_AddComRV17Column), value, Me.dt740_019.I_AddComRV17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_AddComRV17(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_AddComRV17Column), Me.dt740_019.I_AddComRV17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Acc1Irpef() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_Acc1IrpefColumn), Me.dt740_019.I_Acc1IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_Acc1IrpefColumn), value, Me.dt740_019.I_Acc1IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Acc1Irpef(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_Acc1IrpefColumn), Me.dt740_019.I_Acc1IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostB11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostB11Column), Me.dt740_019.I_SostB11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostB11Column), value, Me.dt740_019.I_SostB11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostB11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostB11Column), Me.dt740_019.I_SostB11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostRC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostRCColumn), Me.dt740_019.I_SostRCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostRCColumn), value, Me.dt740_019.I_SostRCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostRC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostRCColumn), Me.dt740_019.I_SostRCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IAccDaVersColumn), Me.dt740_019.I_IAccDaVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_IAccDaVersColumn), value, Me.dt740_019.I_IAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IAccDaVersColumn), Me.dt740_019.I_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IvsReddMin() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IvsReddMinColumn), Me.dt740_019.I_IvsReddMinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_IvsReddMinColumn), value, Me.dt740_019.I_IvsReddMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IvsReddMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IvsReddMinColumn), Me.dt740_019.I_IvsReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IvsReddMinCol() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IvsReddMinColColumn), Me.dt740_019.I_IvsReddMinColColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_IvsReddMinColColumn), value, Me.dt740_019.I_IvsReddMinColColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IvsReddMinCol(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IvsReddMinColColumn), Me.dt740_019.I_IvsReddMinColColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SaldIvs() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SaldIvsColumn), Me.dt740_019.I_SaldIvsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SaldIvsColumn), value, Me.dt740_019.I_SaldIvsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SaldIvs(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SaldIvsColumn), Me.dt740_019.I_SaldIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IRatIvs() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IRatIvsColumn), Me.dt740_019.I_IRatIvsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_IRatIvsColumn), value, Me.dt740_019.I_IRatIvsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IRatIvs(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IRatIvsColumn), Me.dt740_019.I_IRatIvsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SaldIvsC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SaldIvsCColumn), Me.dt740_019.I_SaldIvsCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SaldIvsCColumn), value, Me.dt740_019.I_SaldIvsCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SaldIvsC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SaldIvsCColumn), Me.dt740_019.I_SaldIvsCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IRatIvsC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IRatIvsCColumn), Me.dt740_019.I_IRatIvsCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_IRatIvsCColumn), value, Me.dt740_019.I_IRatIvsCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IRatIvsC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IRatIvsCColumn), Me.dt740_019.I_IRatIvsCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SaldCon() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SaldConColumn), Me.dt740_019.I_SaldConColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SaldConColumn), value, Me.dt740_019.I_SaldConColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SaldCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SaldConColumn), Me.dt740_019.I_SaldConColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IRatCon() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IRatConColumn), Me.dt740_019.I_IRatConColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_IRatConColumn), value, Me.dt740_019.I_IRatConColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IRatCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_IRatConColumn), Me.dt740_019.I_IRatConColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostLM46() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostLM46Column), Me.dt740_019.I_SostLM46Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostLM46Column), value, Me.dt740_019.I_SostLM46Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostLM46(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostLM46Column), Me.dt740_019.I_SostLM46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostM12() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM12Column), Me.dt740_019.I_SostM12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostM12Column), value, Me.dt740_019.I_SostM12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostM12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM12Column), Me.dt740_019.I_SostM12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_SostM13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM13Column), Me.dt740_019.I_SostM13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_019.I_SostM13Column), value, Me.dt740_019.I_SostM13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_SostM13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_019.I_SostM13Column), Me.dt740_019.I_SostM13Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

Partial Public Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_012Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads ReadOnly Property Ac2IvsColD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.Ac2IvsColDColumn), Me.dt740_012.Ac2IvsColDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2ContPrevD() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.Ac2ContPrevDColumn), Me.dt740_012.Ac2ContPrevDColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.Ac2ContPrevDColumn), value, Me.dt740_012.Ac2ContPrevDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2ContPrevD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.Ac2ContPrevDColumn), Me.dt740_012.Ac2ContPrevDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2AltreImpD() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.Ac2AltreImpDColumn), Me.dt740_012.Ac2AltreImpDColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.Ac2AltreImpDColumn), value, Me.dt740_012.Ac2AltreImpDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2AltreImpD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.Ac2AltreImpDColumn), Me.dt740_012.Ac2AltreImpDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAccIID() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotAccIIDColumn), Me.dt740_012.TotAccIIDColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.TotAccIIDColumn), value, Me.dt740_012.TotAccIIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAccIID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotAccIIDColumn), Me.dt740_012.TotAccIIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCreDimIID() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotCreDimIIDColumn), Me.dt740_012.TotCreDimIIDColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.TotCreDimIIDColumn), value, Me.dt740_012.TotCreDimIIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreDimIID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotCreDimIIDColumn), Me.dt740_012.TotCreDimIIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotVersIID() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotVersIIDColumn), Me.dt740_012.TotVersIIDColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.TotVersIIDColumn), value, Me.dt740_012.TotVersIIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersIID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotVersIIDColumn), Me.dt740_012.TotVersIIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotVersD() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotVersDColumn), Me.dt740_012.TotVersDColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.TotVersDColumn), value, Me.dt740_012.TotVersDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotVersDColumn), Me.dt740_012.TotVersDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Calcolo_CS() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_012.Calcolo_CSColumn), Me.dt740_012.Calcolo_CSColumn.ColumnName)
            End Get
            Set
                If ("0|1".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo_CS della tabella 740_012", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_012.Calcolo_CSColumn), value, Me.dt740_012.Calcolo_CSColumn.ColumnName)
            End Set
        End Property
        
        Public Property SaldoIrpefDicOrig() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.SaldoIrpefDicOrigColumn), Me.dt740_012.SaldoIrpefDicOrigColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.SaldoIrpefDicOrigColumn), value, Me.dt740_012.SaldoIrpefDicOrigColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoIrpefDicOrig(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.SaldoIrpefDicOrigColumn), Me.dt740_012.SaldoIrpefDicOrigColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AddComDicOrig() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.AddComDicOrigColumn), Me.dt740_012.AddComDicOrigColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.AddComDicOrigColumn), value, Me.dt740_012.AddComDicOrigColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AddComDicOrig(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.AddComDicOrigColumn), Me.dt740_012.AddComDicOrigColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AddRegDicOrig() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.AddRegDicOrigColumn), Me.dt740_012.AddRegDicOrigColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.AddRegDicOrigColumn), value, Me.dt740_012.AddRegDicOrigColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AddRegDicOrig(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.AddRegDicOrigColumn), Me.dt740_012.AddRegDicOrigColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SaldoIrpef_CS() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.SaldoIrpef_CSColumn), Me.dt740_012.SaldoIrpef_CSColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.SaldoIrpef_CSColumn), value, Me.dt740_012.SaldoIrpef_CSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoIrpef_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.SaldoIrpef_CSColumn), Me.dt740_012.SaldoIrpef_CSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AddCom_CS() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.AddCom_CSColumn), Me.dt740_012.AddCom_CSColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.AddCom_CSColumn), value, Me.dt740_012.AddCom_CSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AddCom_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.AddCom_CSColumn), Me.dt740_012.AddCom_CSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AddReg_CS() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.AddReg_CSColumn), Me.dt740_012.AddReg_CSColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.AddReg_CSColumn), value, Me.dt740_012.AddReg_CSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AddReg_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.AddReg_CSColumn), Me.dt740_012.AddReg_CSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotImpSost_CS() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.TotImpSost_CSColumn), Me.dt740_012.TotImpSost_CSColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.TotImpSost_CSColumn), value, Me.dt740_012.TotImpSost_CSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotImpSost_CS(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_012.TotImpSost_CSColumn), Me.dt740_012.TotImpSost_CSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotImpReg_CS() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotImpReg_CSColumn), Me.dt740_012.TotImpReg_CSColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.TotImpReg_CSColumn), value, Me.dt740_012.TotImpReg_CSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotImpReg_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotImpReg_CSColumn), Me.dt740_012.TotImpReg_CSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotImpBol_CS() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotImpBol_CSColumn), Me.dt740_012.TotImpBol_CSColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.TotImpBol_CSColumn), value, Me.dt740_012.TotImpBol_CSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotImpBol_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.TotImpBol_CSColumn), Me.dt740_012.TotImpBol_CSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriImp1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.AltriImp1Column), Me.dt740_012.AltriImp1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.AltriImp1Column), value, Me.dt740_012.AltriImp1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriImp1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.AltriImp1Column), Me.dt740_012.AltriImp1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriImp2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.AltriImp2Column), Me.dt740_012.AltriImp2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.AltriImp2Column), value, Me.dt740_012.AltriImp2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriImp2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.AltriImp2Column), Me.dt740_012.AltriImp2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Totale1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.Totale1Column), Me.dt740_012.Totale1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.Totale1Column), value, Me.dt740_012.Totale1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Totale1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.Totale1Column), Me.dt740_012.Totale1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Totale2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.Totale2Column), Me.dt740_012.Totale2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.Totale2Column), value, Me.dt740_012.Totale2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Totale2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.Totale2Column), Me.dt740_012.Totale2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RispImposta() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.RispImpostaColumn), Me.dt740_012.RispImpostaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_012.RispImpostaColumn), value, Me.dt740_012.RispImpostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RispImposta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_012.RispImpostaColumn), Me.dt740_012.RispImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ApplOpzione() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_012.ApplOpzioneColumn), Me.dt740_012.ApplOpzioneColumn.ColumnName)
            End Get
            Set
                If ("0|1|2".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ApplOpzione della tabella 740_012", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_012.ApplOpzioneColumn), value, Me.dt740_012.ApplOpzioneColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

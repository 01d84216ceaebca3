Partial Public Class ds740_153
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_153Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property R1C_QuoAmmLoc() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_QuoAmmLocColumn), dt740_153.R1C_QuoAmmLocColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_QuoAmmLocColumn), value, dt740_153.R1C_QuoAmmLocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_QuoAmmLoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_QuoAmmLocColumn), dt740_153.R1C_QuoAmmLocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_RedImp() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_RedImpColumn), dt740_153.R1C_RedImpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_RedImpColumn), value, dt740_153.R1C_RedImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_RedImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_RedImpColumn), dt740_153.R1C_RedImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_Codice() As String
            Get
                Return Me.GetFieldString(Me(dt740_153.R1C_CodiceColumn), dt740_153.R1C_CodiceColumn.ColumnName)
            End Get
            Set
                    If (value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), value) < 0) Then
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1C_Codice della tabella 740_153", value.ToString))
                    Else
                        MyBase.SetField(Of String)(Me(dt740_153.R1C_CodiceColumn), value, dt740_153.R1C_CodiceColumn.ColumnName)
                    End If
            End Set
        End Property
        
        Public Property R1C_ContrDov() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_ContrDovColumn), dt740_153.R1C_ContrDovColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_ContrDovColumn), value, dt740_153.R1C_ContrDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_ContrDov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_ContrDovColumn), dt740_153.R1C_ContrDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_AccVer() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_AccVerColumn), dt740_153.R1C_AccVerColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_AccVerColumn), value, dt740_153.R1C_AccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_AccVer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_AccVerColumn), dt740_153.R1C_AccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_CodiceContrSosp() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_153.R1C_CodiceContrSospColumn), dt740_153.R1C_CodiceContrSospColumn.ColumnName)
            End Get
            Set
                    If ("0|1|2|3".Contains(value.ToString) = False) Then
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R1C_CodiceContrSosp della tabella 740_153", value.ToString))
                    Else
                        MyBase.SetField(Of Short)(Me(dt740_153.R1C_CodiceContrSospColumn), value, dt740_153.R1C_CodiceContrSospColumn.ColumnName)
                    End If
            End Set
        End Property
        
        Public Property R1C_ContrSosp() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_ContrSospColumn), dt740_153.R1C_ContrSospColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_ContrSospColumn), value, dt740_153.R1C_ContrSospColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_ContrSosp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_ContrSospColumn), dt740_153.R1C_ContrSospColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_BaseImpFlag() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_153.R1C_BaseImpFlagColumn), dt740_153.R1C_BaseImpFlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Short)(Me(dt740_153.R1C_BaseImpFlagColumn), value, dt740_153.R1C_BaseImpFlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1C_BaseImp() As String
            Get
                Return Me.GetFieldString(Me(dt740_153.R1C_BaseImpColumn), dt740_153.R1C_BaseImpColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(dt740_153.R1C_BaseImpColumn), value, dt740_153.R1C_BaseImpColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1C_RedCPBFlag() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_153.R1C_RedCPBFlagColumn), dt740_153.R1C_RedCPBFlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Short)(Me(dt740_153.R1C_RedCPBFlagColumn), value, dt740_153.R1C_RedCPBFlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1C_RedCPB() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_RedCPBColumn), dt740_153.R1C_RedCPBColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_RedCPBColumn), value, dt740_153.R1C_RedCPBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_RedCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_RedCPBColumn), dt740_153.R1C_RedCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_RedEffettivoFlag() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_153.R1C_RedEffettivoFlagColumn), dt740_153.R1C_RedEffettivoFlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Short)(Me(dt740_153.R1C_RedEffettivoFlagColumn), value, dt740_153.R1C_RedEffettivoFlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1C_RedEffettivo() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_RedEffettivoColumn), dt740_153.R1C_RedEffettivoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_RedEffettivoColumn), value, dt740_153.R1C_RedEffettivoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_RedEffettivo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_RedEffettivoColumn), dt740_153.R1C_RedEffettivoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_RedMistoFlag() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_153.R1C_RedMistoFlagColumn), dt740_153.R1C_RedMistoFlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Short)(Me(dt740_153.R1C_RedMistoFlagColumn), value, dt740_153.R1C_RedMistoFlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property R1C_RedMisto() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_RedMistoColumn), dt740_153.R1C_RedMistoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_RedMistoColumn), value, dt740_153.R1C_RedMistoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_RedMisto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_RedMistoColumn), dt740_153.R1C_RedMistoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_Redd1() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd1Column), dt740_153.R1C_Redd1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_Redd1Column), value, dt740_153.R1C_Redd1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_Redd1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd1Column), dt740_153.R1C_Redd1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_Redd2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd2Column), dt740_153.R1C_Redd2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_Redd2Column), value, dt740_153.R1C_Redd2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_Redd2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd2Column), dt740_153.R1C_Redd2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_Redd3() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd3Column), dt740_153.R1C_Redd3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_Redd3Column), value, dt740_153.R1C_Redd3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_Redd3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd3Column), dt740_153.R1C_Redd3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_Redd4() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd4Column), dt740_153.R1C_Redd4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_Redd4Column), value, dt740_153.R1C_Redd4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_Redd4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd4Column), dt740_153.R1C_Redd4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R1C_Redd5() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd5Column), dt740_153.R1C_Redd5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.R1C_Redd5Column), value, dt740_153.R1C_Redd5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R1C_Redd5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.R1C_Redd5Column), dt740_153.R1C_Redd5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Credito() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.CreditoColumn), dt740_153.CreditoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.CreditoColumn), value, dt740_153.CreditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.CreditoColumn), dt740_153.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property InComp() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.InCompColumn), dt740_153.InCompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.InCompColumn), value, dt740_153.InCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property InComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.InCompColumn), dt740_153.InCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Rimborso() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.RimborsoColumn), dt740_153.RimborsoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.RimborsoColumn), value, dt740_153.RimborsoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Rimborso(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.RimborsoColumn), dt740_153.RimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PrecRimborso() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.PrecRimborsoColumn), dt740_153.PrecRimborsoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(dt740_153.PrecRimborsoColumn), value, dt740_153.PrecRimborsoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PrecRimborso(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_153.PrecRimborsoColumn), dt740_153.PrecRimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

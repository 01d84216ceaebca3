Option Strict Off
Option Explicit On

Partial Public Class ds740_696
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_696Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property TotaleSpesa_5(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.TotaleSpesa_5Column), Me.dt740_696.TotaleSpesa_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Aliquota_5 As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.Aliquota_5Column), Me.dt740_696.Aliquota_5Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.Aliquota_5Column), Value, Me.dt740_696.Aliquota_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Aliquota_5(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.Aliquota_5Column), Me.dt740_696.Aliquota_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Bar50 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.Bar50Column), Me.dt740_696.Bar50Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.Bar50Column), Value, Me.dt740_696.Bar50Column.ColumnName)
            End Set
        End Property
        
        Public Property Detr50RK As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.Detr50RKColumn), Me.dt740_696.Detr50RKColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.Detr50RKColumn), Value, Me.dt740_696.Detr50RKColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Detr50RK(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.Detr50RKColumn), Me.dt740_696.Detr50RKColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8RO As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.P8ROColumn), Me.dt740_696.P8ROColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8ROColumn), Value, Me.dt740_696.P8ROColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8RO(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.P8ROColumn), Me.dt740_696.P8ROColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8CalcTotInt As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_696.P8CalcTotIntColumn), Me.dt740_696.P8CalcTotIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8CalcTotIntColumn), Value, Me.dt740_696.P8CalcTotIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property P8NoAbPrinc As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.P8NoAbPrincColumn), Me.dt740_696.P8NoAbPrincColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8NoAbPrincColumn), Value, Me.dt740_696.P8NoAbPrincColumn.ColumnName)
            End Set
        End Property
        
        Public Property P8CostoAcqImmo As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8CostoAcqImmoColumn), Me.dt740_696.P8CostoAcqImmoColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8CostoAcqImmoColumn), Value, Me.dt740_696.P8CostoAcqImmoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8CostoAcqImmo(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8CostoAcqImmoColumn), Me.dt740_696.P8CostoAcqImmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8CapitaleMutuo As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8CapitaleMutuoColumn), Me.dt740_696.P8CapitaleMutuoColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8CapitaleMutuoColumn), Value, Me.dt740_696.P8CapitaleMutuoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8CapitaleMutuo(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8CapitaleMutuoColumn), Me.dt740_696.P8CapitaleMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8InteressiPagati As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8InteressiPagatiColumn), Me.dt740_696.P8InteressiPagatiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8InteressiPagatiColumn), Value, Me.dt740_696.P8InteressiPagatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8InteressiPagati(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8InteressiPagatiColumn), Me.dt740_696.P8InteressiPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8OneriAccessori As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8OneriAccessoriColumn), Me.dt740_696.P8OneriAccessoriColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8OneriAccessoriColumn), Value, Me.dt740_696.P8OneriAccessoriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8OneriAccessori(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8OneriAccessoriColumn), Me.dt740_696.P8OneriAccessoriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8MutuoContr As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_696.P8MutuoContrColumn), Me.dt740_696.P8MutuoContrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8MutuoContrColumn), Value, Me.dt740_696.P8MutuoContrColumn.ColumnName)
            End Set
        End Property
        
        Public Property P8Man As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8ManColumn), Me.dt740_696.P8ManColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8ManColumn), Value, Me.dt740_696.P8ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8Man(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8ManColumn), Me.dt740_696.P8ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8Ali As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8AliColumn), Me.dt740_696.P8AliColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8AliColumn), Value, Me.dt740_696.P8AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8Ali(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8AliColumn), Me.dt740_696.P8AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8_Calc As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.P8_CalcColumn), Me.dt740_696.P8_CalcColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8_CalcColumn), Value, Me.dt740_696.P8_CalcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8_Calc(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.P8_CalcColumn), Me.dt740_696.P8_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8BCalcTotInt As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_696.P8BCalcTotIntColumn), Me.dt740_696.P8BCalcTotIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8BCalcTotIntColumn), Value, Me.dt740_696.P8BCalcTotIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property P8BNoAbPrinc As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_696.P8BNoAbPrincColumn), Me.dt740_696.P8BNoAbPrincColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8BNoAbPrincColumn), Value, Me.dt740_696.P8BNoAbPrincColumn.ColumnName)
            End Set
        End Property
        
        Public Property P8BCostoAcqImmo As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BCostoAcqImmoColumn), Me.dt740_696.P8BCostoAcqImmoColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8BCostoAcqImmoColumn), Value, Me.dt740_696.P8BCostoAcqImmoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8BCostoAcqImmo(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BCostoAcqImmoColumn), Me.dt740_696.P8BCostoAcqImmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8BCapitaleMutuo As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BCapitaleMutuoColumn), Me.dt740_696.P8BCapitaleMutuoColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8BCapitaleMutuoColumn), Value, Me.dt740_696.P8BCapitaleMutuoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8BCapitaleMutuo(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BCapitaleMutuoColumn), Me.dt740_696.P8BCapitaleMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8BInteressiPagati As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BInteressiPagatiColumn), Me.dt740_696.P8BInteressiPagatiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8BInteressiPagatiColumn), Value, Me.dt740_696.P8BInteressiPagatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8BInteressiPagati(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BInteressiPagatiColumn), Me.dt740_696.P8BInteressiPagatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8BOneriAccessori As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BOneriAccessoriColumn), Me.dt740_696.P8BOneriAccessoriColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8BOneriAccessoriColumn), Value, Me.dt740_696.P8BOneriAccessoriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8BOneriAccessori(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BOneriAccessoriColumn), Me.dt740_696.P8BOneriAccessoriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8BMutuoContr As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_696.P8BMutuoContrColumn), Me.dt740_696.P8BMutuoContrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8BMutuoContrColumn), Value, Me.dt740_696.P8BMutuoContrColumn.ColumnName)
            End Set
        End Property
        
        Public Property P8BMan As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BManColumn), Me.dt740_696.P8BManColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8BManColumn), Value, Me.dt740_696.P8BManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8BMan(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BManColumn), Me.dt740_696.P8BManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8BAli As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BAliColumn), Me.dt740_696.P8BAliColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8BAliColumn), Value, Me.dt740_696.P8BAliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8BAli(bolNegative as Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_696.P8BAliColumn), Me.dt740_696.P8BAliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8B_Calc As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.P8B_CalcColumn), Me.dt740_696.P8B_CalcColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_696.P8B_CalcColumn), Value, Me.dt740_696.P8B_CalcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8B_Calc(bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_696.P8B_CalcColumn), Me.dt740_696.P8B_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ds740_609
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_609Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property P34TotaleImporto(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34TotaleImportoColumn), Me.dt740_609.P34TotaleImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P34Res2021() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34Res2021Column), Me.dt740_609.P34Res2021Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P34Res2021Column), value, Me.dt740_609.P34Res2021Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P34Res2021(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34Res2021Column), Me.dt740_609.P34Res2021Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P34Res2020() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34Res2020Column), Me.dt740_609.P34Res2020Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P34Res2020Column), value, Me.dt740_609.P34Res2020Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P34Res2020(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34Res2020Column), Me.dt740_609.P34Res2020Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P34Res2019() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34Res2019Column), Me.dt740_609.P34Res2019Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P34Res2019Column), value, Me.dt740_609.P34Res2019Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P34Res2019(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P34Res2019Column), Me.dt740_609.P34Res2019Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P34Provenienza() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_609.P34ProvenienzaColumn), Me.dt740_609.P34ProvenienzaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P34ProvenienzaColumn), value, Me.dt740_609.P34ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property P34ProStato() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_609.P34ProStatoColumn), Me.dt740_609.P34ProStatoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P34ProStatoColumn), value, Me.dt740_609.P34ProStatoColumn.ColumnName)
            End Set
        End Property
        
        Public Property P36c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36c1Column), Me.dt740_609.P36c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P36c1Column), value, Me.dt740_609.P36c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36c1Column), Me.dt740_609.P36c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P36c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36c2Column), Me.dt740_609.P36c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P36c2Column), value, Me.dt740_609.P36c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36c2Column), Me.dt740_609.P36c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P36c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36c3Column), Me.dt740_609.P36c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P36c3Column), value, Me.dt740_609.P36c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36c3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36c3Column), Me.dt740_609.P36c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P36ResiduoNew() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36ResiduoNewColumn), Me.dt740_609.P36ResiduoNewColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P36ResiduoNewColumn), value, Me.dt740_609.P36ResiduoNewColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36ResiduoNew(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36ResiduoNewColumn), Me.dt740_609.P36ResiduoNewColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P36Residuo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36ResiduoColumn), Me.dt740_609.P36ResiduoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P36ResiduoColumn), value, Me.dt740_609.P36ResiduoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36Residuo(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36ResiduoColumn), Me.dt740_609.P36ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P36ResiduoPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36ResiduoPrecColumn), Me.dt740_609.P36ResiduoPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P36ResiduoPrecColumn), value, Me.dt740_609.P36ResiduoPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36ResiduoPrec(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36ResiduoPrecColumn), Me.dt740_609.P36ResiduoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P36ResiduoPrecPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36ResiduoPrecPrecColumn), Me.dt740_609.P36ResiduoPrecPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P36ResiduoPrecPrecColumn), value, Me.dt740_609.P36ResiduoPrecPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36ResiduoPrecPrec(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36ResiduoPrecPrecColumn), Me.dt740_609.P36ResiduoPrecPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P36_Irpef() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36_IrpefColumn), Me.dt740_609.P36_IrpefColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P36_IrpefColumn), value, Me.dt740_609.P36_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P36_Irpef(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P36_IrpefColumn), Me.dt740_609.P36_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P39Tot() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P39TotColumn), Me.dt740_609.P39TotColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P39TotColumn), value, Me.dt740_609.P39TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P39Tot(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P39TotColumn), Me.dt740_609.P39TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_IIIA() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_IIIAColumn), Me.dt740_609.NumIns_IIIAColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.NumIns_IIIAColumn), value, Me.dt740_609.NumIns_IIIAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_IIIA(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_IIIAColumn), Me.dt740_609.NumIns_IIIAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_IIIB() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_IIIBColumn), Me.dt740_609.NumIns_IIIBColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.NumIns_IIIBColumn), value, Me.dt740_609.NumIns_IIIBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_IIIB(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_IIIBColumn), Me.dt740_609.NumIns_IIIBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_IIIC() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_IIICColumn), Me.dt740_609.NumIns_IIICColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.NumIns_IIICColumn), value, Me.dt740_609.NumIns_IIICColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_IIIC(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_IIICColumn), Me.dt740_609.NumIns_IIICColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48Tot60() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot60Column), Me.dt740_609.P48Tot60Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P48Tot60Column), value, Me.dt740_609.P48Tot60Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot60(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot60Column), Me.dt740_609.P48Tot60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48Tot50() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot50Column), Me.dt740_609.P48Tot50Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P48Tot50Column), value, Me.dt740_609.P48Tot50Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot50(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot50Column), Me.dt740_609.P48Tot50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48Tot65() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot65Column), Me.dt740_609.P48Tot65Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P48Tot65Column), value, Me.dt740_609.P48Tot65Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot65(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot65Column), Me.dt740_609.P48Tot65Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48Tot70() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot70Column), Me.dt740_609.P48Tot70Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P48Tot70Column), value, Me.dt740_609.P48Tot70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot70(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot70Column), Me.dt740_609.P48Tot70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48Tot75() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot75Column), Me.dt740_609.P48Tot75Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P48Tot75Column), value, Me.dt740_609.P48Tot75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot75(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot75Column), Me.dt740_609.P48Tot75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48Tot80() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot80Column), Me.dt740_609.P48Tot80Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P48Tot80Column), value, Me.dt740_609.P48Tot80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot80(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P48Tot80Column), Me.dt740_609.P48Tot80Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

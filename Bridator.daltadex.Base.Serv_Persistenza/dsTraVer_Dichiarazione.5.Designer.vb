Option Strict Off
Option Explicit On

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property TotIntRat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.TotIntRatColumn), Me.dtF24_005.TotIntRatColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SanzRav() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_005.SanzRavColumn), Me.dtF24_005.SanzRavColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.SanzRavColumn), Value, Me.dtF24_005.SanzRavColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotCompDiv() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.TotCompDivColumn), Me.dtF24_005.TotCompDivColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.TotCompDivColumn), Value, Me.dtF24_005.TotCompDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCompDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.TotCompDivColumn), Me.dtF24_005.TotCompDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotComp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.TotCompColumn), Me.dtF24_005.TotCompColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.TotCompColumn), Value, Me.dtF24_005.TotCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.TotCompColumn), Me.dtF24_005.TotCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotMagg() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.TotMaggColumn), Me.dtF24_005.TotMaggColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.TotMaggColumn), Value, Me.dtF24_005.TotMaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.TotMaggColumn), Me.dtF24_005.TotMaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntDiv2021() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.IntDiv2021Column), Me.dtF24_005.IntDiv2021Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.IntDiv2021Column), Value, Me.dtF24_005.IntDiv2021Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntDiv2021(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.IntDiv2021Column), Me.dtF24_005.IntDiv2021Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property GiorniDiv2021() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_005.GiorniDiv2021Column), Me.dtF24_005.GiorniDiv2021Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.GiorniDiv2021Column), Value, Me.dtF24_005.GiorniDiv2021Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler008() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.Filler008Column), Me.dtF24_005.Filler008Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.Filler008Column), Value, Me.dtF24_005.Filler008Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler008(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.Filler008Column), Me.dtF24_005.Filler008Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler009() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_005.Filler009Column), Me.dtF24_005.Filler009Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.Filler009Column), Value, Me.dtF24_005.Filler009Column.ColumnName)
            End Set
        End Property
        
        Public Property CodCom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.CodComColumn), Me.dtF24_005.CodComColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.CodComColumn), Value, Me.dtF24_005.CodComColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ravvedimento() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.RavvedimentoColumn), Me.dtF24_005.RavvedimentoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.RavvedimentoColumn), Value, Me.dtF24_005.RavvedimentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumImmVar() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_005.NumImmVarColumn), Me.dtF24_005.NumImmVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.NumImmVarColumn), Value, Me.dtF24_005.NumImmVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property BarImmVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.BarImmVarColumn), Me.dtF24_005.BarImmVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.BarImmVarColumn), Value, Me.dtF24_005.BarImmVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpDetrIci() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.ImpDetrIciColumn), Me.dtF24_005.ImpDetrIciColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.ImpDetrIciColumn), Value, Me.dtF24_005.ImpDetrIciColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpDetrIci(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.ImpDetrIciColumn), Me.dtF24_005.ImpDetrIciColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler010() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.Filler010Column), Me.dtF24_005.Filler010Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.Filler010Column), Value, Me.dtF24_005.Filler010Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler010(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.Filler010Column), Me.dtF24_005.Filler010Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler011() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_005.Filler011Column), Me.dtF24_005.Filler011Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.Filler011Column), Value, Me.dtF24_005.Filler011Column.ColumnName)
            End Set
        End Property
        
        Public Property CodTribInt() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.CodTribIntColumn), Me.dtF24_005.CodTribIntColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.CodTribIntColumn), Value, Me.dtF24_005.CodTribIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatIntIni() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.DatIntIniColumn), Me.dtF24_005.DatIntIniColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.DatIntIniColumn), Value, Me.dtF24_005.DatIntIniColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatIntFin() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.DatIntFinColumn), Me.dtF24_005.DatIntFinColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.DatIntFinColumn), Value, Me.dtF24_005.DatIntFinColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler005() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.Filler005Column), Me.dtF24_005.Filler005Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.Filler005Column), Value, Me.dtF24_005.Filler005Column.ColumnName)
            End Set
        End Property
        
        Public Property KeyAutoOrg() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dtF24_005.KeyAutoOrgColumn), Me.dtF24_005.KeyAutoOrgColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.KeyAutoOrgColumn), Value, Me.dtF24_005.KeyAutoOrgColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyAutoRavv() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dtF24_005.KeyAutoRavvColumn), Me.dtF24_005.KeyAutoRavvColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.KeyAutoRavvColumn), Value, Me.dtF24_005.KeyAutoRavvColumn.ColumnName)
            End Set
        End Property
        
        Public Property EseguitoRavv() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.EseguitoRavvColumn), Me.dtF24_005.EseguitoRavvColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.EseguitoRavvColumn), Value, Me.dtF24_005.EseguitoRavvColumn.ColumnName)
            End Set
        End Property
        
        Public Property PerRavv() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.PerRavvColumn), Me.dtF24_005.PerRavvColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.PerRavvColumn), Value, Me.dtF24_005.PerRavvColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.OraVarColumn), Me.dtF24_005.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.OraVarColumn), Value, Me.dtF24_005.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodEnteAcc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.CodEnteAccColumn), Me.dtF24_005.CodEnteAccColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.CodEnteAccColumn), Value, Me.dtF24_005.CodEnteAccColumn.ColumnName)
            End Set
        End Property
        
        Public Property SigProv() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.SigProvColumn), Me.dtF24_005.SigProvColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.SigProvColumn), Value, Me.dtF24_005.SigProvColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodID() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.CodIDColumn), Me.dtF24_005.CodIDColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.CodIDColumn), Value, Me.dtF24_005.CodIDColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComAdd() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.CodComAddColumn), Me.dtF24_005.CodComAddColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.CodComAddColumn), Value, Me.dtF24_005.CodComAddColumn.ColumnName)
            End Set
        End Property
        
        Public Property RataDiv() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_005.RataDivColumn), Me.dtF24_005.RataDivColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.RataDivColumn), Value, Me.dtF24_005.RataDivColumn.ColumnName)
            End Set
        End Property
        
        Public Property EseguitaGen() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_005.EseguitaGenColumn), Me.dtF24_005.EseguitaGenColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.EseguitaGenColumn), Value, Me.dtF24_005.EseguitaGenColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoRavv() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_005.TipoRavvColumn), Me.dtF24_005.TipoRavvColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.TipoRavvColumn), Value, Me.dtF24_005.TipoRavvColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler012() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_005.Filler012Column), Me.dtF24_005.Filler012Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtF24_005.Filler012Column), Value, Me.dtF24_005.Filler012Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class

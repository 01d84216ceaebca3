Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class dsTraVer_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_014Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property TotaleO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.TotaleOColumn), Me.dtF24_014.TotaleOColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SaldoO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.SaldoOColumn), Me.dtF24_014.SaldoOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.SaldoOColumn), value, Me.dtF24_014.SaldoOColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SaldoO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.SaldoOColumn), Me.dtF24_014.SaldoOColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AbiRif() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AbiRifColumn), Me.dtF24_014.AbiRifColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.AbiRifColumn), value, Me.dtF24_014.AbiRifColumn.ColumnName)
            End Set
        End Property
        
        Public Property CabRif() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CabRifColumn), Me.dtF24_014.CabRifColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.CabRifColumn), value, Me.dtF24_014.CabRifColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodSia() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CodSiaColumn), Me.dtF24_014.CodSiaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.CodSiaColumn), value, Me.dtF24_014.CodSiaColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodSiaVeic() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CodSiaVeicColumn), Me.dtF24_014.CodSiaVeicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.CodSiaVeicColumn), value, Me.dtF24_014.CodSiaVeicColumn.ColumnName)
            End Set
        End Property
        
        Public Property Banca() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.BancaColumn), Me.dtF24_014.BancaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.BancaColumn), value, Me.dtF24_014.BancaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Agenzia() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AgenziaColumn), Me.dtF24_014.AgenziaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.AgenziaColumn), value, Me.dtF24_014.AgenziaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Prov() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ProvColumn), Me.dtF24_014.ProvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.ProvColumn), value, Me.dtF24_014.ProvColumn.ColumnName)
            End Set
        End Property
        
        Public Property Anomalie() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_014.AnomalieColumn), Me.dtF24_014.AnomalieColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.AnomalieColumn), value, Me.dtF24_014.AnomalieColumn.ColumnName)
            End Set
        End Property
        
        Public Property PaeseIBAN() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.PaeseIBANColumn), Me.dtF24_014.PaeseIBANColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.PaeseIBANColumn), value, Me.dtF24_014.PaeseIBANColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodCont() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CodContColumn), Me.dtF24_014.CodContColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.CodContColumn), value, Me.dtF24_014.CodContColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.Filler02Column), Me.dtF24_014.Filler02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler02Column), value, Me.dtF24_014.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.Filler03Column), Me.dtF24_014.Filler03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler03Column), value, Me.dtF24_014.Filler03Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler04() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_014.Filler04Column), Me.dtF24_014.Filler04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler04Column), value, Me.dtF24_014.Filler04Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler05() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler05Column), Me.dtF24_014.Filler05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler05Column), value, Me.dtF24_014.Filler05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler05(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler05Column), Me.dtF24_014.Filler05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler06() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler06Column), Me.dtF24_014.Filler06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler06Column), value, Me.dtF24_014.Filler06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler06Column), Me.dtF24_014.Filler06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler07() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler07Column), Me.dtF24_014.Filler07Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler07Column), value, Me.dtF24_014.Filler07Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler07Column), Me.dtF24_014.Filler07Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler08() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_014.Filler08Column), Me.dtF24_014.Filler08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler08Column), value, Me.dtF24_014.Filler08Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler08(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_014.Filler08Column), Me.dtF24_014.Filler08Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler09() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler09Column), Me.dtF24_014.Filler09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler09Column), value, Me.dtF24_014.Filler09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler09Column), Me.dtF24_014.Filler09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_014.Filler10Column), Me.dtF24_014.Filler10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler10Column), value, Me.dtF24_014.Filler10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_014.Filler10Column), Me.dtF24_014.Filler10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler11() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler11Column), Me.dtF24_014.Filler11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler11Column), value, Me.dtF24_014.Filler11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler11Column), Me.dtF24_014.Filler11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_014.Filler12Column), Me.dtF24_014.Filler12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler12Column), value, Me.dtF24_014.Filler12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_014.Filler12Column), Me.dtF24_014.Filler12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler13() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler13Column), Me.dtF24_014.Filler13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler13Column), value, Me.dtF24_014.Filler13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler13Column), Me.dtF24_014.Filler13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler14Column), Me.dtF24_014.Filler14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler14Column), value, Me.dtF24_014.Filler14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler14Column), Me.dtF24_014.Filler14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler15() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_014.Filler15Column), Me.dtF24_014.Filler15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler15Column), value, Me.dtF24_014.Filler15Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler16() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler16Column), Me.dtF24_014.Filler16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler16Column), value, Me.dtF24_014.Filler16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler16(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler16Column), Me.dtF24_014.Filler16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler17() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler17Column), Me.dtF24_014.Filler17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler17Column), value, Me.dtF24_014.Filler17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler17(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.Filler17Column), Me.dtF24_014.Filler17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.Filler18Column), Me.dtF24_014.Filler18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler18Column), value, Me.dtF24_014.Filler18Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.Filler19Column), Me.dtF24_014.Filler19Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_014.Filler19Column), value, Me.dtF24_014.Filler19Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class

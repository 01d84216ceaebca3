Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_014Row
        Inherits DataRowBase

        Public Property PerSZ7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.PerSZ7Column), Me.dtF24_014.PerSZ7Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.PerSZ7Column), value, Me.dtF24_014.PerSZ7Column.ColumnName)
            End Set
        End Property

        Public Property DebSZ7() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebSZ7Column), Me.dtF24_014.DebSZ7Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.DebSZ7Column), value, Me.dtF24_014.DebSZ7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DebSZ7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebSZ7Column), Me.dtF24_014.DebSZ7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreSZ7() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreSZ7Column), Me.dtF24_014.CreSZ7Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.CreSZ7Column), value, Me.dtF24_014.CreSZ7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreSZ7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreSZ7Column), Me.dtF24_014.CreSZ7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RavvSZ7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RavvSZ7Column), Me.dtF24_014.RavvSZ7Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.RavvSZ7Column), value, Me.dtF24_014.RavvSZ7Column.ColumnName)
            End Set
        End Property

        Public Property ImmVarSZ7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ImmVarSZ7Column), Me.dtF24_014.ImmVarSZ7Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.ImmVarSZ7Column), value, Me.dtF24_014.ImmVarSZ7Column.ColumnName)
            End Set
        End Property

        Public Property AccSZ7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AccSZ7Column), Me.dtF24_014.AccSZ7Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.AccSZ7Column), value, Me.dtF24_014.AccSZ7Column.ColumnName)
            End Set
        End Property

        Public Property SalSZ7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SalSZ7Column), Me.dtF24_014.SalSZ7Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.SalSZ7Column), value, Me.dtF24_014.SalSZ7Column.ColumnName)
            End Set
        End Property

        Public Property NumImmSZ7() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_014.NumImmSZ7Column), Me.dtF24_014.NumImmSZ7Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtF24_014.NumImmSZ7Column), value, Me.dtF24_014.NumImmSZ7Column.ColumnName)
            End Set
        End Property

        Public Property EnteSZ8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.EnteSZ8Column), Me.dtF24_014.EnteSZ8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.EnteSZ8Column), value, Me.dtF24_014.EnteSZ8Column.ColumnName)
            End Set
        End Property

        Public Property TribSZ8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.TribSZ8Column), Me.dtF24_014.TribSZ8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.TribSZ8Column), value, Me.dtF24_014.TribSZ8Column.ColumnName)
            End Set
        End Property

        Public Property RatSZ8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RatSZ8Column), Me.dtF24_014.RatSZ8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.RatSZ8Column), value, Me.dtF24_014.RatSZ8Column.ColumnName)
            End Set
        End Property

        Public Property PerSZ8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.PerSZ8Column), Me.dtF24_014.PerSZ8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.PerSZ8Column), value, Me.dtF24_014.PerSZ8Column.ColumnName)
            End Set
        End Property

        Public Property DebSZ8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebSZ8Column), Me.dtF24_014.DebSZ8Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.DebSZ8Column), value, Me.dtF24_014.DebSZ8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DebSZ8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebSZ8Column), Me.dtF24_014.DebSZ8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreSZ8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreSZ8Column), Me.dtF24_014.CreSZ8Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.CreSZ8Column), value, Me.dtF24_014.CreSZ8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreSZ8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreSZ8Column), Me.dtF24_014.CreSZ8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RavvSZ8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.RavvSZ8Column), Me.dtF24_014.RavvSZ8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.RavvSZ8Column), value, Me.dtF24_014.RavvSZ8Column.ColumnName)
            End Set
        End Property

        Public Property ImmVarSZ8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.ImmVarSZ8Column), Me.dtF24_014.ImmVarSZ8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.ImmVarSZ8Column), value, Me.dtF24_014.ImmVarSZ8Column.ColumnName)
            End Set
        End Property

        Public Property AccSZ8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.AccSZ8Column), Me.dtF24_014.AccSZ8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.AccSZ8Column), value, Me.dtF24_014.AccSZ8Column.ColumnName)
            End Set
        End Property

        Public Property SalSZ8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SalSZ8Column), Me.dtF24_014.SalSZ8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.SalSZ8Column), value, Me.dtF24_014.SalSZ8Column.ColumnName)
            End Set
        End Property

        Public Property NumImmSZ8() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_014.NumImmSZ8Column), Me.dtF24_014.NumImmSZ8Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtF24_014.NumImmSZ8Column), value, Me.dtF24_014.NumImmSZ8Column.ColumnName)
            End Set
        End Property

        Public Property DetrAbPri() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DetrAbPriColumn), Me.dtF24_014.DetrAbPriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.DetrAbPriColumn), value, Me.dtF24_014.DetrAbPriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrAbPri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DetrAbPriColumn), Me.dtF24_014.DetrAbPriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleG() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.TotaleGColumn), Me.dtF24_014.TotaleGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.TotaleGColumn), value, Me.dtF24_014.TotaleGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.TotaleGColumn), Me.dtF24_014.TotaleGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotaleH() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.TotaleHColumn), Me.dtF24_014.TotaleHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.TotaleHColumn), value, Me.dtF24_014.TotaleHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.TotaleHColumn), Me.dtF24_014.TotaleHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SegnoGH() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SegnoGHColumn), Me.dtF24_014.SegnoGHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.SegnoGHColumn), value, Me.dtF24_014.SegnoGHColumn.ColumnName)
            End Set
        End Property

        Public Property SaldoGH() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.SaldoGHColumn), Me.dtF24_014.SaldoGHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.SaldoGHColumn), value, Me.dtF24_014.SaldoGHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SaldoGH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.SaldoGHColumn), Me.dtF24_014.SaldoGHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SedeINA1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.SedeINA1Column), Me.dtF24_014.SedeINA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.SedeINA1Column), value, Me.dtF24_014.SedeINA1Column.ColumnName)
            End Set
        End Property

        Public Property PosINA1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.PosINA1Column), Me.dtF24_014.PosINA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.PosINA1Column), value, Me.dtF24_014.PosINA1Column.ColumnName)
            End Set
        End Property

        Public Property NumINA1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.NumINA1Column), Me.dtF24_014.NumINA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.NumINA1Column), value, Me.dtF24_014.NumINA1Column.ColumnName)
            End Set
        End Property

        Public Property CausINA1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_014.CausINA1Column), Me.dtF24_014.CausINA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtF24_014.CausINA1Column), value, Me.dtF24_014.CausINA1Column.ColumnName)
            End Set
        End Property

        Public Property DebINA1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebINA1Column), Me.dtF24_014.DebINA1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.DebINA1Column), value, Me.dtF24_014.DebINA1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DebINA1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.DebINA1Column), Me.dtF24_014.DebINA1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreINA1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreINA1Column), Me.dtF24_014.CreINA1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtF24_014.CreINA1Column), value, Me.dtF24_014.CreINA1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreINA1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_014.CreINA1Column), Me.dtF24_014.CreINA1Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class

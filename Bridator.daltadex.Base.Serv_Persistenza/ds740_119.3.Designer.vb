Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataRowBase
Partial Public Class ds740_119
    Inherits DataSetBase

    Partial Public Class _740_119Row
        Inherits DataRowBase

        Private dt740_119 As _740_119DataTable

        Public ReadOnly Property S8NoLimit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S8NoLimitColumn), dt740_119.S8NoLimitColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S9Ecc4() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9Ecc4Column), dt740_119.S9Ecc4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S9Ecc4Column), value, dt740_119.S9Ecc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9Ecc4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9Ecc4Column), dt740_119.S9Ecc4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S9Ecc5() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9Ecc5Column), dt740_119.S9Ecc5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S9Ecc5Column), value, dt740_119.S9Ecc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9Ecc5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9Ecc5Column), dt740_119.S9Ecc5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S9Ecc1() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9Ecc1Column), dt740_119.S9Ecc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S9Ecc1Column), value, dt740_119.S9Ecc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9Ecc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9Ecc1Column), dt740_119.S9Ecc1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S9Ecc2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9Ecc2Column), dt740_119.S9Ecc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S9Ecc2Column), value, dt740_119.S9Ecc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9Ecc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9Ecc2Column), dt740_119.S9Ecc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S9NoLimit() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9NoLimitColumn), dt740_119.S9NoLimitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S9NoLimitColumn), value, dt740_119.S9NoLimitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9NoLimit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S9NoLimitColumn), dt740_119.S9NoLimitColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S10NoLimit() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S10NoLimitColumn), dt740_119.S10NoLimitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S10NoLimitColumn), value, dt740_119.S10NoLimitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S10NoLimit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S10NoLimitColumn), dt740_119.S10NoLimitColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S12c3() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S12c3Column), dt740_119.S12c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S12c3Column), value, dt740_119.S12c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S12c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S12c3Column), dt740_119.S12c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S12c4() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S12c4Column), dt740_119.S12c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S12c4Column), value, dt740_119.S12c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S12c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S12c4Column), dt740_119.S12c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S13c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S13c1Column), dt740_119.S13c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S13c1Column), value, dt740_119.S13c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S13c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S13c1Column), dt740_119.S13c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S13c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S13c2Column), dt740_119.S13c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S13c2Column), value, dt740_119.S13c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S13c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S13c2Column), dt740_119.S13c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S21_Trasparenza() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_119.S21_TrasparenzaColumn), dt740_119.S21_TrasparenzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_119.S21_TrasparenzaColumn), value, dt740_119.S21_TrasparenzaColumn.ColumnName)
            End Set
        End Property
        Public Property S21_CodFisCont() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S21_CodFisContColumn), dt740_119.S21_CodFisContColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_119.S21_CodFisContColumn), value, dt740_119.S21_CodFisContColumn.ColumnName)
            End Set
        End Property
        Public Property S21_Denom1() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S21_Denom1Column), dt740_119.S21_Denom1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_119.S21_Denom1Column), value, dt740_119.S21_Denom1Column.ColumnName)
            End Set
        End Property
        Public Property S21_SoggNoRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S21_SoggNoResColumn), dt740_119.S21_SoggNoResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_119.S21_SoggNoResColumn), value, dt740_119.S21_SoggNoResColumn.ColumnName)
            End Set
        End Property
        Public Property S21_R1_UtDistr() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R1_UtDistrColumn), dt740_119.S21_R1_UtDistrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S21_R1_UtDistrColumn), value, dt740_119.S21_R1_UtDistrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_R1_UtDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R1_UtDistrColumn), dt740_119.S21_R1_UtDistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S21_R2_SalIni() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_SalIniColumn), dt740_119.S21_R2_SalIniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S21_R2_SalIniColumn), value, dt740_119.S21_R2_SalIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_R2_SalIni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_SalIniColumn), dt740_119.S21_R2_SalIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S21_R2_ImpAppl() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_ImpApplColumn), dt740_119.S21_R2_ImpApplColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S21_R2_ImpApplColumn), value, dt740_119.S21_R2_ImpApplColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_R2_ImpAppl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_ImpApplColumn), dt740_119.S21_R2_ImpApplColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S21_R2_Com6() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_Com6Column), dt740_119.S21_R2_Com6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S21_R2_Com6Column), value, dt740_119.S21_R2_Com6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_R2_Com6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_Com6Column), dt740_119.S21_R2_Com6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S21_R2_Com7() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_Com7Column), dt740_119.S21_R2_Com7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S21_R2_Com7Column), value, dt740_119.S21_R2_Com7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_R2_Com7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_Com7Column), dt740_119.S21_R2_Com7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S21_R2_SalFin() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_SalFinColumn), dt740_119.S21_R2_SalFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S21_R2_SalFinColumn), value, dt740_119.S21_R2_SalFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S21_R2_SalFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S21_R2_SalFinColumn), dt740_119.S21_R2_SalFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S22_Trasparenza() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_119.S22_TrasparenzaColumn), dt740_119.S22_TrasparenzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_119.S22_TrasparenzaColumn), value, dt740_119.S22_TrasparenzaColumn.ColumnName)
            End Set
        End Property
        Public Property S22_CodFisCont() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S22_CodFisContColumn), dt740_119.S22_CodFisContColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_119.S22_CodFisContColumn), value, dt740_119.S22_CodFisContColumn.ColumnName)
            End Set
        End Property
        Public Property S22_Denom1() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S22_Denom1Column), dt740_119.S22_Denom1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_119.S22_Denom1Column), value, dt740_119.S22_Denom1Column.ColumnName)
            End Set
        End Property
        Public Property S22_SoggNoRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_119.S22_SoggNoResColumn), dt740_119.S22_SoggNoResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(dt740_119.S22_SoggNoResColumn), value, dt740_119.S22_SoggNoResColumn.ColumnName)
            End Set
        End Property
        Public Property S22_R1_UtDistr() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S22_R1_UtDistrColumn), dt740_119.S22_R1_UtDistrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_119.S22_R1_UtDistrColumn), value, dt740_119.S22_R1_UtDistrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S22_R1_UtDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_119.S22_R1_UtDistrColumn), dt740_119.S22_R1_UtDistrColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class

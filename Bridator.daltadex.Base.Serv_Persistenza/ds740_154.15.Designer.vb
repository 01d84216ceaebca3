Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_154
     Inherits DataSetBase

#Region " TableAdapter Manager "

#End Region

    Partial Public Class _740_154Row
        Inherits DataRowBase

#Region "Proprieta' di classe"

#Region "I_Calc_08"
        Public Property I_Calc_08() As Short
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Calc_08Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Short = Me.GetFieldShort(obj, Me.dt740_154.I_Calc_08Column.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_08 della tabella 740_154", value.ToString()))
                    Return
                End If

                Dim col As System.Data.DataColumn = Me.dt740_154.I_Calc_08Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Calc_08Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
#End Region

#Region "I_Calc_09"
        Public Property I_Calc_09() As Short
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Calc_09Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Short = Me.GetFieldShort(obj, Me.dt740_154.I_Calc_09Column.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_09 della tabella 740_154", value.ToString()))
                    Return
                End If

                Dim col As System.Data.DataColumn = Me.dt740_154.I_Calc_09Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Calc_09Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
#End Region

#Region "I_Calc_10"
        Public Property I_Calc_10() As Short
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Calc_10Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Short = Me.GetFieldShort(obj, Me.dt740_154.I_Calc_10Column.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_10 della tabella 740_154", value.ToString()))
                    Return
                End If

                Dim col As System.Data.DataColumn = Me.dt740_154.I_Calc_10Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Calc_10Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
#End Region

#Region "I_Calc_11"
        Public Property I_Calc_11() As Short
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Calc_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Short = Me.GetFieldShort(obj, Me.dt740_154.I_Calc_11Column.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I_Calc_11 della tabella 740_154", value.ToString()))
                    Return
                End If

                Dim col As System.Data.DataColumn = Me.dt740_154.I_Calc_11Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Calc_11Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
#End Region

        Public Property I_Imp_07() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_07Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_07Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_07Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Imp_07Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Imp_07(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_07Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_07Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property

#Region "I_Imp_08"
        Public Property I_Imp_08() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_08Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_08Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_08Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Imp_08Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Imp_08(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_08Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_08Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_Imp_09"
        Public Property I_Imp_09() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_09Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_09Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_09Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Imp_09Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Imp_09(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_09Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_09Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_Imp_10"
        Public Property I_Imp_10() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_10Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_10Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_10Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Imp_10Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Imp_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_10Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_10Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_Imp_11"
        Public Property I_Imp_11() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_11Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_11Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Imp_11Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Imp_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Imp_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Imp_11Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_Plus_11"
        Public Property I_Plus_11() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_11Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_11Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Plus_11Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_11Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_Plus_12"
        Public Property I_Plus_12() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_12Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_12Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_12Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Plus_12Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_12Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_12Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_Plus_13"
        Public Property I_Plus_13() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_13Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_13Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_13Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Plus_13Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Plus_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_13Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_13Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_Plus_14"
        Public Property I_Plus_14() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_14Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_14Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_14Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Plus_14Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Plus_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_14Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_14Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_Plus_15"
        Public Property I_Plus_15() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_15Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_15Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_15Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_Plus_15Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_Plus_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_Plus_15Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_Plus_15Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "Calc_I_07"
        Public Property Calc_I_07() As Short
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.Calc_I_07Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Short = Me.GetFieldShort(obj, Me.dt740_154.Calc_I_07Column.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_07 della tabella 740_154", value.ToString()))
                    Return
                End If

                Dim col As System.Data.DataColumn = Me.dt740_154.Calc_I_07Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.Calc_I_07Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
#End Region

#Region "I_07_11"
        Public Property I_07_11() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_07_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_07_11Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_07_11Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_07_11Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_07_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_07_11Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "Calc_I_08"
        Public Property Calc_I_08() As Short
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.Calc_I_08Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Short = Me.GetFieldShort(obj, Me.dt740_154.Calc_I_08Column.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_08 della tabella 740_154", value.ToString()))
                    Return
                End If

                Dim col As System.Data.DataColumn = Me.dt740_154.Calc_I_08Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.Calc_I_08Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
#End Region

#Region "I_08_11"
        Public Property I_08_11() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_08_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_08_11Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_08_11Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_08_11Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_08_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_08_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_08_11Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_08_12"
        Public Property I_08_12() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_08_12Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_08_12Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_08_12Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_08_12Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_08_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_08_12Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_08_12Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "Calc_I_09"
        Public Property Calc_I_09() As Short
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.Calc_I_09Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Short = Me.GetFieldShort(obj, Me.dt740_154.Calc_I_09Column.ColumnName)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I_09 della tabella 740_154", value.ToString()))
                    Return
                End If

                Dim col As System.Data.DataColumn = Me.dt740_154.Calc_I_09Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.Calc_I_09Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
#End Region

#Region "I_09_11"
        Public Property I_09_11() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_09_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_09_11Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_09_11Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_09_11Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_09_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_09_11Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_09_11Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_09_12"
        Public Property I_09_12() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_09_12Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_09_12Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_09_12Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_09_12Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_09_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_09_12Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_09_12Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#Region "I_09_13"
        Public Property I_09_13() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_09_13Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_09_13Column.ColumnName, False)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
            Set(ByVal value As Decimal)
                Dim col As System.Data.DataColumn = Me.dt740_154.I_09_13Column
                Dim obj As Object = Me.Item(col)
                Me.SetField(obj, value, Me.dt740_154.I_09_13Column.ColumnName)
                Me.Item(col) = obj
            End Set
        End Property
        Public ReadOnly Property I_09_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dt740_154.I_09_13Column
                Dim obj As Object = Me.Item(col)
                Dim ret As Decimal = Me.GetFieldDec(obj, Me.dt740_154.I_09_13Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(col), obj) Then Me.Item(col) = obj
                Return ret
            End Get
        End Property
#End Region

#End Region
    End Class

End Class

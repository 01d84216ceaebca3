Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_642
    Inherits DataSetBase

    Partial Public Class _740_642Row
        Inherits DataRowBase

#Region "proprieta' della riga"

        Public Property L1ERed() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1ERedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1ERedColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1ERedColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1ERedColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1ERed(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1ERedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1ERedColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1ERit() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1ERitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1ERitColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1ERitColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1ERitColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1ERit(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1ERitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1ERitColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1FTipo() As Short
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FTipoColumn
                    Dim val As Object = Me(c)
                    Dim res As Short = GetFieldShort(val, Me.dt740_642.L1FTipoColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|5|6|7|8|9|10|11").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1FTipo della tabella 740_642", value.ToString))
                    Exit Property
                End If
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FTipoColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Short)(val, value, Me.dt740_642.L1FTipoColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public Property L1FUti() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FUtiColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1FUtiColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FUtiColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1FUtiColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1FUti(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FUtiColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1FUtiColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1FRed() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1FRedColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FRedColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1FRedColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1FRed(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1FRedColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1FRit() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1FRitColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FRitColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1FRitColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1FRit(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1FRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1FRitColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1GTipo() As Short
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GTipoColumn
                    Dim val As Object = Me(c)
                    Dim res As Short = GetFieldShort(val, Me.dt740_642.L1GTipoColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|5|6|7|8|9|10|11").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1GTipo della tabella 740_642", value.ToString))
                    Exit Property
                End If
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GTipoColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Short)(val, value, Me.dt740_642.L1GTipoColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public Property L1GUti() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GUtiColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1GUtiColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GUtiColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1GUtiColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1GUti(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GUtiColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1GUtiColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1GRed() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1GRedColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GRedColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1GRedColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1GRed(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1GRedColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1GRit() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1GRitColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GRitColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1GRitColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1GRit(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1GRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1GRitColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1HTipo() As Short
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HTipoColumn
                    Dim val As Object = Me(c)
                    Dim res As Short = GetFieldShort(val, Me.dt740_642.L1HTipoColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|5|6|7|8|9|10|11").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1HTipo della tabella 740_642", value.ToString))
                    Exit Property
                End If
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HTipoColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Short)(val, value, Me.dt740_642.L1HTipoColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public Property L1HUti() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HUtiColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1HUtiColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HUtiColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1HUtiColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1HUti(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HUtiColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1HUtiColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1HRed() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1HRedColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HRedColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1HRedColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1HRed(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1HRedColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L1HRit() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1HRitColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HRitColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L1HRitColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L1HRit(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L1HRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L1HRitColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L2Tipo() As Short
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2TipoColumn
                    Dim val As Object = Me(c)
                    Dim res As Short = GetFieldShort(val, Me.dt740_642.L2TipoColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|5|6|7|8|9").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2Tipo della tabella 740_642", value.ToString))
                    Exit Property
                End If
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2TipoColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Short)(val, value, Me.dt740_642.L2TipoColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public Property L2Red() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2RedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2RedColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2RedColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L2RedColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L2Red(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2RedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2RedColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L2Rit() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2RitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2RitColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2RitColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L2RitColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L2Rit(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2RitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2RitColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L2BTipo() As Short
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2BTipoColumn
                    Dim val As Object = Me(c)
                    Dim res As Short = GetFieldShort(val, Me.dt740_642.L2BTipoColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|5|6|7|8|9").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2BTipo della tabella 740_642", value.ToString))
                    Exit Property
                End If
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2BTipoColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Short)(val, value, Me.dt740_642.L2BTipoColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public Property L2BRed() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2BRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2BRedColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2BRedColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L2BRedColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L2BRed(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2BRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2BRedColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L2BRit() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2BRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2BRitColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2BRitColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L2BRitColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L2BRit(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2BRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2BRitColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L2CTipo() As Short
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2CTipoColumn
                    Dim val As Object = Me(c)
                    Dim res As Short = GetFieldShort(val, Me.dt740_642.L2CTipoColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|5|6|7|8|9").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2CTipo della tabella 740_642", value.ToString))
                    Exit Property
                End If
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2CTipoColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Short)(val, value, Me.dt740_642.L2CTipoColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public Property L2CRed() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2CRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2CRedColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2CRedColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L2CRedColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L2CRed(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2CRedColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2CRedColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

        Public Property L2CRit() As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2CRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2CRitColumn.ColumnName)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
            Set(ByVal value As Long)
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2CRitColumn
                    Dim val As Object = Me(c)
                    Me.SetField(Of Long)(val, value, Me.dt740_642.L2CRitColumn.ColumnName)
                    Me(c) = val
                End With
            End Set
        End Property

        Public ReadOnly Property L2CRit(ByVal bolNegative As Boolean) As Long
            Get
                With Me
                    Dim c As DataColumn = Me.dt740_642.L2CRitColumn
                    Dim val As Object = Me(c)
                    Dim res As Long = GetFieldlong(val, Me.dt740_642.L2CRitColumn.ColumnName, bolNegative)
                    If Not Object.Equals(Me(c), val) Then Me(c) = val
                    Return res
                End With
            End Get
        End Property

#End Region


    End Class

End Class

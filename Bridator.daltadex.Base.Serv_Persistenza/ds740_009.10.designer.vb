Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Component
Imports Microsoft.VisualBasic

Partial Public Class ds740_009
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Public Partial Class _740_009Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property P65Rata110(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P65Rata110Column), dt740_009.P65Rata110Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P65Rata60() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P65Rata60Column), dt740_009.P65Rata60Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P65Rata60Column), value, dt740_009.P65Rata60Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P65Rata60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P65Rata60Column), dt740_009.P65Rata60Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione50() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione50Column), dt740_009.P66Detrazione50Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione50Column), value, dt740_009.P66Detrazione50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione50Column), dt740_009.P66Detrazione50Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione55() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione55Column), dt740_009.P66Detrazione55Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione55Column), value, dt740_009.P66Detrazione55Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione55(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione55Column), dt740_009.P66Detrazione55Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione65() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione65Column), dt740_009.P66Detrazione65Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione65Column), value, dt740_009.P66Detrazione65Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione65(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione65Column), dt740_009.P66Detrazione65Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione70() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione70Column), dt740_009.P66Detrazione70Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione70Column), value, dt740_009.P66Detrazione70Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione70Column), dt740_009.P66Detrazione70Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione75() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione75Column), dt740_009.P66Detrazione75Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione75Column), value, dt740_009.P66Detrazione75Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione75Column), dt740_009.P66Detrazione75Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione80() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione80Column), dt740_009.P66Detrazione80Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione80Column), value, dt740_009.P66Detrazione80Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione80(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione80Column), dt740_009.P66Detrazione80Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione85() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione85Column), dt740_009.P66Detrazione85Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione85Column), value, dt740_009.P66Detrazione85Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione85Column), dt740_009.P66Detrazione85Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione90() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione90Column), dt740_009.P66Detrazione90Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione90Column), value, dt740_009.P66Detrazione90Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione90(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione90Column), dt740_009.P66Detrazione90Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione110() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione110Column), dt740_009.P66Detrazione110Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione110Column), value, dt740_009.P66Detrazione110Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione110(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione110Column), dt740_009.P66Detrazione110Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66Detrazione60() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione60Column), dt740_009.P66Detrazione60Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66Detrazione60Column), value, dt740_009.P66Detrazione60Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66Detrazione60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66Detrazione60Column), dt740_009.P66Detrazione60Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P66TotDetrazione() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66TotDetrazioneColumn), dt740_009.P66TotDetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P66TotDetrazioneColumn), value, dt740_009.P66TotDetrazioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P66TotDetrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P66TotDetrazioneColumn), dt740_009.P66TotDetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P71Tipologia() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_009.P71TipologiaColumn), dt740_009.P71TipologiaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|4".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia della tabella 740_009", value.ToString))
                    Exit Property
                End If

                Me.SetField(Of Short)(Me(dt740_009.P71TipologiaColumn), value, dt740_009.P71TipologiaColumn.ColumnName)
            End Set
        End Property

        Public Property P71Giorni() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_009.P71GiorniColumn), dt740_009.P71GiorniColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_009.P71GiorniColumn), value, dt740_009.P71GiorniColumn.ColumnName)
            End Set
        End Property

        Public Property P71GiorniCalc() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_009.P71GiorniCalcColumn), dt740_009.P71GiorniCalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_009.P71GiorniCalcColumn), value, dt740_009.P71GiorniCalcColumn.ColumnName)
            End Set
        End Property

        Public Property P71Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercColumn), dt740_009.P71PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_009.P71PercColumn), value, dt740_009.P71PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P71Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercColumn), dt740_009.P71PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P71PercCalc() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalcColumn), dt740_009.P71PercCalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_009.P71PercCalcColumn), value, dt740_009.P71PercCalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P71PercCalc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalcColumn), dt740_009.P71PercCalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P71Canone() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P71CanoneColumn), dt740_009.P71CanoneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P71CanoneColumn), value, dt740_009.P71CanoneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P71Canone(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P71CanoneColumn), dt740_009.P71CanoneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P71Tipologia2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_009.P71Tipologia2Column), dt740_009.P71Tipologia2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|4".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P71Tipologia2 della tabella 740_009", value.ToString))
                    Exit Property
                End If

                Me.SetField(Of Short)(Me(dt740_009.P71Tipologia2Column), value, dt740_009.P71Tipologia2Column.ColumnName)
            End Set
        End Property

        Public Property P71Giorni2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_009.P71Giorni2Column), dt740_009.P71Giorni2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_009.P71Giorni2Column), value, dt740_009.P71Giorni2Column.ColumnName)
            End Set
        End Property

        Public Property P71GiorniCalc2() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_009.P71GiorniCalc2Column), dt740_009.P71GiorniCalc2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(dt740_009.P71GiorniCalc2Column), value, dt740_009.P71GiorniCalc2Column.ColumnName)
            End Set
        End Property

        Public Property P71Perc2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_009.P71Perc2Column), dt740_009.P71Perc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_009.P71Perc2Column), value, dt740_009.P71Perc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P71Perc2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_009.P71Perc2Column), dt740_009.P71Perc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P71PercCalc2() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc2Column), dt740_009.P71PercCalc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(dt740_009.P71PercCalc2Column), value, dt740_009.P71PercCalc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P71PercCalc2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_009.P71PercCalc2Column), dt740_009.P71PercCalc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P71Canone2() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P71Canone2Column), dt740_009.P71Canone2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(dt740_009.P71Canone2Column), value, dt740_009.P71Canone2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P71Canone2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_009.P71Canone2Column), dt740_009.P71Canone2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

Option Strict Off
Imports System

Imports Bridator.Framework.Base.Serv_DefBase.DataTable
Imports Bridator.Framework.Base.Serv_DefBase.DataRow
Imports Bridator.Framework.Base.Serv_DefBase.DataRelation
Imports System.ComponentModel

Partial Public Class ds740_042
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property SoggPrevC As Short

            Get
                Return GetFieldShort(Item(dt740_042.SoggPrevCColumn), dt740_042.SoggPrevCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggPrevC della tabella 740_042", value.ToString))
                    Exit Property
                End If
                SetField(Item(dt740_042.SoggPrevCColumn), value, dt740_042.SoggPrevCColumn.ColumnName)
            End Set

        End Property

        Public Property CalcL15CRed As Short

            Get
                Return GetFieldShort(Item(dt740_042.CalcL15CRedColumn), dt740_042.CalcL15CRedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Item(dt740_042.CalcL15CRedColumn), value, dt740_042.CalcL15CRedColumn.ColumnName)
            End Set

        End Property

        Public Property L15CAltriDati As Short

            Get
                Return GetFieldShort(Item(dt740_042.L15CAltriDatiColumn), dt740_042.L15CAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|5|6|7").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L15CAltriDati della tabella 740_042", value.ToString))
                    Exit Property
                End If
                SetField(Item(dt740_042.L15CAltriDatiColumn), value, dt740_042.L15CAltriDatiColumn.ColumnName)
            End Set

        End Property

        Public Property L15CRed As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15CRedColumn), dt740_042.L15CRedColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15CRedColumn), value, dt740_042.L15CRedColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15CRed(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15CRedColumn), dt740_042.L15CRedColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L15CRedBis As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15CRedBisColumn), dt740_042.L15CRedBisColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15CRedBisColumn), value, dt740_042.L15CRedBisColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15CRedBis(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15CRedBisColumn), dt740_042.L15CRedBisColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L15CSpe As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15CSpeColumn), dt740_042.L15CSpeColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15CSpeColumn), value, dt740_042.L15CSpeColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15CSpe(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15CSpeColumn), dt740_042.L15CSpeColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L15DPunto4CU_M As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DPunto4CU_MColumn), dt740_042.L15DPunto4CU_MColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15DPunto4CU_MColumn), value, dt740_042.L15DPunto4CU_MColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15DPunto4CU_M(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DPunto4CU_MColumn), dt740_042.L15DPunto4CU_MColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L15DPunto4CU_M2 As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DPunto4CU_M2Column), dt740_042.L15DPunto4CU_M2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15DPunto4CU_M2Column), value, dt740_042.L15DPunto4CU_M2Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15DPunto4CU_M2(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DPunto4CU_M2Column), dt740_042.L15DPunto4CU_M2Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L15DPunto4CU_O As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DPunto4CU_OColumn), dt740_042.L15DPunto4CU_OColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15DPunto4CU_OColumn), value, dt740_042.L15DPunto4CU_OColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15DPunto4CU_O(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DPunto4CU_OColumn), dt740_042.L15DPunto4CU_OColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L15DAltriComp As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DAltriCompColumn), dt740_042.L15DAltriCompColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15DAltriCompColumn), value, dt740_042.L15DAltriCompColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15DAltriComp(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DAltriCompColumn), dt740_042.L15DAltriCompColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property SoggPrevD As Short

            Get
                Return GetFieldShort(Item(dt740_042.SoggPrevDColumn), dt740_042.SoggPrevDColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggPrevD della tabella 740_042", value.ToString))
                    Exit Property
                End If
                SetField(Item(dt740_042.SoggPrevDColumn), value, dt740_042.SoggPrevDColumn.ColumnName)
            End Set

        End Property

        Public Property CalcL15DRed As Short

            Get
                Return GetFieldShort(Item(dt740_042.CalcL15DRedColumn), dt740_042.CalcL15DRedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Item(dt740_042.CalcL15DRedColumn), value, dt740_042.CalcL15DRedColumn.ColumnName)
            End Set

        End Property

        Public Property L15DAltriDati As Short

            Get
                Return GetFieldShort(Item(dt740_042.L15DAltriDatiColumn), dt740_042.L15DAltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|5|6|7").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L15DAltriDati della tabella 740_042", value.ToString))
                    Exit Property
                End If
                SetField(Item(dt740_042.L15DAltriDatiColumn), value, dt740_042.L15DAltriDatiColumn.ColumnName)
            End Set

        End Property

        Public Property L15DRed As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DRedColumn), dt740_042.L15DRedColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15DRedColumn), value, dt740_042.L15DRedColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15DRed(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DRedColumn), dt740_042.L15DRedColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L15DRedBis As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DRedBisColumn), dt740_042.L15DRedBisColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15DRedBisColumn), value, dt740_042.L15DRedBisColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15DRedBis(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DRedBisColumn), dt740_042.L15DRedBisColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L15DSpe As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DSpeColumn), dt740_042.L15DSpeColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L15DSpeColumn), value, dt740_042.L15DSpeColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L15DSpe(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L15DSpeColumn), dt740_042.L15DSpeColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L16Punto4CU_M1 As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16Punto4CU_M1Column), dt740_042.L16Punto4CU_M1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L16Punto4CU_M1Column), value, dt740_042.L16Punto4CU_M1Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L16Punto4CU_M1(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16Punto4CU_M1Column), dt740_042.L16Punto4CU_M1Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L16Punto4CU_O1 As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16Punto4CU_O1Column), dt740_042.L16Punto4CU_O1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L16Punto4CU_O1Column), value, dt740_042.L16Punto4CU_O1Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L16Punto4CU_O1(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16Punto4CU_O1Column), dt740_042.L16Punto4CU_O1Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L16AltriDati As Short

            Get
                Return GetFieldShort(Item(dt740_042.L16AltriDatiColumn), dt740_042.L16AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|5").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L16AltriDati della tabella 740_042", value.ToString))
                    Exit Property
                End If
                SetField(Item(dt740_042.L16AltriDatiColumn), value, dt740_042.L16AltriDatiColumn.ColumnName)
            End Set

        End Property

        Public Property L16Red As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16RedColumn), dt740_042.L16RedColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L16RedColumn), value, dt740_042.L16RedColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L16Red(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16RedColumn), dt740_042.L16RedColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L16RedBis As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16RedBisColumn), dt740_042.L16RedBisColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L16RedBisColumn), value, dt740_042.L16RedBisColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L16RedBis(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16RedBisColumn), dt740_042.L16RedBisColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L16Spe As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16SpeColumn), dt740_042.L16SpeColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L16SpeColumn), value, dt740_042.L16SpeColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L16Spe(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16SpeColumn), dt740_042.L16SpeColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L16BPunto4CU_M1 As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16BPunto4CU_M1Column), dt740_042.L16BPunto4CU_M1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L16BPunto4CU_M1Column), value, dt740_042.L16BPunto4CU_M1Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L16BPunto4CU_M1(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16BPunto4CU_M1Column), dt740_042.L16BPunto4CU_M1Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property L16BPunto4CU_O1 As Long

            Get
                Return GetFieldlong(Item(dt740_042.L16BPunto4CU_O1Column), dt740_042.L16BPunto4CU_O1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Item(dt740_042.L16BPunto4CU_O1Column), value, dt740_042.L16BPunto4CU_O1Column.ColumnName)
            End Set

        End Property

    End Class

End Class

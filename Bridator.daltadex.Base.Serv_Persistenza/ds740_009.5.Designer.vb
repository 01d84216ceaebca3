Option Explicit On
Option Infer On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_009
    Inherits DataSetBase
    Partial Public Class _740_009Row
        Inherits DataRowBase

        Public Property P6Rata_3() As Int16
            Get
                Return GetFieldShort(Me(dt740_009.P6Rata_3Column), dt740_009.P6Rata_3Column.ColumnName)
            End Get
            Set
                If "0|2|3|4".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P6Rata_3 della tabella 740_009", Value.ToString), vbOKOnly)
                Else
                    SetField(Me(dt740_009.P6Rata_3Column), Value, dt740_009.P6Rata_3Column.ColumnName)
                End If

            End Set
        End Property

        Public Property P6Dic_3(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                Return GetFieldlong(Me(dt740_009.P6Dic_3Column), dt740_009.P6Dic_3Column.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P6Dic_3Column), Value, dt740_009.P6Dic_3Column.ColumnName)
            End Set
        End Property

        Public Property P7CalcTotInt() As Int16
            Get
                Return GetFieldShort(Me(dt740_009.P7CalcTotIntColumn), dt740_009.P7CalcTotIntColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P7CalcTotInt della tabella 740_009", Value.ToString), vbOKOnly)
                Else
                    SetField(Me(dt740_009.P7CalcTotIntColumn), Value, dt740_009.P7CalcTotIntColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property P7MutuoCont() As Int16
            Get
                Return GetFieldShort(Me(dt740_009.P7MutuoContColumn), dt740_009.P7MutuoContColumn.ColumnName)
            End Get
            Set
                If "0|1|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P7MutuoCont della tabella 740_009", Value.ToString), vbOKOnly)
                Else
                    SetField(Me(dt740_009.P7MutuoContColumn), Value, dt740_009.P7MutuoContColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property P7CostoAcqImmo(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7CostoAcqImmoColumn), dt740_009.P7CostoAcqImmoColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7CostoAcqImmoColumn), Value, dt740_009.P7CostoAcqImmoColumn.ColumnName)
            End Set
        End Property

        Public Property P7InteressiPagati(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7InteressiPagatiColumn), dt740_009.P7InteressiPagatiColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7InteressiPagatiColumn), Value, dt740_009.P7InteressiPagatiColumn.ColumnName)
            End Set
        End Property

        Public Property P7CapitaleMutuo(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7CapitaleMutuoColumn), dt740_009.P7CapitaleMutuoColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7CapitaleMutuoColumn), Value, dt740_009.P7CapitaleMutuoColumn.ColumnName)
            End Set
        End Property

        Public Property P7CapRimb(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7CapRimbColumn), dt740_009.P7CapRimbColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7CapRimbColumn), Value, dt740_009.P7CapRimbColumn.ColumnName)
            End Set
        End Property

        Public Property P7CapNewMutuo(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7CapNewMutuoColumn), dt740_009.P7CapNewMutuoColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7CapNewMutuoColumn), Value, dt740_009.P7CapNewMutuoColumn.ColumnName)
            End Set
        End Property

        Public Property P7Int(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7IntColumn), dt740_009.P7IntColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7IntColumn), Value, dt740_009.P7IntColumn.ColumnName)
            End Set
        End Property

        Public Property P7OnAcc(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7OnAccColumn), dt740_009.P7OnAccColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7OnAccColumn), Value, dt740_009.P7OnAccColumn.ColumnName)
            End Set
        End Property

        Public Property P7Ali(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7AliColumn), dt740_009.P7AliColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7AliColumn), Value, dt740_009.P7AliColumn.ColumnName)
            End Set
        End Property

        Public Property P7Dic(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                Return GetFieldlong(Me(dt740_009.P7DicColumn), dt740_009.P7DicColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7DicColumn), Value, dt740_009.P7DicColumn.ColumnName)
            End Set
        End Property

        Public Property P7Spe(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                Return GetFieldlong(Me(dt740_009.P7SpeColumn), dt740_009.P7SpeColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7SpeColumn), Value, dt740_009.P7SpeColumn.ColumnName)
            End Set
        End Property

        Public Property P7Dic2(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                Return GetFieldlong(Me(dt740_009.P7Dic2Column), dt740_009.P7Dic2Column.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7Dic2Column), Value, dt740_009.P7Dic2Column.ColumnName)
            End Set
        End Property

        Public Property P7Spe2(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                Return GetFieldlong(Me(dt740_009.P7Spe2Column), dt740_009.P7Spe2Column.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7Spe2Column), Value, dt740_009.P7Spe2Column.ColumnName)
            End Set
        End Property

        Public Property P7ImpCalc(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                Return GetFieldlong(Me(dt740_009.P7ImpCalcColumn), dt740_009.P7ImpCalcColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7ImpCalcColumn), Value, dt740_009.P7ImpCalcColumn.ColumnName)
            End Set
        End Property

        Public Property P7Detr_r1(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                Return GetFieldlong(Me(dt740_009.P7Detr_r1Column), dt740_009.P7Detr_r1Column.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7Detr_r1Column), Value, dt740_009.P7Detr_r1Column.ColumnName)
            End Set
        End Property

        Public Property P7NoAbPrinc() As String
            Get
                Return GetFieldString(Me(dt740_009.P7NoAbPrincColumn), dt740_009.P7NoAbPrincColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt740_009.P7NoAbPrincColumn), Value, dt740_009.P7NoAbPrincColumn.ColumnName)
            End Set
        End Property

        Public Property P7BCalcTotInt() As Int16
            Get
                Return GetFieldShort(Me(dt740_009.P7BCalcTotIntColumn), dt740_009.P7BCalcTotIntColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P7BCalcTotInt della tabella 740_009", Value.ToString), vbOKOnly)
                Else
                    SetField(Me(dt740_009.P7BCalcTotIntColumn), Value, dt740_009.P7BCalcTotIntColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property P7BMutuoCont() As Int16
            Get
                Return GetFieldShort(Me(dt740_009.P7BMutuoContColumn), dt740_009.P7BMutuoContColumn.ColumnName)
            End Get
            Set
                If "0|1|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P7BMutuoCont della tabella 740_009", Value.ToString), vbOKOnly)
                Else
                    SetField(Me(dt740_009.P7BMutuoContColumn), Value, dt740_009.P7BMutuoContColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property P7BCostoAcqImmo(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7BCostoAcqImmoColumn), dt740_009.P7BCostoAcqImmoColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7BCostoAcqImmoColumn), Value, dt740_009.P7BCostoAcqImmoColumn.ColumnName)
            End Set
        End Property

        Public Property P7BInteressiPagati(Optional ByVal bolNegative As Boolean = False) As Decimal
            Get
                Return GetFieldDec(Me(dt740_009.P7BInteressiPagatiColumn), dt740_009.P7BInteressiPagatiColumn.ColumnName, bolNegative)
            End Get
            Set
                SetField(Me(dt740_009.P7BInteressiPagatiColumn), Value, dt740_009.P7BInteressiPagatiColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

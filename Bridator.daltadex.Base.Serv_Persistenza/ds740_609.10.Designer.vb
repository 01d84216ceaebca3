Option Strict Off
Option Explicit On

Partial Public Class ds740_609
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_609Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase


        Public Property P72PercCalc() As Decimal
            Get
                Dim column As DataColumn = dt740_609.P72PercCalcColumn : Dim objValue = Me(column) : Dim cVal As Decimal = GetFieldDec(objValue, dt740_609.P72PercCalcColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Decimal)
                Dim column As DataColumn = dt740_609.P72PercCalcColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P72PercCalcColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P72PercCalc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim column As DataColumn = dt740_609.P72PercCalcColumn : Dim objValue = Me(column) : Dim cVal As Decimal = GetFieldDec(objValue, dt740_609.P72PercCalcColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P72Giorni1_2() As Short
            Get
                Dim column As DataColumn = dt740_609.P72Giorni1_2Column : Dim objValue = Me(column) : Dim cVal As Short = GetFieldShort(objValue, dt740_609.P72Giorni1_2Column.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Short)
                Dim column As DataColumn = dt740_609.P72Giorni1_2Column : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P72Giorni1_2Column.ColumnName) : Me(column) = objValue
            End Set
        End Property

        Public Property P72Giorni2_2() As Short
            Get
                Dim column As DataColumn = dt740_609.P72Giorni2_2Column : Dim objValue = Me(column) : Dim cVal As Short = GetFieldShort(objValue, dt740_609.P72Giorni2_2Column.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Short)
                Dim column As DataColumn = dt740_609.P72Giorni2_2Column : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P72Giorni2_2Column.ColumnName) : Me(column) = objValue
            End Set
        End Property

        Public Property P72Perc_2() As Decimal
            Get
                Dim column As DataColumn = dt740_609.P72Perc_2Column : Dim objValue = Me(column) : Dim cVal As Decimal = GetFieldDec(objValue, dt740_609.P72Perc_2Column.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Decimal)
                Dim column As DataColumn = dt740_609.P72Perc_2Column : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P72Perc_2Column.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P72Perc_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim column As DataColumn = dt740_609.P72Perc_2Column : Dim objValue = Me(column) : Dim cVal As Decimal = GetFieldDec(objValue, dt740_609.P72Perc_2Column.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P72PercCalc_2() As Decimal
            Get
                Dim column As DataColumn = dt740_609.P72PercCalc_2Column : Dim objValue = Me(column) : Dim cVal As Decimal = GetFieldDec(objValue, dt740_609.P72PercCalc_2Column.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Decimal)
                Dim column As DataColumn = dt740_609.P72PercCalc_2Column : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P72PercCalc_2Column.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P72PercCalc_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim column As DataColumn = dt740_609.P72PercCalc_2Column : Dim objValue = Me(column) : Dim cVal As Decimal = GetFieldDec(objValue, dt740_609.P72PercCalc_2Column.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property NumIns_P72() As Short
            Get
                Dim column As DataColumn = dt740_609.NumIns_P72Column : Dim objValue = Me(column) : Dim cVal As Short = GetFieldShort(objValue, dt740_609.NumIns_P72Column.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Short)
                Dim column As DataColumn = dt740_609.NumIns_P72Column : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.NumIns_P72Column.ColumnName) : Me(column) = objValue
            End Set
        End Property

        Public Property P73Ettari() As Decimal
            Get
                Dim column As DataColumn = dt740_609.P73EttariColumn : Dim objValue = Me(column) : Dim cVal As Decimal = GetFieldDec(objValue, dt740_609.P73EttariColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Decimal)
                Dim column As DataColumn = dt740_609.P73EttariColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P73EttariColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P73Ettari(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim column As DataColumn = dt740_609.P73EttariColumn : Dim objValue = Me(column) : Dim cVal As Decimal = GetFieldDec(objValue, dt740_609.P73EttariColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P73SP_ROII() As Long
            Get
                Dim column As DataColumn = dt740_609.P73SP_ROIIColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P73SP_ROIIColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P73SP_ROIIColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P73SP_ROIIColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P73SP_ROII(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P73SP_ROIIColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P73SP_ROIIColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P73() As Long
            Get
                Dim column As DataColumn = dt740_609.P73Column : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P73Column.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P73Column : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P73Column.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P73(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P73Column : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P73Column.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P73Calc() As Long
            Get
                Dim column As DataColumn = dt740_609.P73CalcColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P73CalcColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P73CalcColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P73CalcColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P73Calc(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P73CalcColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P73CalcColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80NumIns() As Long
            Get
                Dim column As DataColumn = dt740_609.P80NumInsColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80NumInsColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80NumInsColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80NumInsColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P80NumIns(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P80NumInsColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80NumInsColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80ParIva() As String
            Get
                Dim column As DataColumn = dt740_609.P80ParIvaColumn : Dim objValue = Me(column) : Dim cVal As String = GetFieldString(objValue, dt740_609.P80ParIvaColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dt740_609.P80ParIvaColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80ParIvaColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property

        Public Property P80CodId() As String
            Get
                Dim column As DataColumn = dt740_609.P80CodIdColumn : Dim objValue = Me(column) : Dim cVal As String = GetFieldString(objValue, dt740_609.P80CodIdColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dt740_609.P80CodIdColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80CodIdColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property

        Public Property P80TipoInv() As Short
            Get
                Dim column As DataColumn = dt740_609.P80TipoInvColumn : Dim objValue = Me(column) : Dim cVal As Short = GetFieldShort(objValue, dt740_609.P80TipoInvColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|5").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80TipoInv della tabella 740_609", value.ToString))
                Else
                    Dim column As DataColumn = dt740_609.P80TipoInvColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80TipoInvColumn.ColumnName) : Me(column) = objValue
                End If
            End Set
        End Property

        Public Property P80AmmInv() As Long
            Get
                Dim column As DataColumn = dt740_609.P80AmmInvColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80AmmInvColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80AmmInvColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80AmmInvColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P80AmmInv(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P80AmmInvColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80AmmInvColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80Codice() As Short
            Get
                Dim column As DataColumn = dt740_609.P80CodiceColumn : Dim objValue = Me(column) : Dim cVal As Short = GetFieldShort(objValue, dt740_609.P80CodiceColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Short)
                If ("0|1|2|3|4|5").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80Codice della tabella 740_609", value.ToString))
                Else
                    Dim column As DataColumn = dt740_609.P80CodiceColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80CodiceColumn.ColumnName) : Me(column) = objValue
                End If
            End Set
        End Property

        Public Property P80AmmDetr() As Long
            Get
                Dim column As DataColumn = dt740_609.P80AmmDetrColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80AmmDetrColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80AmmDetrColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80AmmDetrColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P80AmmDetr(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P80AmmDetrColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80AmmDetrColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80AmmDetr50() As Long
            Get
                Dim column As DataColumn = dt740_609.P80AmmDetr50Column : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80AmmDetr50Column.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80AmmDetr50Column : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80AmmDetr50Column.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P80AmmDetr50(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P80AmmDetr50Column : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80AmmDetr50Column.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80TotDetr() As Long
            Get
                Dim column As DataColumn = dt740_609.P80TotDetrColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80TotDetrColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80TotDetrColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80TotDetrColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P80TotDetr(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P80TotDetrColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80TotDetrColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80TotDetr50() As Long
            Get
                Dim column As DataColumn = dt740_609.P80TotDetr50Column : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80TotDetr50Column.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80TotDetr50Column : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80TotDetr50Column.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P80TotDetr50(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P80TotDetr50Column : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80TotDetr50Column.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80Interessi() As Long
            Get
                Dim column As DataColumn = dt740_609.P80InteressiColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80InteressiColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80InteressiColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80InteressiColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P80Interessi(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P80InteressiColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80InteressiColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80Detraz() As Long
            Get
                Dim column As DataColumn = dt740_609.P80DetrazColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80DetrazColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80DetrazColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80DetrazColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P80Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P80DetrazColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80DetrazColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80Ecced() As Long
            Get
                Dim column As DataColumn = dt740_609.P80EccedColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80EccedColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80EccedColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80EccedColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property


        Public ReadOnly Property P80Ecced(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As DataColumn = dt740_609.P80EccedColumn : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80EccedColumn.ColumnName, bolNegative) : Me(column) = objValue : Return cVal
            End Get
        End Property

        Public Property P80Provenienza() As Short
            Get
                Dim column As DataColumn = dt740_609.P80ProvenienzaColumn : Dim objValue = Me(column) : Dim cVal As Short = GetFieldShort(objValue, dt740_609.P80ProvenienzaColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Short)
                Dim column As DataColumn = dt740_609.P80ProvenienzaColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80ProvenienzaColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property

        Public Property P80ProStato() As Short
            Get
                Dim column As DataColumn = dt740_609.P80ProStatoColumn : Dim objValue = Me(column) : Dim cVal As Short = GetFieldShort(objValue, dt740_609.P80ProStatoColumn.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Short)
                Dim column As DataColumn = dt740_609.P80ProStatoColumn : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80ProStatoColumn.ColumnName) : Me(column) = objValue
            End Set
        End Property

        Public Property P80AmmDetrCod1() As Long
            Get
                Dim column As DataColumn = dt740_609.P80AmmDetrCod1Column : Dim objValue = Me(column) : Dim cVal As Long = GetFieldlong(objValue, dt740_609.P80AmmDetrCod1Column.ColumnName) : Me(column) = objValue : Return cVal
            End Get
            Set(ByVal value As Long)
                Dim column As DataColumn = dt740_609.P80AmmDetrCod1Column : Dim objValue = Me(column) : SetField(objValue, value, dt740_609.P80AmmDetrCod1Column.ColumnName) : Me(column) = objValue
            End Set
        End Property

    End Class

End Class

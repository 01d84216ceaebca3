Option Strict Off
Option Explicit On
Imports System


Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_221Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property LD578_PremiTassOrd() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD578_PremiTassOrdColumn), Me.dt740_221.LD578_PremiTassOrdColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD578_PremiTassOrdColumn), value, Me.dt740_221.LD578_PremiTassOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD578_PremiTassOrd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD578_PremiTassOrdColumn), Me.dt740_221.LD578_PremiTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD579_BenefitTuir() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD579_BenefitTuirColumn), Me.dt740_221.LD579_BenefitTuirColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD579_BenefitTuirColumn), value, Me.dt740_221.LD579_BenefitTuirColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD579_BenefitTuir(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD579_BenefitTuirColumn), Me.dt740_221.LD579_BenefitTuirColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD580_DiCuiErogNat() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD580_DiCuiErogNatColumn), Me.dt740_221.LD580_DiCuiErogNatColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD580_DiCuiErogNatColumn), value, Me.dt740_221.LD580_DiCuiErogNatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD580_DiCuiErogNat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD580_DiCuiErogNatColumn), Me.dt740_221.LD580_DiCuiErogNatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD581_DiCuiLaurea() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD581_DiCuiLaureaColumn), Me.dt740_221.LD581_DiCuiLaureaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD581_DiCuiLaureaColumn), value, Me.dt740_221.LD581_DiCuiLaureaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD581_DiCuiLaurea(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD581_DiCuiLaureaColumn), Me.dt740_221.LD581_DiCuiLaureaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD582_DiCuiBonCarb() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD582_DiCuiBonCarbColumn), Me.dt740_221.LD582_DiCuiBonCarbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD582_DiCuiBonCarbColumn), value, Me.dt740_221.LD582_DiCuiBonCarbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD582_DiCuiBonCarb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD582_DiCuiBonCarbColumn), Me.dt740_221.LD582_DiCuiBonCarbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD591_Codice() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.LD591_CodiceColumn), Me.dt740_221.LD591_CodiceColumn.ColumnName)
            End Get
            Set(value As Int16)
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LD591_Codice della tabella 740_221", value.ToString))
                    Return
                End If
                Me.SetField(Of Int16)(Me(Me.dt740_221.LD591_CodiceColumn), value, Me.dt740_221.LD591_CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property LD592_PremiImpSos() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD592_PremiImpSosColumn), Me.dt740_221.LD592_PremiImpSosColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD592_PremiImpSosColumn), value, Me.dt740_221.LD592_PremiImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD592_PremiImpSos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD592_PremiImpSosColumn), Me.dt740_221.LD592_PremiImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD593_Benefit() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD593_BenefitColumn), Me.dt740_221.LD593_BenefitColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD593_BenefitColumn), value, Me.dt740_221.LD593_BenefitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD593_Benefit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD593_BenefitColumn), Me.dt740_221.LD593_BenefitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD594_DiCuiPensComp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD594_DiCuiPensCompColumn), Me.dt740_221.LD594_DiCuiPensCompColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD594_DiCuiPensCompColumn), value, Me.dt740_221.LD594_DiCuiPensCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD594_DiCuiPensComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD594_DiCuiPensCompColumn), Me.dt740_221.LD594_DiCuiPensCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD595_DiCuiAssSan() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD595_DiCuiAssSanColumn), Me.dt740_221.LD595_DiCuiAssSanColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD595_DiCuiAssSanColumn), value, Me.dt740_221.LD595_DiCuiAssSanColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD595_DiCuiAssSan(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD595_DiCuiAssSanColumn), Me.dt740_221.LD595_DiCuiAssSanColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD596_ImpSost() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD596_ImpSostColumn), Me.dt740_221.LD596_ImpSostColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD596_ImpSostColumn), value, Me.dt740_221.LD596_ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD596_ImpSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD596_ImpSostColumn), Me.dt740_221.LD596_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD597_ImpSostSos() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD597_ImpSostSosColumn), Me.dt740_221.LD597_ImpSostSosColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD597_ImpSostSosColumn), value, Me.dt740_221.LD597_ImpSostSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD597_ImpSostSos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD597_ImpSostSosColumn), Me.dt740_221.LD597_ImpSostSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD598_PremiTassOrd() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD598_PremiTassOrdColumn), Me.dt740_221.LD598_PremiTassOrdColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD598_PremiTassOrdColumn), value, Me.dt740_221.LD598_PremiTassOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD598_PremiTassOrd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD598_PremiTassOrdColumn), Me.dt740_221.LD598_PremiTassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD599_BenefitTuir() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD599_BenefitTuirColumn), Me.dt740_221.LD599_BenefitTuirColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD599_BenefitTuirColumn), value, Me.dt740_221.LD599_BenefitTuirColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD599_BenefitTuir(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD599_BenefitTuirColumn), Me.dt740_221.LD599_BenefitTuirColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD600_DiCuiErogNat() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD600_DiCuiErogNatColumn), Me.dt740_221.LD600_DiCuiErogNatColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD600_DiCuiErogNatColumn), value, Me.dt740_221.LD600_DiCuiErogNatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD600_DiCuiErogNat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD600_DiCuiErogNatColumn), Me.dt740_221.LD600_DiCuiErogNatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD601_DiCuiLaurea() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD601_DiCuiLaureaColumn), Me.dt740_221.LD601_DiCuiLaureaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD601_DiCuiLaureaColumn), value, Me.dt740_221.LD601_DiCuiLaureaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD601_DiCuiLaurea(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD601_DiCuiLaureaColumn), Me.dt740_221.LD601_DiCuiLaureaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD602_DiCuiBonCarb() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD602_DiCuiBonCarbColumn), Me.dt740_221.LD602_DiCuiBonCarbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD602_DiCuiBonCarbColumn), value, Me.dt740_221.LD602_DiCuiBonCarbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD602_DiCuiBonCarb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD602_DiCuiBonCarbColumn), Me.dt740_221.LD602_DiCuiBonCarbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD611_SomImpSostOrd() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD611_SomImpSostOrdColumn), Me.dt740_221.LD611_SomImpSostOrdColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD611_SomImpSostOrdColumn), value, Me.dt740_221.LD611_SomImpSostOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD611_SomImpSostOrd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD611_SomImpSostOrdColumn), Me.dt740_221.LD611_SomImpSostOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD612_SomTasOrdSost() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD612_SomTasOrdSostColumn), Me.dt740_221.LD612_SomTasOrdSostColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD612_SomTasOrdSostColumn), value, Me.dt740_221.LD612_SomTasOrdSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD612_SomTasOrdSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD612_SomTasOrdSostColumn), Me.dt740_221.LD612_SomTasOrdSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD631_ContrPensComp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD631_ContrPensCompColumn), Me.dt740_221.LD631_ContrPensCompColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD631_ContrPensCompColumn), value, Me.dt740_221.LD631_ContrPensCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD631_ContrPensComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD631_ContrPensCompColumn), Me.dt740_221.LD631_ContrPensCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD632_ContrAssSan() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD632_ContrAssSanColumn), Me.dt740_221.LD632_ContrAssSanColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD632_ContrAssSanColumn), value, Me.dt740_221.LD632_ContrAssSanColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD632_ContrAssSan(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD632_ContrAssSanColumn), Me.dt740_221.LD632_ContrAssSanColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

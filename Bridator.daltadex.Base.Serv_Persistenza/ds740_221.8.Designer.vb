Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_221
    Inherits DataSetBase

    Partial Public Class _740_221Row
        Inherits DataRowBase

        Public ReadOnly Property LD272_ImpRimb(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD272_ImpRimbColumn), Me.dt740_221.LD272_ImpRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD273_ImpNoTratt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD273_ImpNoTrattColumn), Me.dt740_221.LD273_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD273_ImpNoTrattColumn), value, Me.dt740_221.LD273_ImpNoTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD273_ImpNoTratt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD273_ImpNoTrattColumn), Me.dt740_221.LD273_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD274_ImpNoRimb() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD274_ImpNoRimbColumn), Me.dt740_221.LD274_ImpNoRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD274_ImpNoRimbColumn), value, Me.dt740_221.LD274_ImpNoRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD274_ImpNoRimb(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD274_ImpNoRimbColumn), Me.dt740_221.LD274_ImpNoRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD275_CodReg() As String
            Get
                Return GetFieldString(Me(Me.dt740_221.LD275_CodRegColumn), Me.dt740_221.LD275_CodRegColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_221.LD275_CodRegColumn), value, Me.dt740_221.LD275_CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property LD281_ImpTratt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD281_ImpTrattColumn), Me.dt740_221.LD281_ImpTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD281_ImpTrattColumn), value, Me.dt740_221.LD281_ImpTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD281_ImpTratt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD281_ImpTrattColumn), Me.dt740_221.LD281_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD282_ImpRimb() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD282_ImpRimbColumn), Me.dt740_221.LD282_ImpRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD282_ImpRimbColumn), value, Me.dt740_221.LD282_ImpRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD282_ImpRimb(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD282_ImpRimbColumn), Me.dt740_221.LD282_ImpRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD283_ImpNoTratt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD283_ImpNoTrattColumn), Me.dt740_221.LD283_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD283_ImpNoTrattColumn), value, Me.dt740_221.LD283_ImpNoTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD283_ImpNoTratt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD283_ImpNoTrattColumn), Me.dt740_221.LD283_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD284_ImpNoRimb() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD284_ImpNoRimbColumn), Me.dt740_221.LD284_ImpNoRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD284_ImpNoRimbColumn), value, Me.dt740_221.LD284_ImpNoRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD284_ImpNoRimb(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD284_ImpNoRimbColumn), Me.dt740_221.LD284_ImpNoRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD285_CodCom() As String
            Get
                Return GetFieldString(Me(Me.dt740_221.LD285_CodComColumn), Me.dt740_221.LD285_CodComColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_221.LD285_CodComColumn), value, Me.dt740_221.LD285_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property LD291_ImpTratt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD291_ImpTrattColumn), Me.dt740_221.LD291_ImpTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD291_ImpTrattColumn), value, Me.dt740_221.LD291_ImpTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD291_ImpTratt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD291_ImpTrattColumn), Me.dt740_221.LD291_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD292_ImpRimb() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD292_ImpRimbColumn), Me.dt740_221.LD292_ImpRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD292_ImpRimbColumn), value, Me.dt740_221.LD292_ImpRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD292_ImpRimb(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD292_ImpRimbColumn), Me.dt740_221.LD292_ImpRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD293_ImpNoTratt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD293_ImpNoTrattColumn), Me.dt740_221.LD293_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD293_ImpNoTrattColumn), value, Me.dt740_221.LD293_ImpNoTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD293_ImpNoTratt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD293_ImpNoTrattColumn), Me.dt740_221.LD293_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD294_ImpNoRimb() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD294_ImpNoRimbColumn), Me.dt740_221.LD294_ImpNoRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD294_ImpNoRimbColumn), value, Me.dt740_221.LD294_ImpNoRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD294_ImpNoRimb(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD294_ImpNoRimbColumn), Me.dt740_221.LD294_ImpNoRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD301_ImpTratt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD301_ImpTrattColumn), Me.dt740_221.LD301_ImpTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD301_ImpTrattColumn), value, Me.dt740_221.LD301_ImpTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD301_ImpTratt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD301_ImpTrattColumn), Me.dt740_221.LD301_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD302_ImpNoTratt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD302_ImpNoTrattColumn), Me.dt740_221.LD302_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD302_ImpNoTrattColumn), value, Me.dt740_221.LD302_ImpNoTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD302_ImpNoTratt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD302_ImpNoTrattColumn), Me.dt740_221.LD302_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD311_ImpTratt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD311_ImpTrattColumn), Me.dt740_221.LD311_ImpTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD311_ImpTrattColumn), value, Me.dt740_221.LD311_ImpTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD311_ImpTratt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD311_ImpTrattColumn), Me.dt740_221.LD311_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD312_ImpNoTratt() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD312_ImpNoTrattColumn), Me.dt740_221.LD312_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD312_ImpNoTrattColumn), value, Me.dt740_221.LD312_ImpNoTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD312_ImpNoTratt(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD312_ImpNoTrattColumn), Me.dt740_221.LD312_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD321_IAccTrat() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD321_IAccTratColumn), Me.dt740_221.LD321_IAccTratColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD321_IAccTratColumn), value, Me.dt740_221.LD321_IAccTratColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD321_IAccTrat(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD321_IAccTratColumn), Me.dt740_221.LD321_IAccTratColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD322_IIAccTrat() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD322_IIAccTratColumn), Me.dt740_221.LD322_IIAccTratColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD322_IIAccTratColumn), value, Me.dt740_221.LD322_IIAccTratColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD322_IIAccTrat(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD322_IIAccTratColumn), Me.dt740_221.LD322_IIAccTratColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD323_RichMinAcc() As String
            Get
                Return GetFieldString(Me(Me.dt740_221.LD323_RichMinAccColumn), Me.dt740_221.LD323_RichMinAccColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_221.LD323_RichMinAccColumn), value, Me.dt740_221.LD323_RichMinAccColumn.ColumnName)
            End Set
        End Property

        Public Property LD324_AccAddCom() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD324_AccAddComColumn), Me.dt740_221.LD324_AccAddComColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD324_AccAddComColumn), value, Me.dt740_221.LD324_AccAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD324_AccAddCom(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD324_AccAddComColumn), Me.dt740_221.LD324_AccAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD325_CodCom() As String
            Get
                Return GetFieldString(Me(Me.dt740_221.LD325_CodComColumn), Me.dt740_221.LD325_CodComColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_221.LD325_CodComColumn), value, Me.dt740_221.LD325_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property LD326_IAccCedSec() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD326_IAccCedSecColumn), Me.dt740_221.LD326_IAccCedSecColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(Me.dt740_221.LD326_IAccCedSecColumn), value, Me.dt740_221.LD326_IAccCedSecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD326_IAccCedSec(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_221.LD326_IAccCedSecColumn), Me.dt740_221.LD326_IAccCedSecColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

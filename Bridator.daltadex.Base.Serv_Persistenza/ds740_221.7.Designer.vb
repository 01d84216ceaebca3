Option Strict Off
Option Explicit On
Imports System
Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_221Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property LD73_ImpNoTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD73_ImpNoTrattColumn), Me.dt740_221.LD73_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD74_ImpNoRimb() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD74_ImpNoRimbColumn), Me.dt740_221.LD74_ImpNoRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD74_ImpNoRimbColumn), value, Me.dt740_221.LD74_ImpNoRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD74_ImpNoRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD74_ImpNoRimbColumn), Me.dt740_221.LD74_ImpNoRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD75_CodReg() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_221.LD75_CodRegColumn), Me.dt740_221.LD75_CodRegColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me.Item(Me.dt740_221.LD75_CodRegColumn), value, Me.dt740_221.LD75_CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property LD81_ImpTratt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD81_ImpTrattColumn), Me.dt740_221.LD81_ImpTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD81_ImpTrattColumn), value, Me.dt740_221.LD81_ImpTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD81_ImpTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD81_ImpTrattColumn), Me.dt740_221.LD81_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD82_ImpRimb() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD82_ImpRimbColumn), Me.dt740_221.LD82_ImpRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD82_ImpRimbColumn), value, Me.dt740_221.LD82_ImpRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD82_ImpRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD82_ImpRimbColumn), Me.dt740_221.LD82_ImpRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD83_ImpNoTratt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD83_ImpNoTrattColumn), Me.dt740_221.LD83_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD83_ImpNoTrattColumn), value, Me.dt740_221.LD83_ImpNoTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD83_ImpNoTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD83_ImpNoTrattColumn), Me.dt740_221.LD83_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD84_ImpNoRimb() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD84_ImpNoRimbColumn), Me.dt740_221.LD84_ImpNoRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD84_ImpNoRimbColumn), value, Me.dt740_221.LD84_ImpNoRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD84_ImpNoRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD84_ImpNoRimbColumn), Me.dt740_221.LD84_ImpNoRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD85_CodCom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_221.LD85_CodComColumn), Me.dt740_221.LD85_CodComColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me.Item(Me.dt740_221.LD85_CodComColumn), value, Me.dt740_221.LD85_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property LD91_ImpTratt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD91_ImpTrattColumn), Me.dt740_221.LD91_ImpTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD91_ImpTrattColumn), value, Me.dt740_221.LD91_ImpTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD91_ImpTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD91_ImpTrattColumn), Me.dt740_221.LD91_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD92_ImpRimb() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD92_ImpRimbColumn), Me.dt740_221.LD92_ImpRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD92_ImpRimbColumn), value, Me.dt740_221.LD92_ImpRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD92_ImpRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD92_ImpRimbColumn), Me.dt740_221.LD92_ImpRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD93_ImpNoTratt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD93_ImpNoTrattColumn), Me.dt740_221.LD93_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD93_ImpNoTrattColumn), value, Me.dt740_221.LD93_ImpNoTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD93_ImpNoTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD93_ImpNoTrattColumn), Me.dt740_221.LD93_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD94_ImpNoRimb() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD94_ImpNoRimbColumn), Me.dt740_221.LD94_ImpNoRimbColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD94_ImpNoRimbColumn), value, Me.dt740_221.LD94_ImpNoRimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD94_ImpNoRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD94_ImpNoRimbColumn), Me.dt740_221.LD94_ImpNoRimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD101_ImpTratt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD101_ImpTrattColumn), Me.dt740_221.LD101_ImpTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD101_ImpTrattColumn), value, Me.dt740_221.LD101_ImpTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD101_ImpTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD101_ImpTrattColumn), Me.dt740_221.LD101_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD102_ImpNoTratt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD102_ImpNoTrattColumn), Me.dt740_221.LD102_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD102_ImpNoTrattColumn), value, Me.dt740_221.LD102_ImpNoTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD102_ImpNoTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD102_ImpNoTrattColumn), Me.dt740_221.LD102_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD111_ImpTratt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD111_ImpTrattColumn), Me.dt740_221.LD111_ImpTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD111_ImpTrattColumn), value, Me.dt740_221.LD111_ImpTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD111_ImpTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD111_ImpTrattColumn), Me.dt740_221.LD111_ImpTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD112_ImpNoTratt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD112_ImpNoTrattColumn), Me.dt740_221.LD112_ImpNoTrattColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD112_ImpNoTrattColumn), value, Me.dt740_221.LD112_ImpNoTrattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD112_ImpNoTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD112_ImpNoTrattColumn), Me.dt740_221.LD112_ImpNoTrattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD121_IAccTrat() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD121_IAccTratColumn), Me.dt740_221.LD121_IAccTratColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD121_IAccTratColumn), value, Me.dt740_221.LD121_IAccTratColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD121_IAccTrat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD121_IAccTratColumn), Me.dt740_221.LD121_IAccTratColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD122_IIAccTrat() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD122_IIAccTratColumn), Me.dt740_221.LD122_IIAccTratColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD122_IIAccTratColumn), value, Me.dt740_221.LD122_IIAccTratColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD122_IIAccTrat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD122_IIAccTratColumn), Me.dt740_221.LD122_IIAccTratColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD123_RichMinAcc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_221.LD123_RichMinAccColumn), Me.dt740_221.LD123_RichMinAccColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me.Item(Me.dt740_221.LD123_RichMinAccColumn), value, Me.dt740_221.LD123_RichMinAccColumn.ColumnName)
            End Set
        End Property

        Public Property LD124_AccAddCom() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD124_AccAddComColumn), Me.dt740_221.LD124_AccAddComColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD124_AccAddComColumn), value, Me.dt740_221.LD124_AccAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD124_AccAddCom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD124_AccAddComColumn), Me.dt740_221.LD124_AccAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD125_CodCom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_221.LD125_CodComColumn), Me.dt740_221.LD125_CodComColumn.ColumnName)
            End Get
            Set(value As String)
                MyBase.SetField(Me.Item(Me.dt740_221.LD125_CodComColumn), value, Me.dt740_221.LD125_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property LD126_IAccCedSec() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD126_IAccCedSecColumn), Me.dt740_221.LD126_IAccCedSecColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD126_IAccCedSecColumn), value, Me.dt740_221.LD126_IAccCedSecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD126_IAccCedSec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD126_IAccCedSecColumn), Me.dt740_221.LD126_IAccCedSecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LD127_IIAccCedSec() As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD127_IIAccCedSecColumn), Me.dt740_221.LD127_IIAccCedSecColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                MyBase.SetField(Me.Item(Me.dt740_221.LD127_IIAccCedSecColumn), value, Me.dt740_221.LD127_IIAccCedSecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LD127_IIAccCedSec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me.Item(Me.dt740_221.LD127_IIAccCedSecColumn), Me.dt740_221.LD127_IIAccCedSecColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

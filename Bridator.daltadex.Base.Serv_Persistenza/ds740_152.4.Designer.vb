Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_152
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_152Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property Old_TotRevIvs(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_152.Old_TotRevIvsColumn), Me.dt740_152.Old_TotRevIvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property New_TotRevIvs As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_152.New_TotRevIvsColumn), Me.dt740_152.New_TotRevIvsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_152.New_TotRevIvsColumn), value, Me.dt740_152.New_TotRevIvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_TotRevIvs(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_152.New_TotRevIvsColumn), Me.dt740_152.New_TotRevIvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Old_ConMat As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_152.Old_ConMatColumn), Me.dt740_152.Old_ConMatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_152.Old_ConMatColumn), value, Me.dt740_152.Old_ConMatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Old_ConMat(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_152.Old_ConMatColumn), Me.dt740_152.Old_ConMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcConMat As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_152.CalcConMatColumn), Me.dt740_152.CalcConMatColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_152.CalcConMatColumn), value, Me.dt740_152.CalcConMatColumn.ColumnName)
            End Set
        End Property

        Public Property ScadSucc As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_152.ScadSuccColumn), Me.dt740_152.ScadSuccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_152.ScadSuccColumn), value, Me.dt740_152.ScadSuccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ScadSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_152.ScadSuccColumn), Me.dt740_152.ScadSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcTotCont_RM As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_152.CalcTotCont_RMColumn), Me.dt740_152.CalcTotCont_RMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_152.CalcTotCont_RMColumn), value, Me.dt740_152.CalcTotCont_RMColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_IRataFisMin As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_152.Calc_IRataFisMinColumn), Me.dt740_152.Calc_IRataFisMinColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_152.Calc_IRataFisMinColumn), value, Me.dt740_152.Calc_IRataFisMinColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_IIRataFisMin As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_152.Calc_IIRataFisMinColumn), Me.dt740_152.Calc_IIRataFisMinColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_152.Calc_IIRataFisMinColumn), value, Me.dt740_152.Calc_IIRataFisMinColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_IIIRataFisMin As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_152.Calc_IIIRataFisMinColumn), Me.dt740_152.Calc_IIIRataFisMinColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_152.Calc_IIIRataFisMinColumn), value, Me.dt740_152.Calc_IIIRataFisMinColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_IVRataFisMin As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_152.Calc_IVRataFisMinColumn), Me.dt740_152.Calc_IVRataFisMinColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_152.Calc_IVRataFisMinColumn), value, Me.dt740_152.Calc_IVRataFisMinColumn.ColumnName)
            End Set
        End Property

        Public Property IRataFisMin As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IRataFisMinColumn), Me.dt740_152.IRataFisMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_152.IRataFisMinColumn), value, Me.dt740_152.IRataFisMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IRataFisMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IRataFisMinColumn), Me.dt740_152.IRataFisMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IIRataFisMin As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IIRataFisMinColumn), Me.dt740_152.IIRataFisMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_152.IIRataFisMinColumn), value, Me.dt740_152.IIRataFisMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IIRataFisMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IIRataFisMinColumn), Me.dt740_152.IIRataFisMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IIIRataFisMin As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IIIRataFisMinColumn), Me.dt740_152.IIIRataFisMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_152.IIIRataFisMinColumn), value, Me.dt740_152.IIIRataFisMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IIIRataFisMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IIIRataFisMinColumn), Me.dt740_152.IIIRataFisMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IVRataFisMin As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IVRataFisMinColumn), Me.dt740_152.IVRataFisMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_152.IVRataFisMinColumn), value, Me.dt740_152.IVRataFisMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVRataFisMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IVRataFisMinColumn), Me.dt740_152.IVRataFisMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Old_TotRevIvsFlag As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_152.Old_TotRevIvsFlagColumn), Me.dt740_152.Old_TotRevIvsFlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_152.Old_TotRevIvsFlagColumn), value, Me.dt740_152.Old_TotRevIvsFlagColumn.ColumnName)
            End Set
        End Property

        Public Property Old_TConIvsFlag As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_152.Old_TConIvsFlagColumn), Me.dt740_152.Old_TConIvsFlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dt740_152.Old_TConIvsFlagColumn), value, Me.dt740_152.Old_TConIvsFlagColumn.ColumnName)
            End Set
        End Property

        Public Property IRataTit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IRataTitColumn), Me.dt740_152.IRataTitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_152.IRataTitColumn), value, Me.dt740_152.IRataTitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IRataTit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IRataTitColumn), Me.dt740_152.IRataTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IIRataTit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IIRataTitColumn), Me.dt740_152.IIRataTitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_152.IIRataTitColumn), value, Me.dt740_152.IIRataTitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IIRataTit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IIRataTitColumn), Me.dt740_152.IIRataTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IIIRataTit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IIIRataTitColumn), Me.dt740_152.IIIRataTitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_152.IIIRataTitColumn), value, Me.dt740_152.IIIRataTitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IIIRataTit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IIIRataTitColumn), Me.dt740_152.IIIRataTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IVRataTit As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IVRataTitColumn), Me.dt740_152.IVRataTitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_152.IVRataTitColumn), value, Me.dt740_152.IVRataTitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVRataTit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IVRataTitColumn), Me.dt740_152.IVRataTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IVRataTitReddMin As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IVRataTitReddMinColumn), Me.dt740_152.IVRataTitReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_152.IVRataTitReddMinColumn), value, Me.dt740_152.IVRataTitReddMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVRataTitReddMin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_152.IVRataTitReddMinColumn), Me.dt740_152.IVRataTitReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_152.Sys_NumArcColumn), Me.dt740_152.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dt740_152.Sys_NumArcColumn), value, Me.dt740_152.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_152.Sys_IdentityColumn), Me.dt740_152.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt740_152.Sys_IdentityColumn), value, Me.dt740_152.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_152.Sys_NumDicColumn), Me.dt740_152.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt740_152.Sys_NumDicColumn), value, Me.dt740_152.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class

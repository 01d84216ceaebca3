Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_280
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_280Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property IvaDiCuiAnnoCorr() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IvaDiCuiAnnoCorrColumn), Me.dt740_280.IvaDiCuiAnnoCorrColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.IvaDiCuiAnnoCorrColumn), value, Me.dt740_280.IvaDiCuiAnnoCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IvaDiCuiAnnoCorrColumn), Me.dt740_280.IvaDiCuiAnnoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvaIntrattenimento() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IvaIntrattenimentoColumn), Me.dt740_280.IvaIntrattenimentoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.IvaIntrattenimentoColumn), value, Me.dt740_280.IvaIntrattenimentoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaIntrattenimento(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IvaIntrattenimentoColumn), Me.dt740_280.IvaIntrattenimentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltraIva() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.AltraIvaColumn), Me.dt740_280.AltraIvaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.AltraIvaColumn), value, Me.dt740_280.AltraIvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltraIva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.AltraIvaColumn), Me.dt740_280.AltraIvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F32_StudiB() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.F32_StudiBColumn), Me.dt740_280.F32_StudiBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.F32_StudiBColumn), value, Me.dt740_280.F32_StudiBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F32_StudiB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.F32_StudiBColumn), Me.dt740_280.F32_StudiBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F35_StudiC() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.F35_StudiCColumn), Me.dt740_280.F35_StudiCColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.F35_StudiCColumn), value, Me.dt740_280.F35_StudiCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F35_StudiC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.F35_StudiCColumn), Me.dt740_280.F35_StudiCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SplitPayment() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.SplitPaymentColumn), Me.dt740_280.SplitPaymentColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.SplitPaymentColumn), value, Me.dt740_280.SplitPaymentColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SplitPayment(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.SplitPaymentColumn), Me.dt740_280.SplitPaymentColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntCanoniImm_Tot() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IntCanoniImm_TotColumn), Me.dt740_280.IntCanoniImm_TotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.IntCanoniImm_TotColumn), value, Me.dt740_280.IntCanoniImm_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntCanoniImm_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IntCanoniImm_TotColumn), Me.dt740_280.IntCanoniImm_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntCanoniMat_Tot() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IntCanoniMat_TotColumn), Me.dt740_280.IntCanoniMat_TotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.IntCanoniMat_TotColumn), value, Me.dt740_280.IntCanoniMat_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntCanoniMat_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IntCanoniMat_TotColumn), Me.dt740_280.IntCanoniMat_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntCanoniImm_Ded() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IntCanoniImm_DedColumn), Me.dt740_280.IntCanoniImm_DedColumn.ColumnName, False)

            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.IntCanoniImm_DedColumn), value, Me.dt740_280.IntCanoniImm_DedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntCanoniImm_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IntCanoniImm_DedColumn), Me.dt740_280.IntCanoniImm_DedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntCanoniMat_Ded() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IntCanoniMat_DedColumn), Me.dt740_280.IntCanoniMat_DedColumn.ColumnName, False)

            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.IntCanoniMat_DedColumn), value, Me.dt740_280.IntCanoniMat_DedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntCanoniMat_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IntCanoniMat_DedColumn), Me.dt740_280.IntCanoniMat_DedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCompPosNeg() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.TotCompPosNegColumn), Me.dt740_280.TotCompPosNegColumn.ColumnName, False)

            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.TotCompPosNegColumn), value, Me.dt740_280.TotCompPosNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCompPosNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.TotCompPosNegColumn), Me.dt740_280.TotCompPosNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosZ901() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.CompPosZ901Column), Me.dt740_280.CompPosZ901Column.ColumnName, False)

            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.CompPosZ901Column), value, Me.dt740_280.CompPosZ901Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosZ901(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.CompPosZ901Column), Me.dt740_280.CompPosZ901Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosZ902() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.CompPosZ902Column), Me.dt740_280.CompPosZ902Column.ColumnName, False)

            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.CompPosZ902Column), value, Me.dt740_280.CompPosZ902Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosZ902(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.CompPosZ902Column), Me.dt740_280.CompPosZ902Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosZ903() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.CompPosZ903Column), Me.dt740_280.CompPosZ903Column.ColumnName, False)

            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.CompPosZ903Column), value, Me.dt740_280.CompPosZ903Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosZ903(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.CompPosZ903Column), Me.dt740_280.CompPosZ903Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosZ904() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.CompPosZ904Column), Me.dt740_280.CompPosZ904Column.ColumnName, False)

            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.CompPosZ904Column), value, Me.dt740_280.CompPosZ904Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPosZ904(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.CompPosZ904Column), Me.dt740_280.CompPosZ904Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property FlagCassa() As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt740_280.FlagCassaColumn), Me.dt740_280.FlagCassaColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(MyBase.Item(Me.dt740_280.FlagCassaColumn), value, Me.dt740_280.FlagCassaColumn.ColumnName)
            End Set
        End Property

        Public Property IMU_IMI_ILIA_Ded() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IMU_IMI_ILIA_DedColumn), Me.dt740_280.IMU_IMI_ILIA_DedColumn.ColumnName, False)

            End Get
            Set(value As Long)
                Me.SetField(MyBase.Item(Me.dt740_280.IMU_IMI_ILIA_DedColumn), value, Me.dt740_280.IMU_IMI_ILIA_DedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IMU_IMI_ILIA_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dt740_280.IMU_IMI_ILIA_DedColumn), Me.dt740_280.IMU_IMI_ILIA_DedColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dt740_280.Sys_NumArcColumn), Me.dt740_280.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(MyBase.Item(Me.dt740_280.Sys_NumArcColumn), value, Me.dt740_280.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(MyBase.Item(Me.dt740_280.Sys_IdentityColumn), Me.dt740_280.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(MyBase.Item(Me.dt740_280.Sys_IdentityColumn), value, Me.dt740_280.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(MyBase.Item(Me.dt740_280.Sys_NumDicColumn), Me.dt740_280.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                Me.SetField(MyBase.Item(Me.dt740_280.Sys_NumDicColumn), value, Me.dt740_280.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class

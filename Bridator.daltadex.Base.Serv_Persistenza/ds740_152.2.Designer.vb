Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_152
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_152Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_152 As _740_152DataTable

        Public Overloads ReadOnly Property DebCred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.DebCredColumn), Me.dt740_152.DebCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Credito() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.CreditoColumn), Me.dt740_152.CreditoColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.CreditoColumn), value, Me.dt740_152.CreditoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Credito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.CreditoColumn), Me.dt740_152.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property CredRimbo() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.CredRimboColumn), Me.dt740_152.CredRimboColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.CredRimboColumn), value, Me.dt740_152.CredRimboColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CredRimbo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.CredRimboColumn), Me.dt740_152.CredRimboColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property CredCompe() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.CredCompeColumn), Me.dt740_152.CredCompeColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.CredCompeColumn), value, Me.dt740_152.CredCompeColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CredCompe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.CredCompeColumn), Me.dt740_152.CredCompeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_Limite1Da() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_Limite1DaColumn), Me.dt740_152.Old_Limite1DaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.Old_Limite1DaColumn), value, Me.dt740_152.Old_Limite1DaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_Limite1Da(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_Limite1DaColumn), Me.dt740_152.Old_Limite1DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_Limite1A() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_Limite1AColumn), Me.dt740_152.Old_Limite1AColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.Old_Limite1AColumn), value, Me.dt740_152.Old_Limite1AColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_Limite1A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_Limite1AColumn), Me.dt740_152.Old_Limite1AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_Limite2Da() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_Limite2DaColumn), Me.dt740_152.Old_Limite2DaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.Old_Limite2DaColumn), value, Me.dt740_152.Old_Limite2DaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_Limite2Da(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_Limite2DaColumn), Me.dt740_152.Old_Limite2DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_Limite2A() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_Limite2AColumn), Me.dt740_152.Old_Limite2AColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.Old_Limite2AColumn), value, Me.dt740_152.Old_Limite2AColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_Limite2A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_Limite2AColumn), Me.dt740_152.Old_Limite2AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_RedIvs1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_RedIvs1Column), Me.dt740_152.Old_RedIvs1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.Old_RedIvs1Column), value, Me.dt740_152.Old_RedIvs1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_RedIvs1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_RedIvs1Column), Me.dt740_152.Old_RedIvs1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_RedIvs2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_RedIvs2Column), Me.dt740_152.Old_RedIvs2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.Old_RedIvs2Column), value, Me.dt740_152.Old_RedIvs2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_RedIvs2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_RedIvs2Column), Me.dt740_152.Old_RedIvs2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_ConC1() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_ConC1Column), Me.dt740_152.Old_ConC1Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_ConC1Column), value, Me.dt740_152.Old_ConC1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_ConC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_ConC1Column), Me.dt740_152.Old_ConC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_ConC2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_ConC2Column), Me.dt740_152.Old_ConC2Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_ConC2Column), value, Me.dt740_152.Old_ConC2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_ConC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_ConC2Column), Me.dt740_152.Old_ConC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_ConT1() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_ConT1Column), Me.dt740_152.Old_ConT1Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_ConT1Column), value, Me.dt740_152.Old_ConT1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_ConT1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_ConT1Column), Me.dt740_152.Old_ConT1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_ConT2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_ConT2Column), Me.dt740_152.Old_ConT2Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_ConT2Column), value, Me.dt740_152.Old_ConT2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_ConT2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_ConT2Column), Me.dt740_152.Old_ConT2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_PerC1() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_PerC1Column), Me.dt740_152.Old_PerC1Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_PerC1Column), value, Me.dt740_152.Old_PerC1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_PerC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_PerC1Column), Me.dt740_152.Old_PerC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_PerC2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_PerC2Column), Me.dt740_152.Old_PerC2Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_PerC2Column), value, Me.dt740_152.Old_PerC2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_PerC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_PerC2Column), Me.dt740_152.Old_PerC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_PerT1() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_PerT1Column), Me.dt740_152.Old_PerT1Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_PerT1Column), value, Me.dt740_152.Old_PerT1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_PerT1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_PerT1Column), Me.dt740_152.Old_PerT1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_PerT2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_PerT2Column), Me.dt740_152.Old_PerT2Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_PerT2Column), value, Me.dt740_152.Old_PerT2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_PerT2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_PerT2Column), Me.dt740_152.Old_PerT2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_TConIvs() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_TConIvsColumn), Me.dt740_152.Old_TConIvsColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.Old_TConIvsColumn), value, Me.dt740_152.Old_TConIvsColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_TConIvs(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.Old_TConIvsColumn), Me.dt740_152.Old_TConIvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_IRata() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_IRataColumn), Me.dt740_152.Old_IRataColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_IRataColumn), value, Me.dt740_152.Old_IRataColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_IRataColumn), Me.dt740_152.Old_IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Old_IIRata() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_IIRataColumn), Me.dt740_152.Old_IIRataColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Old_IIRataColumn), value, Me.dt740_152.Old_IIRataColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Old_IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Old_IIRataColumn), Me.dt740_152.Old_IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_Limite1Da() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_Limite1DaColumn), Me.dt740_152.New_Limite1DaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.New_Limite1DaColumn), value, Me.dt740_152.New_Limite1DaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_Limite1Da(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_Limite1DaColumn), Me.dt740_152.New_Limite1DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property New_Limite1A() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_Limite1AColumn), Me.dt740_152.New_Limite1AColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_152.New_Limite1AColumn), value, Me.dt740_152.New_Limite1AColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property New_Limite1A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_Limite1AColumn), Me.dt740_152.New_Limite1AColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

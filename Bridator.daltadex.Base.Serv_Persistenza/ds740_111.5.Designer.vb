Option Strict Off
Option Explicit On

Partial Public Class ds740_111
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _740_111Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
		

        Public Property TotReddAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.TotReddAgeZESColumn), dt740_111.TotReddAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.TotReddAgeZESColumn), value, dt740_111.TotReddAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.TotReddAgeZESColumn), dt740_111.TotReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_ReddAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N1_ReddAgeZESColumn), dt740_111.N1_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N1_ReddAgeZESColumn), value, dt740_111.N1_ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_ReddAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N1_ReddAgeZESColumn), dt740_111.N1_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_ReddAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N2_ReddAgeZESColumn), dt740_111.N2_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N2_ReddAgeZESColumn), value, dt740_111.N2_ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_ReddAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N2_ReddAgeZESColumn), dt740_111.N2_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_ReddAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N3_ReddAgeZESColumn), dt740_111.N3_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N3_ReddAgeZESColumn), value, dt740_111.N3_ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_ReddAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N3_ReddAgeZESColumn), dt740_111.N3_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_ReddAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N4_ReddAgeZESColumn), dt740_111.N4_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N4_ReddAgeZESColumn), value, dt740_111.N4_ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_ReddAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N4_ReddAgeZESColumn), dt740_111.N4_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_ReddAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N5_ReddAgeZESColumn), dt740_111.N5_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N5_ReddAgeZESColumn), value, dt740_111.N5_ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_ReddAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N5_ReddAgeZESColumn), dt740_111.N5_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_ReddAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N6_ReddAgeZESColumn), dt740_111.N6_ReddAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N6_ReddAgeZESColumn), value, dt740_111.N6_ReddAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_ReddAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N6_ReddAgeZESColumn), dt740_111.N6_ReddAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredACEInn As Long
            Get
                Return GetFieldlong(Me(dt740_111.CredACEInnColumn), dt740_111.CredACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.CredACEInnColumn), value, dt740_111.CredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.CredACEInnColumn), dt740_111.CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCredACEInn As Long
            Get
                Return GetFieldlong(Me(dt740_111.TotCredACEInnColumn), dt740_111.TotCredACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.TotCredACEInnColumn), value, dt740_111.TotCredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCredACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.TotCredACEInnColumn), dt740_111.TotCredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_CredACEInn As Long
            Get
                Return GetFieldlong(Me(dt740_111.N1_CredACEInnColumn), dt740_111.N1_CredACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N1_CredACEInnColumn), value, dt740_111.N1_CredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_CredACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N1_CredACEInnColumn), dt740_111.N1_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_CredACEInn As Long
            Get
                Return GetFieldlong(Me(dt740_111.N2_CredACEInnColumn), dt740_111.N2_CredACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N2_CredACEInnColumn), value, dt740_111.N2_CredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_CredACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N2_CredACEInnColumn), dt740_111.N2_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_CredACEInn As Long
            Get
                Return GetFieldlong(Me(dt740_111.N3_CredACEInnColumn), dt740_111.N3_CredACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N3_CredACEInnColumn), value, dt740_111.N3_CredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_CredACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N3_CredACEInnColumn), dt740_111.N3_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_CredACEInn As Long
            Get
                Return GetFieldlong(Me(dt740_111.N4_CredACEInnColumn), dt740_111.N4_CredACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N4_CredACEInnColumn), value, dt740_111.N4_CredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_CredACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N4_CredACEInnColumn), dt740_111.N4_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_CredACEInn As Long
            Get
                Return GetFieldlong(Me(dt740_111.N5_CredACEInnColumn), dt740_111.N5_CredACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N5_CredACEInnColumn), value, dt740_111.N5_CredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_CredACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N5_CredACEInnColumn), dt740_111.N5_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_CredACEInn As Long
            Get
                Return GetFieldlong(Me(dt740_111.N6_CredACEInnColumn), dt740_111.N6_CredACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N6_CredACEInnColumn), value, dt740_111.N6_CredACEInnColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_CredACEInn(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N6_CredACEInnColumn), dt740_111.N6_CredACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RecAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.RecAgeZESColumn), dt740_111.RecAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.RecAgeZESColumn), value, dt740_111.RecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RecAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.RecAgeZESColumn), dt740_111.RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRecAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.TotRecAgeZESColumn), dt740_111.TotRecAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.TotRecAgeZESColumn), value, dt740_111.TotRecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRecAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.TotRecAgeZESColumn), dt740_111.TotRecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_RecAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N1_RecAgeZESColumn), dt740_111.N1_RecAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N1_RecAgeZESColumn), value, dt740_111.N1_RecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_RecAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N1_RecAgeZESColumn), dt740_111.N1_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_RecAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N2_RecAgeZESColumn), dt740_111.N2_RecAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N2_RecAgeZESColumn), value, dt740_111.N2_RecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_RecAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N2_RecAgeZESColumn), dt740_111.N2_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_RecAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N3_RecAgeZESColumn), dt740_111.N3_RecAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N3_RecAgeZESColumn), value, dt740_111.N3_RecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_RecAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N3_RecAgeZESColumn), dt740_111.N3_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_RecAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N4_RecAgeZESColumn), dt740_111.N4_RecAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N4_RecAgeZESColumn), value, dt740_111.N4_RecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_RecAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N4_RecAgeZESColumn), dt740_111.N4_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_RecAgeZES As Long
            Get
                Return GetFieldlong(Me(dt740_111.N5_RecAgeZESColumn), dt740_111.N5_RecAgeZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_111.N5_RecAgeZESColumn), value, dt740_111.N5_RecAgeZESColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_RecAgeZES(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_111.N5_RecAgeZESColumn), dt740_111.N5_RecAgeZESColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
	
End Class

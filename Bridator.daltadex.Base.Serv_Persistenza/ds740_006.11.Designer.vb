Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Overloads Property S2c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S2c2Column), Me.dt740_006.S2c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S2c2Column), value, Me.dt740_006.S2c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S2c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S2c2Column), Me.dt740_006.S2c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S2c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S2c3Column), Me.dt740_006.S2c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S2c3Column), value, Me.dt740_006.S2c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S2c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S2c3Column), Me.dt740_006.S2c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S2c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S2c4Column), Me.dt740_006.S2c4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S2c4Column), value, Me.dt740_006.S2c4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S2c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S2c4Column), Me.dt740_006.S2c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S3c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S3c1Column), Me.dt740_006.S3c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S3c1Column), value, Me.dt740_006.S3c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S3c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S3c1Column), Me.dt740_006.S3c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S3c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S3c2Column), Me.dt740_006.S3c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S3c2Column), value, Me.dt740_006.S3c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S3c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S3c2Column), Me.dt740_006.S3c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S3c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S3c3Column), Me.dt740_006.S3c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S3c3Column), value, Me.dt740_006.S3c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S3c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S3c3Column), Me.dt740_006.S3c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S3c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S3c4Column), Me.dt740_006.S3c4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S3c4Column), value, Me.dt740_006.S3c4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S3c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S3c4Column), Me.dt740_006.S3c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S4c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S4c1Column), Me.dt740_006.S4c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S4c1Column), value, Me.dt740_006.S4c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S4c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S4c1Column), Me.dt740_006.S4c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S4c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S4c2Column), Me.dt740_006.S4c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S4c2Column), value, Me.dt740_006.S4c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S4c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S4c2Column), Me.dt740_006.S4c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S4c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S4c3Column), Me.dt740_006.S4c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S4c3Column), value, Me.dt740_006.S4c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S4c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S4c3Column), Me.dt740_006.S4c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S4c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S4c4Column), Me.dt740_006.S4c4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.S4c4Column), value, Me.dt740_006.S4c4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S4c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.S4c4Column), Me.dt740_006.S4c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumModSocAgr() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.NumModSocAgrColumn), Me.dt740_006.NumModSocAgrColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Short)(Me(Me.dt740_006.NumModSocAgrColumn), value, Me.dt740_006.NumModSocAgrColumn.ColumnName)
            End Set
        End Property

        Public Property TerrFabbr_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_006.TerrFabbr_FlagColumn), Me.dt740_006.TerrFabbr_FlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of Short)(Me(Me.dt740_006.TerrFabbr_FlagColumn), value, Me.dt740_006.TerrFabbr_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property UnicoStpRS() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_006.UnicoStpRSColumn), Me.dt740_006.UnicoStpRSColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_006.UnicoStpRSColumn), value, Me.dt740_006.UnicoStpRSColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property ImuVersata() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ImuVersataColumn), Me.dt740_006.ImuVersataColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.ImuVersataColumn), value, Me.dt740_006.ImuVersataColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ImuVersata(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ImuVersataColumn), Me.dt740_006.ImuVersataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property RisGestOperativa() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RisGestOperativaColumn), Me.dt740_006.RisGestOperativaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.RisGestOperativaColumn), value, Me.dt740_006.RisGestOperativaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property RisGestOperativa(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.RisGestOperativaColumn), Me.dt740_006.RisGestOperativaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdTrasf_TOT() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.PerdTrasf_TOTColumn), Me.dt740_006.PerdTrasf_TOTColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.PerdTrasf_TOTColumn), value, Me.dt740_006.PerdTrasf_TOTColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdTrasf_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.PerdTrasf_TOTColumn), Me.dt740_006.PerdTrasf_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdTrasf_TOTIres() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.PerdTrasf_TOTIresColumn), Me.dt740_006.PerdTrasf_TOTIresColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.PerdTrasf_TOTIresColumn), value, Me.dt740_006.PerdTrasf_TOTIresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdTrasf_TOTIres(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.PerdTrasf_TOTIresColumn), Me.dt740_006.PerdTrasf_TOTIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ProvNoCompAltro() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ProvNoCompAltroColumn), Me.dt740_006.ProvNoCompAltroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.ProvNoCompAltroColumn), value, Me.dt740_006.ProvNoCompAltroColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ProvNoCompAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ProvNoCompAltroColumn), Me.dt740_006.ProvNoCompAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ProvNoCompDaRQ() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ProvNoCompDaRQColumn), Me.dt740_006.ProvNoCompDaRQColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.ProvNoCompDaRQColumn), value, Me.dt740_006.ProvNoCompDaRQColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ProvNoCompDaRQ(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.ProvNoCompDaRQColumn), Me.dt740_006.ProvNoCompDaRQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property NumAttiDisp_1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.NumAttiDisp_1Column), Me.dt740_006.NumAttiDisp_1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.NumAttiDisp_1Column), value, Me.dt740_006.NumAttiDisp_1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property NumAttiDisp_1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.NumAttiDisp_1Column), Me.dt740_006.NumAttiDisp_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Minusvalenze_1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.Minusvalenze_1Column), Me.dt740_006.Minusvalenze_1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.Minusvalenze_1Column), value, Me.dt740_006.Minusvalenze_1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Minusvalenze_1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.Minusvalenze_1Column), Me.dt740_006.Minusvalenze_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property NumAttiDisp_2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.NumAttiDisp_2Column), Me.dt740_006.NumAttiDisp_2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.NumAttiDisp_2Column), value, Me.dt740_006.NumAttiDisp_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property NumAttiDisp_2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.NumAttiDisp_2Column), Me.dt740_006.NumAttiDisp_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Minusvalenze_2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.Minusvalenze_2Column), Me.dt740_006.Minusvalenze_2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_006.Minusvalenze_2Column), value, Me.dt740_006.Minusvalenze_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Minusvalenze_2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_006.Minusvalenze_2Column), Me.dt740_006.Minusvalenze_2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

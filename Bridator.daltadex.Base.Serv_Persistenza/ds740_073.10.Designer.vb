Option Strict Off
Option Explicit On

Partial Public Class ds740_073
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_073Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property N5_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_UtiCreLimColumn), Me.dt740_073.N5_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_EccImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_EccImpColumn), Me.dt740_073.N5_EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_EccImpColumn), value, Me.dt740_073.N5_EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_EccImpColumn), Me.dt740_073.N5_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_AccVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_AccVersColumn), Me.dt740_073.N5_AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_AccVersColumn), value, Me.dt740_073.N5_AccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_AccVersColumn), Me.dt740_073.N5_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoImp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoImp_IresColumn), Me.dt740_073.N5_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_QuoImp_IresColumn), value, Me.dt740_073.N5_QuoImp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoImp_IresColumn), Me.dt740_073.N5_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoMin() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoMinColumn), Me.dt740_073.N5_QuoMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_QuoMinColumn), value, Me.dt740_073.N5_QuoMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoMinColumn), Me.dt740_073.N5_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoMin_IresColumn), Me.dt740_073.N5_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_QuoMin_IresColumn), value, Me.dt740_073.N5_QuoMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoMin_IresColumn), Me.dt740_073.N5_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_DiCuiNoUti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_DiCuiNoUtiColumn), Me.dt740_073.N5_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_DiCuiNoUtiColumn), value, Me.dt740_073.N5_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_DiCuiNoUtiColumn), Me.dt740_073.N5_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_ACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_ACEColumn), Me.dt740_073.N5_ACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_ACEColumn), value, Me.dt740_073.N5_ACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_ACEColumn), Me.dt740_073.N5_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_ImpContrEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_ImpContrEstColumn), Me.dt740_073.N5_ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_ImpContrEstColumn), value, Me.dt740_073.N5_ImpContrEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_ImpContrEstColumn), Me.dt740_073.N5_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoRedImpSostCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoRedImpSostCPBColumn), Me.dt740_073.N5_QuoRedImpSostCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_QuoRedImpSostCPBColumn), value, Me.dt740_073.N5_QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_QuoRedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoRedImpSostCPBColumn), Me.dt740_073.N5_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoImpSostCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoImpSostCPBColumn), Me.dt740_073.N5_QuoImpSostCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_QuoImpSostCPBColumn), value, Me.dt740_073.N5_QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_QuoImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoImpSostCPBColumn), Me.dt740_073.N5_QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoRedEffettCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoRedEffettCPBColumn), Me.dt740_073.N5_QuoRedEffettCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_QuoRedEffettCPBColumn), value, Me.dt740_073.N5_QuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_QuoRedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoRedEffettCPBColumn), Me.dt740_073.N5_QuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoSogliaCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoSogliaCPBColumn), Me.dt740_073.N5_QuoSogliaCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_QuoSogliaCPBColumn), value, Me.dt740_073.N5_QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_QuoSogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_QuoSogliaCPBColumn), Me.dt740_073.N5_QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoMaggAccCPB() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_073.N5_QuoMaggAccCPBColumn), Me.dt740_073.N5_QuoMaggAccCPBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_073.N5_QuoMaggAccCPBColumn), value, Me.dt740_073.N5_QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_073.N5_QuoMaggAccCPBColumn), Me.dt740_073.N5_QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_RedEffettCPB_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_RedEffettCPB_IresColumn), Me.dt740_073.N5_RedEffettCPB_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_073.N5_RedEffettCPB_IresColumn), value, Me.dt740_073.N5_RedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_RedEffettCPB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N5_RedEffettCPB_IresColumn), Me.dt740_073.N5_RedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N6_CodAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_CodAnaColumn), Me.dt740_073.N6_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_CodAnaColumn), value, Me.dt740_073.N6_CodAnaColumn.ColumnName)
            End Set
        End Property
        Public Property N6_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_DatVarAnaColumn), Me.dt740_073.N6_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_DatVarAnaColumn), value, Me.dt740_073.N6_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        Public Property N6_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_OraVarAnaColumn), Me.dt740_073.N6_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_OraVarAnaColumn), value, Me.dt740_073.N6_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        Public Property N6_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_DatVarCarColumn), Me.dt740_073.N6_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_DatVarCarColumn), value, Me.dt740_073.N6_DatVarCarColumn.ColumnName)
            End Set
        End Property
        Public Property N6_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_OraVarCarColumn), Me.dt740_073.N6_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_OraVarCarColumn), value, Me.dt740_073.N6_OraVarCarColumn.ColumnName)
            End Set
        End Property
        Public Property N6_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_CodFisColumn), Me.dt740_073.N6_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_CodFisColumn), value, Me.dt740_073.N6_CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property N6_Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_CognomeColumn), Me.dt740_073.N6_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_CognomeColumn), value, Me.dt740_073.N6_CognomeColumn.ColumnName)
            End Set
        End Property
        Public Property N6_Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_NomeColumn), Me.dt740_073.N6_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_NomeColumn), value, Me.dt740_073.N6_NomeColumn.ColumnName)
            End Set
        End Property
        Public Property N6_Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_TelefonoColumn), Me.dt740_073.N6_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_TelefonoColumn), value, Me.dt740_073.N6_TelefonoColumn.ColumnName)
            End Set
        End Property
        Public Property N6_CodComN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_CodComNColumn), Me.dt740_073.N6_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_CodComNColumn), value, Me.dt740_073.N6_CodComNColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_ComNasColumn), Me.dt740_073.N6_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_ComNasColumn), value, Me.dt740_073.N6_ComNasColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N6_ProNasColumn), Me.dt740_073.N6_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_073.N6_ProNasColumn), value, Me.dt740_073.N6_ProNasColumn.ColumnName)
            End Set
        End Property

    End Class


End Class

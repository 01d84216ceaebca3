Partial Public Class ds740_111
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_111Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property N5_QuoCre(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_QuoCreColumn), dt740_111.N5_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_UtiCreLim() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_UtiCreLimColumn), dt740_111.N5_UtiCreLimColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_111.N5_UtiCreLimColumn), value, dt740_111.N5_UtiCreLimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_UtiCreLim(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_UtiCreLimColumn), dt740_111.N5_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_EccImp() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_EccImpColumn), dt740_111.N5_EccImpColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_111.N5_EccImpColumn), value, dt740_111.N5_EccImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_EccImp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_EccImpColumn), dt740_111.N5_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_AccVers() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_AccVersColumn), dt740_111.N5_AccVersColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_111.N5_AccVersColumn), value, dt740_111.N5_AccVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_AccVers(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_AccVersColumn), dt740_111.N5_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoImp_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_QuoImp_IresColumn), dt740_111.N5_QuoImp_IresColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_111.N5_QuoImp_IresColumn), value, dt740_111.N5_QuoImp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoImp_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_QuoImp_IresColumn), dt740_111.N5_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoMin() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_QuoMinColumn), dt740_111.N5_QuoMinColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_111.N5_QuoMinColumn), value, dt740_111.N5_QuoMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoMin(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_QuoMinColumn), dt740_111.N5_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_QuoMin_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_QuoMin_IresColumn), dt740_111.N5_QuoMin_IresColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_111.N5_QuoMin_IresColumn), value, dt740_111.N5_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_QuoMin_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_QuoMin_IresColumn), dt740_111.N5_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_DiCuiNoUti() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_DiCuiNoUtiColumn), dt740_111.N5_DiCuiNoUtiColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_111.N5_DiCuiNoUtiColumn), value, dt740_111.N5_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_DiCuiNoUti(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_DiCuiNoUtiColumn), dt740_111.N5_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_ACE() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_ACEColumn), dt740_111.N5_ACEColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_111.N5_ACEColumn), value, dt740_111.N5_ACEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_ACE(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_ACEColumn), dt740_111.N5_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_ImpContrEst() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_ImpContrEstColumn), dt740_111.N5_ImpContrEstColumn.ColumnName)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_111.N5_ImpContrEstColumn), value, dt740_111.N5_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_ImpContrEst(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.N5_ImpContrEstColumn), dt740_111.N5_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N6_CodAna() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_CodAnaColumn), dt740_111.N6_CodAnaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_CodAnaColumn), value, dt740_111.N6_CodAnaColumn.ColumnName)
            End Set
        End Property
        Public Property N6_DatVarAna() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_DatVarAnaColumn), dt740_111.N6_DatVarAnaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_DatVarAnaColumn), value, dt740_111.N6_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        Public Property N6_OraVarAna() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_OraVarAnaColumn), dt740_111.N6_OraVarAnaColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_OraVarAnaColumn), value, dt740_111.N6_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        Public Property N6_DatVarCar() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_DatVarCarColumn), dt740_111.N6_DatVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_DatVarCarColumn), value, dt740_111.N6_DatVarCarColumn.ColumnName)
            End Set
        End Property
        Public Property N6_OraVarCar() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_OraVarCarColumn), dt740_111.N6_OraVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_OraVarCarColumn), value, dt740_111.N6_OraVarCarColumn.ColumnName)
            End Set
        End Property
        Public Property N6_CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_CodFisColumn), dt740_111.N6_CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_CodFisColumn), value, dt740_111.N6_CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property N6_Cognome() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_CognomeColumn), dt740_111.N6_CognomeColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_CognomeColumn), value, dt740_111.N6_CognomeColumn.ColumnName)
            End Set
        End Property
        Public Property N6_Nome() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_NomeColumn), dt740_111.N6_NomeColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_NomeColumn), value, dt740_111.N6_NomeColumn.ColumnName)
            End Set
        End Property
        Public Property N6_Telefono() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_TelefonoColumn), dt740_111.N6_TelefonoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_TelefonoColumn), value, dt740_111.N6_TelefonoColumn.ColumnName)
            End Set
        End Property
        Public Property N6_CodComN() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_CodComNColumn), dt740_111.N6_CodComNColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_CodComNColumn), value, dt740_111.N6_CodComNColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ComNas() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_ComNasColumn), dt740_111.N6_ComNasColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_ComNasColumn), value, dt740_111.N6_ComNasColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ProNas() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_ProNasColumn), dt740_111.N6_ProNasColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_ProNasColumn), value, dt740_111.N6_ProNasColumn.ColumnName)
            End Set
        End Property
        Public Property N6_DatNas() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_DatNasColumn), dt740_111.N6_DatNasColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_DatNasColumn), value, dt740_111.N6_DatNasColumn.ColumnName)
            End Set
        End Property
        Public Property N6_Sesso() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_SessoColumn), dt740_111.N6_SessoColumn.ColumnName)
            End Get
            Set(value As String)
                If Not String.IsNullOrEmpty(value) AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N6_Sesso della tabella 740_111", value.ToString))
                Else
                    SetField(Me(Me.dt740_111.N6_SessoColumn), value, dt740_111.N6_SessoColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property N6_CodComR() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_CodComRColumn), dt740_111.N6_CodComRColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_CodComRColumn), value, dt740_111.N6_CodComRColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ComRes() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_ComResColumn), dt740_111.N6_ComResColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_ComResColumn), value, dt740_111.N6_ComResColumn.ColumnName)
            End Set
        End Property
        Public Property N6_ProRes() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_ProResColumn), dt740_111.N6_ProResColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_ProResColumn), value, dt740_111.N6_ProResColumn.ColumnName)
            End Set
        End Property
        Public Property N6_IndRes() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_IndResColumn), dt740_111.N6_IndResColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_IndResColumn), value, dt740_111.N6_IndResColumn.ColumnName)
            End Set
        End Property
        Public Property N6_CapRes() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_CapResColumn), dt740_111.N6_CapResColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_CapResColumn), value, dt740_111.N6_CapResColumn.ColumnName)
            End Set
        End Property
        Public Property N6_CodComD() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.N6_CodComDColumn), dt740_111.N6_CodComDColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_111.N6_CodComDColumn), value, dt740_111.N6_CodComDColumn.ColumnName)
            End Set
        End Property
    End Class

End Class

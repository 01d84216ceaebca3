Option Strict Off
Option Explicit On

Partial Public Class ds740_059
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_059Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase


        Public Property N2_QuoMin() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_QuoMinColumn), dt740_059.N2_QuoMinColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_059.N2_QuoMinColumn), value, dt740_059.N2_QuoMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_QuoMin(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_QuoMinColumn), dt740_059.N2_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_QuoMin_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_QuoMin_IresColumn), dt740_059.N2_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_059.N2_QuoMin_IresColumn), value, dt740_059.N2_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_QuoMin_Ires(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_QuoMin_IresColumn), dt740_059.N2_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_DiCuiNoUti() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_DiCuiNoUtiColumn), dt740_059.N2_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_059.N2_DiCuiNoUtiColumn), value, dt740_059.N2_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_DiCuiNoUti(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_DiCuiNoUtiColumn), dt740_059.N2_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_ACE() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_ACEColumn), dt740_059.N2_ACEColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_059.N2_ACEColumn), value, dt740_059.N2_ACEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_ACE(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_ACEColumn), dt740_059.N2_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_ImpContrEst() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_ImpContrEstColumn), dt740_059.N2_ImpContrEstColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt740_059.N2_ImpContrEstColumn), value, dt740_059.N2_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_ImpContrEst(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_059.N2_ImpContrEstColumn), dt740_059.N2_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_CodAna() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_CodAnaColumn), dt740_059.N3_CodAnaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_CodAnaColumn), value, dt740_059.N3_CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N3_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_DatVarAnaColumn), dt740_059.N3_DatVarAnaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_DatVarAnaColumn), value, dt740_059.N3_DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N3_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_OraVarAnaColumn), dt740_059.N3_OraVarAnaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_OraVarAnaColumn), value, dt740_059.N3_OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N3_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_DatVarCarColumn), dt740_059.N3_DatVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_DatVarCarColumn), value, dt740_059.N3_DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N3_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_OraVarCarColumn), dt740_059.N3_OraVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_OraVarCarColumn), value, dt740_059.N3_OraVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N3_CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_CodFisColumn), dt740_059.N3_CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_CodFisColumn), value, dt740_059.N3_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property N3_Cognome() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_CognomeColumn), dt740_059.N3_CognomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_CognomeColumn), value, dt740_059.N3_CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property N3_Nome() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_NomeColumn), dt740_059.N3_NomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_NomeColumn), value, dt740_059.N3_NomeColumn.ColumnName)
            End Set
        End Property

        Public Property N3_Telefono() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_TelefonoColumn), dt740_059.N3_TelefonoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_TelefonoColumn), value, dt740_059.N3_TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property N3_CodComN() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_CodComNColumn), dt740_059.N3_CodComNColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_CodComNColumn), value, dt740_059.N3_CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ComNas() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_ComNasColumn), dt740_059.N3_ComNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_ComNasColumn), value, dt740_059.N3_ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ProNas() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_ProNasColumn), dt740_059.N3_ProNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_ProNasColumn), value, dt740_059.N3_ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property N3_DatNas() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_DatNasColumn), dt740_059.N3_DatNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_DatNasColumn), value, dt740_059.N3_DatNasColumn.ColumnName)
            End Set
        End Property

        Public Property N3_Sesso() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_SessoColumn), dt740_059.N3_SessoColumn.ColumnName)
            End Get
            Set(value As String)
                If Not (String.IsNullOrEmpty(value) OrElse Array.IndexOf(" |M|F".Split("|"c), value) >= 0) Then
                    [MsgBox](String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N3_Sesso della tabella 740_059", value.ToString()))
                Else
                    Me.SetField(Me(dt740_059.N3_SessoColumn), value, dt740_059.N3_SessoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property N3_CodComR() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_CodComRColumn), dt740_059.N3_CodComRColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_CodComRColumn), value, dt740_059.N3_CodComRColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ComRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_ComResColumn), dt740_059.N3_ComResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_ComResColumn), value, dt740_059.N3_ComResColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ProRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_ProResColumn), dt740_059.N3_ProResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_ProResColumn), value, dt740_059.N3_ProResColumn.ColumnName)
            End Set
        End Property

        Public Property N3_IndRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_IndResColumn), dt740_059.N3_IndResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_IndResColumn), value, dt740_059.N3_IndResColumn.ColumnName)
            End Set
        End Property

        Public Property N3_CapRes() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_CapResColumn), dt740_059.N3_CapResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_CapResColumn), value, dt740_059.N3_CapResColumn.ColumnName)
            End Set
        End Property

        Public Property N3_CodComD() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_CodComDColumn), dt740_059.N3_CodComDColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_CodComDColumn), value, dt740_059.N3_CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ComDom() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_ComDomColumn), dt740_059.N3_ComDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_ComDomColumn), value, dt740_059.N3_ComDomColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ProDom() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_ProDomColumn), dt740_059.N3_ProDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_ProDomColumn), value, dt740_059.N3_ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property N3_IndDom() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_IndDomColumn), dt740_059.N3_IndDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_IndDomColumn), value, dt740_059.N3_IndDomColumn.ColumnName)
            End Set
        End Property

        Public Property N3_CapDom() As String
            Get
                Return Me.GetFieldString(Me(dt740_059.N3_CapDomColumn), dt740_059.N3_CapDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(dt740_059.N3_CapDomColumn), value, dt740_059.N3_CapDomColumn.ColumnName)
            End Set
        End Property

        Public Property N3_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_059.N3_QuotaColumn), dt740_059.N3_QuotaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_059.N3_QuotaColumn), value, dt740_059.N3_QuotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_Quota(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_059.N3_QuotaColumn), dt740_059.N3_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_QuotaPer() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_059.N3_QuotaPerColumn), dt740_059.N3_QuotaPerColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(dt740_059.N3_QuotaPerColumn), value, dt740_059.N3_QuotaPerColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_QuotaPer(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_059.N3_QuotaPerColumn), dt740_059.N3_QuotaPerColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

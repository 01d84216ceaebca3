Option Strict Off
Option Explicit On

Partial Public Class ds740_045
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_045Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property TotImpContrEst As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotImpContrEstColumn), Me.dt740_045.TotImpContrEstColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_045.TotImpContrEstColumn), value, Me.dt740_045.TotImpContrEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpContrEst(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotImpContrEstColumn), Me.dt740_045.TotImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotQuoRedImpSostCPB As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotQuoRedImpSostCPBColumn), Me.dt740_045.TotQuoRedImpSostCPBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_045.TotQuoRedImpSostCPBColumn), value, Me.dt740_045.TotQuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoRedImpSostCPB(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotQuoRedImpSostCPBColumn), Me.dt740_045.TotQuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotQuoImpSostCPB As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotQuoImpSostCPBColumn), Me.dt740_045.TotQuoImpSostCPBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_045.TotQuoImpSostCPBColumn), value, Me.dt740_045.TotQuoImpSostCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoImpSostCPB(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotQuoImpSostCPBColumn), Me.dt740_045.TotQuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotQuoRedEffettCPB As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotQuoRedEffettCPBColumn), Me.dt740_045.TotQuoRedEffettCPBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_045.TotQuoRedEffettCPBColumn), value, Me.dt740_045.TotQuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoRedEffettCPB(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotQuoRedEffettCPBColumn), Me.dt740_045.TotQuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotQuoSogliaCPB As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotQuoSogliaCPBColumn), Me.dt740_045.TotQuoSogliaCPBColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_045.TotQuoSogliaCPBColumn), value, Me.dt740_045.TotQuoSogliaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoSogliaCPB(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotQuoSogliaCPBColumn), Me.dt740_045.TotQuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotQuoMaggAccCPB As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_045.TotQuoMaggAccCPBColumn), Me.dt740_045.TotQuoMaggAccCPBColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_045.TotQuoMaggAccCPBColumn), value, Me.dt740_045.TotQuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoMaggAccCPB(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_045.TotQuoMaggAccCPBColumn), Me.dt740_045.TotQuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRedEffettCPB_Ires As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotRedEffettCPB_IresColumn), Me.dt740_045.TotRedEffettCPB_IresColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_045.TotRedEffettCPB_IresColumn), value, Me.dt740_045.TotRedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedEffettCPB_Ires(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_045.TotRedEffettCPB_IresColumn), Me.dt740_045.TotRedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_CodAna As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_CodAnaColumn), Me.dt740_045.N1_CodAnaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_CodAnaColumn), value, Me.dt740_045.N1_CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N1_DatVarAna As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_DatVarAnaColumn), Me.dt740_045.N1_DatVarAnaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_DatVarAnaColumn), value, Me.dt740_045.N1_DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N1_OraVarAna As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_OraVarAnaColumn), Me.dt740_045.N1_OraVarAnaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_OraVarAnaColumn), value, Me.dt740_045.N1_OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N1_DatVarCar As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_DatVarCarColumn), Me.dt740_045.N1_DatVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_DatVarCarColumn), value, Me.dt740_045.N1_DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N1_OraVarCar As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_OraVarCarColumn), Me.dt740_045.N1_OraVarCarColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_OraVarCarColumn), value, Me.dt740_045.N1_OraVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N1_CodFis As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_CodFisColumn), Me.dt740_045.N1_CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_CodFisColumn), value, Me.dt740_045.N1_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property N1_Cognome As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_CognomeColumn), Me.dt740_045.N1_CognomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_CognomeColumn), value, Me.dt740_045.N1_CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property N1_Nome As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_NomeColumn), Me.dt740_045.N1_NomeColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_NomeColumn), value, Me.dt740_045.N1_NomeColumn.ColumnName)
            End Set
        End Property

        Public Property N1_Telefono As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_TelefonoColumn), Me.dt740_045.N1_TelefonoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_TelefonoColumn), value, Me.dt740_045.N1_TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property N1_CodComN As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_CodComNColumn), Me.dt740_045.N1_CodComNColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_CodComNColumn), value, Me.dt740_045.N1_CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ComNas As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_ComNasColumn), Me.dt740_045.N1_ComNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_ComNasColumn), value, Me.dt740_045.N1_ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ProNas As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_ProNasColumn), Me.dt740_045.N1_ProNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_ProNasColumn), value, Me.dt740_045.N1_ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property N1_DatNas As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_DatNasColumn), Me.dt740_045.N1_DatNasColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_DatNasColumn), value, Me.dt740_045.N1_DatNasColumn.ColumnName)
            End Set
        End Property

        Public Property N1_Sesso As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_SessoColumn), Me.dt740_045.N1_SessoColumn.ColumnName)
            End Get
            Set(value As String)
                If (value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N1_Sesso della tabella 740_045", value))
                    Return
                End If
                Me.SetField(Of String)(Me(Me.dt740_045.N1_SessoColumn), value, Me.dt740_045.N1_SessoColumn.ColumnName)
            End Set
        End Property

        Public Property N1_CodComR As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_CodComRColumn), Me.dt740_045.N1_CodComRColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_CodComRColumn), value, Me.dt740_045.N1_CodComRColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ComRes As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_ComResColumn), Me.dt740_045.N1_ComResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_ComResColumn), value, Me.dt740_045.N1_ComResColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ProRes As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_ProResColumn), Me.dt740_045.N1_ProResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_ProResColumn), value, Me.dt740_045.N1_ProResColumn.ColumnName)
            End Set
        End Property

        Public Property N1_IndRes As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_IndResColumn), Me.dt740_045.N1_IndResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_IndResColumn), value, Me.dt740_045.N1_IndResColumn.ColumnName)
            End Set
        End Property

        Public Property N1_CapRes As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_CapResColumn), Me.dt740_045.N1_CapResColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_CapResColumn), value, Me.dt740_045.N1_CapResColumn.ColumnName)
            End Set
        End Property

        Public Property N1_CodComD As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_CodComDColumn), Me.dt740_045.N1_CodComDColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_CodComDColumn), value, Me.dt740_045.N1_CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ComDom As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_ComDomColumn), Me.dt740_045.N1_ComDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_ComDomColumn), value, Me.dt740_045.N1_ComDomColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ProDom As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_ProDomColumn), Me.dt740_045.N1_ProDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_ProDomColumn), value, Me.dt740_045.N1_ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property N1_IndDom As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_IndDomColumn), Me.dt740_045.N1_IndDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_IndDomColumn), value, Me.dt740_045.N1_IndDomColumn.ColumnName)
            End Set
        End Property

        Public Property N1_CapDom As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_045.N1_CapDomColumn), Me.dt740_045.N1_CapDomColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dt740_045.N1_CapDomColumn), value, Me.dt740_045.N1_CapDomColumn.ColumnName)
            End Set
        End Property
    End Class

End Class

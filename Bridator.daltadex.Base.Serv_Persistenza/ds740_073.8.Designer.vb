Partial Public Class ds740_073
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_073Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property N3_ImpContrEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_ImpContrEstColumn), Me.dt740_073.N3_ImpContrEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N3_ImpContrEstColumn), value, Me.dt740_073.N3_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N3_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_073.N3_ImpContrEstColumn), Me.dt740_073.N3_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N3_QuoRedImpSostCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_QuoRedImpSostCPBColumn), Me.dt740_073.N3_QuoRedImpSostCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N3_QuoRedImpSostCPBColumn), value, Me.dt740_073.N3_QuoRedImpSostCPBColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N3_QuoRedImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_073.N3_QuoRedImpSostCPBColumn), Me.dt740_073.N3_QuoRedImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N3_QuoImpSostCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_QuoImpSostCPBColumn), Me.dt740_073.N3_QuoImpSostCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N3_QuoImpSostCPBColumn), value, Me.dt740_073.N3_QuoImpSostCPBColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N3_QuoImpSostCPB(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_073.N3_QuoImpSostCPBColumn), Me.dt740_073.N3_QuoImpSostCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N3_QuoRedEffettCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_QuoRedEffettCPBColumn), Me.dt740_073.N3_QuoRedEffettCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N3_QuoRedEffettCPBColumn), value, Me.dt740_073.N3_QuoRedEffettCPBColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N3_QuoRedEffettCPB(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_073.N3_QuoRedEffettCPBColumn), Me.dt740_073.N3_QuoRedEffettCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N3_QuoSogliaCPB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_QuoSogliaCPBColumn), Me.dt740_073.N3_QuoSogliaCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N3_QuoSogliaCPBColumn), value, Me.dt740_073.N3_QuoSogliaCPBColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N3_QuoSogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_073.N3_QuoSogliaCPBColumn), Me.dt740_073.N3_QuoSogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N3_QuoMaggAccCPB() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_073.N3_QuoMaggAccCPBColumn), Me.dt740_073.N3_QuoMaggAccCPBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_073.N3_QuoMaggAccCPBColumn), value, Me.dt740_073.N3_QuoMaggAccCPBColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N3_QuoMaggAccCPB(ByVal bolNegative As Boolean) As Decimal
            Get
            Return Me.GetFieldDec(Me(Me.dt740_073.N3_QuoMaggAccCPBColumn), Me.dt740_073.N3_QuoMaggAccCPBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property N3_RedEffettCPB_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_073.N3_RedEffettCPB_IresColumn), Me.dt740_073.N3_RedEffettCPB_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_073.N3_RedEffettCPB_IresColumn), value, Me.dt740_073.N3_RedEffettCPB_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property N3_RedEffettCPB_Ires(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_073.N3_RedEffettCPB_IresColumn), Me.dt740_073.N3_RedEffettCPB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_CodAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_CodAnaColumn), Me.dt740_073.N4_CodAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_CodAnaColumn), value, Me.dt740_073.N4_CodAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_DatVarAnaColumn), Me.dt740_073.N4_DatVarAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_DatVarAnaColumn), value, Me.dt740_073.N4_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_OraVarAnaColumn), Me.dt740_073.N4_OraVarAnaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_OraVarAnaColumn), value, Me.dt740_073.N4_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_DatVarCarColumn), Me.dt740_073.N4_DatVarCarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_DatVarCarColumn), value, Me.dt740_073.N4_DatVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_OraVarCarColumn), Me.dt740_073.N4_OraVarCarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_OraVarCarColumn), value, Me.dt740_073.N4_OraVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_CodFisColumn), Me.dt740_073.N4_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_CodFisColumn), value, Me.dt740_073.N4_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_CognomeColumn), Me.dt740_073.N4_CognomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_CognomeColumn), value, Me.dt740_073.N4_CognomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_NomeColumn), Me.dt740_073.N4_NomeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_NomeColumn), value, Me.dt740_073.N4_NomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_TelefonoColumn), Me.dt740_073.N4_TelefonoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_TelefonoColumn), value, Me.dt740_073.N4_TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CodComN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_CodComNColumn), Me.dt740_073.N4_CodComNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_CodComNColumn), value, Me.dt740_073.N4_CodComNColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_ComNasColumn), Me.dt740_073.N4_ComNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_ComNasColumn), value, Me.dt740_073.N4_ComNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_ProNasColumn), Me.dt740_073.N4_ProNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_ProNasColumn), value, Me.dt740_073.N4_ProNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_DatNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_DatNasColumn), Me.dt740_073.N4_DatNasColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_DatNasColumn), value, Me.dt740_073.N4_DatNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Sesso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_SessoColumn), Me.dt740_073.N4_SessoColumn.ColumnName)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N4_Sesso della tabella 740_073", value.ToString))
                Else
                    Me.SetField(Of String)(Me(Me.dt740_073.N4_SessoColumn), value, Me.dt740_073.N4_SessoColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property N4_CodComR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_CodComRColumn), Me.dt740_073.N4_CodComRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_CodComRColumn), value, Me.dt740_073.N4_CodComRColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ComRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_ComResColumn), Me.dt740_073.N4_ComResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_ComResColumn), value, Me.dt740_073.N4_ComResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ProRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_ProResColumn), Me.dt740_073.N4_ProResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_ProResColumn), value, Me.dt740_073.N4_ProResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_IndRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_IndResColumn), Me.dt740_073.N4_IndResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_IndResColumn), value, Me.dt740_073.N4_IndResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CapRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_CapResColumn), Me.dt740_073.N4_CapResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_CapResColumn), value, Me.dt740_073.N4_CapResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CodComD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_CodComDColumn), Me.dt740_073.N4_CodComDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_CodComDColumn), value, Me.dt740_073.N4_CodComDColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ComDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_ComDomColumn), Me.dt740_073.N4_ComDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_ComDomColumn), value, Me.dt740_073.N4_ComDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ProDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_ProDomColumn), Me.dt740_073.N4_ProDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_ProDomColumn), value, Me.dt740_073.N4_ProDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_IndDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_IndDomColumn), Me.dt740_073.N4_IndDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_IndDomColumn), value, Me.dt740_073.N4_IndDomColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CapDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_073.N4_CapDomColumn), Me.dt740_073.N4_CapDomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_073.N4_CapDomColumn), value, Me.dt740_073.N4_CapDomColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On


Partial Public Class ds740_111
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_111Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_111 As _740_111DataTable
        
        Public ReadOnly Property TotReddEseZFU(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotReddEseZFUColumn), dt740_111.TotReddEseZFUColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotQuoRit As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoRitColumn), dt740_111.TotQuoRitColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotQuoRitColumn), value, dt740_111.TotQuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoRit(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoRitColumn), dt740_111.TotQuoRitColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotQuoCre As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoCreColumn), dt740_111.TotQuoCreColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotQuoCreColumn), value, dt740_111.TotQuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoCre(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoCreColumn), dt740_111.TotQuoCreColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property UtiCreLim As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.UtiCreLimColumn), dt740_111.UtiCreLimColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.UtiCreLimColumn), value, dt740_111.UtiCreLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiCreLim(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.UtiCreLimColumn), dt740_111.UtiCreLimColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotEccImp As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotEccImpColumn), dt740_111.TotEccImpColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotEccImpColumn), value, dt740_111.TotEccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotEccImp(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotEccImpColumn), dt740_111.TotEccImpColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotAccVers As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotAccVersColumn), dt740_111.TotAccVersColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotAccVersColumn), value, dt740_111.TotAccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAccVers(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotAccVersColumn), dt740_111.TotAccVersColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotQuoImp_Ires As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoImp_IresColumn), dt740_111.TotQuoImp_IresColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotQuoImp_IresColumn), value, dt740_111.TotQuoImp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoImp_Ires(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoImp_IresColumn), dt740_111.TotQuoImp_IresColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotQuoMin As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoMinColumn), dt740_111.TotQuoMinColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotQuoMinColumn), value, dt740_111.TotQuoMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoMin(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoMinColumn), dt740_111.TotQuoMinColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotQuoMin_Ires As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoMin_IresColumn), dt740_111.TotQuoMin_IresColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotQuoMin_IresColumn), value, dt740_111.TotQuoMin_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotQuoMin_Ires(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotQuoMin_IresColumn), dt740_111.TotQuoMin_IresColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotDiCuiNoUti As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotDiCuiNoUtiColumn), dt740_111.TotDiCuiNoUtiColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotDiCuiNoUtiColumn), value, dt740_111.TotDiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDiCuiNoUti(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotDiCuiNoUtiColumn), dt740_111.TotDiCuiNoUtiColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotACE As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotACEColumn), dt740_111.TotACEColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotACEColumn), value, dt740_111.TotACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotACE(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotACEColumn), dt740_111.TotACEColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property TotImpContrEst As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotImpContrEstColumn), dt740_111.TotImpContrEstColumn.ColumnName, false),Long)
            End Get
            Set
                Me.SetField(Me(dt740_111.TotImpContrEstColumn), value, dt740_111.TotImpContrEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotImpContrEst(bolNegative As Boolean) As Long
            Get
                Return CType(Me.GetFieldlong(Me(dt740_111.TotImpContrEstColumn), dt740_111.TotImpContrEstColumn.ColumnName, bolNegative),Long)
            End Get
        End Property
        
        Public Property N1_CodAna As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_CodAnaColumn), dt740_111.N1_CodAnaColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_CodAnaColumn), value, dt740_111.N1_CodAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_DatVarAna As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_DatVarAnaColumn), dt740_111.N1_DatVarAnaColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_DatVarAnaColumn), value, dt740_111.N1_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_OraVarAna As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_OraVarAnaColumn), dt740_111.N1_OraVarAnaColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_OraVarAnaColumn), value, dt740_111.N1_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_DatVarCar As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_DatVarCarColumn), dt740_111.N1_DatVarCarColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_DatVarCarColumn), value, dt740_111.N1_DatVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_OraVarCar As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_OraVarCarColumn), dt740_111.N1_OraVarCarColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_OraVarCarColumn), value, dt740_111.N1_OraVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_CodFis As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_CodFisColumn), dt740_111.N1_CodFisColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_CodFisColumn), value, dt740_111.N1_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_Cognome As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_CognomeColumn), dt740_111.N1_CognomeColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_CognomeColumn), value, dt740_111.N1_CognomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_Nome As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_NomeColumn), dt740_111.N1_NomeColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_NomeColumn), value, dt740_111.N1_NomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_Telefono As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_TelefonoColumn), dt740_111.N1_TelefonoColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_TelefonoColumn), value, dt740_111.N1_TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_CodComN As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_CodComNColumn), dt740_111.N1_CodComNColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_CodComNColumn), value, dt740_111.N1_CodComNColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_ComNas As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_ComNasColumn), dt740_111.N1_ComNasColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_ComNasColumn), value, dt740_111.N1_ComNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_ProNas As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_ProNasColumn), dt740_111.N1_ProNasColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_ProNasColumn), value, dt740_111.N1_ProNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_DatNas As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_DatNasColumn), dt740_111.N1_DatNasColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_DatNasColumn), value, dt740_111.N1_DatNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_Sesso As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_SessoColumn), dt740_111.N1_SessoColumn.ColumnName),String)
            End Get
            Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N1_Sesso della tabella 740_111", value.ToString))
                    Return
                End If
                Me.SetField(Me(dt740_111.N1_SessoColumn), value, dt740_111.N1_SessoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_CodComR As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_CodComRColumn), dt740_111.N1_CodComRColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_CodComRColumn), value, dt740_111.N1_CodComRColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_ComRes As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_ComResColumn), dt740_111.N1_ComResColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_ComResColumn), value, dt740_111.N1_ComResColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1_ProRes As String
            Get
                Return CType(Me.GetFieldString(Me(dt740_111.N1_ProResColumn), dt740_111.N1_ProResColumn.ColumnName),String)
            End Get
            Set
                Me.SetField(Me(dt740_111.N1_ProResColumn), value, dt740_111.N1_ProResColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Dominio
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Utility

Partial Public Class ds740_059
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_059Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N3_GGPer() As Short
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_GGPerColumn)
                Return (MyBase.GetFieldShort(mObj, Me.dt740_059.N3_GGPerColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_GGPerColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_GGPerColumn.ColumnName)
            End Set
        End Property
        
        Public Property N3_QuoImp() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoImpColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoImpColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoImpColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_QuoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoImpColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoImpColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_ReddEseZFU() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_ReddEseZFUColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_ReddEseZFUColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_ReddEseZFUColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_ReddEseZFUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_ReddEseZFUColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_ReddEseZFUColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_QuoRit() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoRitColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoRitColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoRitColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_QuoRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoRitColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoRitColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_QuoCre() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoCreColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoCreColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoCreColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_QuoCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoCreColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoCreColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_UtiCreLim() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_UtiCreLimColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_UtiCreLimColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_UtiCreLimColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_UtiCreLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_UtiCreLimColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_UtiCreLimColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_EccImp() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_EccImpColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_EccImpColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_EccImpColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_EccImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_EccImpColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_EccImpColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_AccVers() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_AccVersColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_AccVersColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_AccVersColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_AccVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_AccVersColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_AccVersColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_QuoImp_Ires() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoImp_IresColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoImp_IresColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoImp_IresColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_QuoImp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoImp_IresColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoImp_IresColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_QuoMin() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoMinColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoMinColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoMinColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_QuoMinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoMinColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoMinColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_QuoMin_Ires() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoMin_IresColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoMin_IresColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoMin_IresColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_QuoMin_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_QuoMin_IresColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_QuoMin_IresColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_DiCuiNoUti() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_DiCuiNoUtiColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_DiCuiNoUtiColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_DiCuiNoUtiColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_DiCuiNoUtiColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_DiCuiNoUtiColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_ACE() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_ACEColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_ACEColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_ACEColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_ACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_ACEColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_ACEColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N3_ImpContrEst() As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_ImpContrEstColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_ImpContrEstColumn.ColumnName, false))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_ImpContrEstColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N3_ImpContrEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N3_ImpContrEstColumn)
                Return (MyBase.GetFieldlong(mObj, Me.dt740_059.N3_ImpContrEstColumn.ColumnName, bolNegative))
            End Get
        End Property
        
        Public Property N4_CodAna() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_CodAnaColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_CodAnaColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_CodAnaColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_CodAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_DatVarAna() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_DatVarAnaColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_DatVarAnaColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_DatVarAnaColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_DatVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_OraVarAna() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_OraVarAnaColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_OraVarAnaColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_OraVarAnaColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_OraVarAnaColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_DatVarCar() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_DatVarCarColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_DatVarCarColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_DatVarCarColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_DatVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_OraVarCar() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_OraVarCarColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_OraVarCarColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_OraVarCarColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_OraVarCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CodFis() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_CodFisColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_CodFisColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_CodFisColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Cognome() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_CognomeColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_CognomeColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_CognomeColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_CognomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Nome() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_NomeColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_NomeColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_NomeColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_NomeColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_Telefono() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_TelefonoColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_TelefonoColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_TelefonoColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_CodComN() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_CodComNColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_CodComNColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_CodComNColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_CodComNColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ComNas() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_ComNasColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_ComNasColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_ComNasColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_ComNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_ProNas() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_ProNasColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_ProNasColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_ProNasColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_ProNasColumn.ColumnName)
            End Set
        End Property
        
        Public Property N4_DatNas() As String
            Get
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_DatNasColumn)
                Return (MyBase.GetFieldString(mObj, Me.dt740_059.N4_DatNasColumn.ColumnName))
            End Get
            Set
                Dim mObj As Object = MyBase.Item(Me.dt740_059.N4_DatNasColumn)
                MyBase.SetField(mObj, value, Me.dt740_059.N4_DatNasColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

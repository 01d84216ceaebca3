Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
Public Overloads ReadOnly Property TI6_ConLavTrat(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI6_ConLavTratColumn), Me.dt740_221.TI6_ConLavTratColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI18_TotImp() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI18_TotImpColumn), Me.dt740_221.TI18_TotImpColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI18_TotImpColumn), Value, Me.dt740_221.TI18_TotImpColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI18_TotImp(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI18_TotImpColumn), Me.dt740_221.TI18_TotImpColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI19_TotContr() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI19_TotContrColumn), Me.dt740_221.TI19_TotContrColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI19_TotContrColumn), Value, Me.dt740_221.TI19_TotContrColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI19_TotContr(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI19_TotContrColumn), Me.dt740_221.TI19_TotContrColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI21_TotImpTFS() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI21_TotImpTFSColumn), Me.dt740_221.TI21_TotImpTFSColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI21_TotImpTFSColumn), Value, Me.dt740_221.TI21_TotImpTFSColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI21_TotImpTFS(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI21_TotImpTFSColumn), Me.dt740_221.TI21_TotImpTFSColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI22_TotContrTFS() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI22_TotContrTFSColumn), Me.dt740_221.TI22_TotContrTFSColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI22_TotContrTFSColumn), Value, Me.dt740_221.TI22_TotContrTFSColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI22_TotContrTFS(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI22_TotContrTFSColumn), Me.dt740_221.TI22_TotContrTFSColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI24_TotImpTFR() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI24_TotImpTFRColumn), Me.dt740_221.TI24_TotImpTFRColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI24_TotImpTFRColumn), Value, Me.dt740_221.TI24_TotImpTFRColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI24_TotImpTFR(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI24_TotImpTFRColumn), Me.dt740_221.TI24_TotImpTFRColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI25_TotContrTFR() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI25_TotContrTFRColumn), Me.dt740_221.TI25_TotContrTFRColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI25_TotContrTFRColumn), Value, Me.dt740_221.TI25_TotContrTFRColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI25_TotContrTFR(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI25_TotContrTFRColumn), Me.dt740_221.TI25_TotContrTFRColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI26_UltElImpTFR() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI26_UltElImpTFRColumn), Me.dt740_221.TI26_UltElImpTFRColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI26_UltElImpTFRColumn), Value, Me.dt740_221.TI26_UltElImpTFRColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI26_UltElImpTFR(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI26_UltElImpTFRColumn), Me.dt740_221.TI26_UltElImpTFRColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI27_UltElContrTFR() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI27_UltElContrTFRColumn), Me.dt740_221.TI27_UltElContrTFRColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI27_UltElContrTFRColumn), Value, Me.dt740_221.TI27_UltElContrTFRColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI27_UltElContrTFR(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI27_UltElContrTFRColumn), Me.dt740_221.TI27_UltElContrTFRColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI28_TotImpCas() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI28_TotImpCasColumn), Me.dt740_221.TI28_TotImpCasColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI28_TotImpCasColumn), Value, Me.dt740_221.TI28_TotImpCasColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI28_TotImpCas(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI28_TotImpCasColumn), Me.dt740_221.TI28_TotImpCasColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI29_TotContrCas() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI29_TotContrCasColumn), Me.dt740_221.TI29_TotContrCasColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI29_TotContrCasColumn), Value, Me.dt740_221.TI29_TotContrCasColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI29_TotContrCas(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI29_TotContrCasColumn), Me.dt740_221.TI29_TotContrCasColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI31_TotImp() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI31_TotImpColumn), Me.dt740_221.TI31_TotImpColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI31_TotImpColumn), Value, Me.dt740_221.TI31_TotImpColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI31_TotImp(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI31_TotImpColumn), Me.dt740_221.TI31_TotImpColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI32_TotContr() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI32_TotContrColumn), Me.dt740_221.TI32_TotContrColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI32_TotContrColumn), Value, Me.dt740_221.TI32_TotContrColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI32_TotContr(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI32_TotContrColumn), Me.dt740_221.TI32_TotContrColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI34_ImpENAM() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI34_ImpENAMColumn), Me.dt740_221.TI34_ImpENAMColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI34_ImpENAMColumn), Value, Me.dt740_221.TI34_ImpENAMColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI34_ImpENAM(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI34_ImpENAMColumn), Me.dt740_221.TI34_ImpENAMColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI35_TotContrENAM() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI35_TotContrENAMColumn), Me.dt740_221.TI35_TotContrENAMColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI35_TotContrENAMColumn), Value, Me.dt740_221.TI35_TotContrENAMColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI35_TotContrENAM(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI35_TotContrENAMColumn), Me.dt740_221.TI35_TotContrENAMColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI47_ContTratt() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI47_ContTrattColumn), Me.dt740_221.TI47_ContTrattColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI47_ContTrattColumn), Value, Me.dt740_221.TI47_ContTrattColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI47_ContTratt(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI47_ContTrattColumn), Me.dt740_221.TI47_ContTrattColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI55_Reddito() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI55_RedditoColumn), Me.dt740_221.TI55_RedditoColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI55_RedditoColumn), Value, Me.dt740_221.TI55_RedditoColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI55_Reddito(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI55_RedditoColumn), Me.dt740_221.TI55_RedditoColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI60_ImpPrev() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI60_ImpPrevColumn), Me.dt740_221.TI60_ImpPrevColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI60_ImpPrevColumn), Value, Me.dt740_221.TI60_ImpPrevColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI60_ImpPrev(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI60_ImpPrevColumn), Me.dt740_221.TI60_ImpPrevColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TI62_ContrLavTratt() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI62_ContrLavTrattColumn), Me.dt740_221.TI62_ContrLavTrattColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TI62_ContrLavTrattColumn), Value, Me.dt740_221.TI62_ContrLavTrattColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TI62_ContrLavTratt(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TI62_ContrLavTrattColumn), Me.dt740_221.TI62_ContrLavTrattColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TA7_ImpNoSog() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TA7_ImpNoSogColumn), Me.dt740_221.TA7_ImpNoSogColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TA7_ImpNoSogColumn), Value, Me.dt740_221.TA7_ImpNoSogColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TA7_ImpNoSog(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TA7_ImpNoSogColumn), Me.dt740_221.TA7_ImpNoSogColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TA34_ContrPrevSogg() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TA34_ContrPrevSoggColumn), Me.dt740_221.TA34_ContrPrevSoggColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TA34_ContrPrevSoggColumn), Value, Me.dt740_221.TA34_ContrPrevSoggColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TA34_ContrPrevSogg(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TA34_ContrPrevSoggColumn), Me.dt740_221.TA34_ContrPrevSoggColumn.ColumnName, bolNegative)
    End Get
End Property
        
Public Overloads Property TA35_ContrPrevPerc() As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TA35_ContrPrevPercColumn), Me.dt740_221.TA35_ContrPrevPercColumn.ColumnName, False)
    End Get
    Set
        Me.SetField(Me(dt740_221.TA35_ContrPrevPercColumn), Value, Me.dt740_221.TA35_ContrPrevPercColumn.ColumnName)
    End Set
End Property
        
Public Overloads ReadOnly Property TA35_ContrPrevPerc(ByVal bolNegative as Boolean) As Decimal
    Get
        Return Me.GetFieldDec(Me(Me.dt740_221.TA35_ContrPrevPercColumn), Me.dt740_221.TA35_ContrPrevPercColumn.ColumnName, bolNegative)
    End Get
End Property
        
    End Class
    
End Class

Partial Public Class dsTraVer_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtF24_005 As _F24_005DataTable
        
        Public Property FinPerImp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.FinPerImpColumn), Me.dtF24_005.FinPerImpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.FinPerImpColumn), Value, Me.dtF24_005.FinPerImpColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_Matr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.Calc_MatrColumn), Me.dtF24_005.Calc_MatrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.Calc_MatrColumn), Value, Me.dtF24_005.Calc_MatrColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumOrdCol() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.NumOrdColColumn), Me.dtF24_005.NumOrdColColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.NumOrdColColumn), Value, Me.dtF24_005.NumOrdColColumn.ColumnName)
            End Set
        End Property
        
        Public Property RataInps() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.RataInpsColumn), Me.dtF24_005.RataInpsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.RataInpsColumn), Value, Me.dtF24_005.RataInpsColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagVers() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.FlagVersColumn), Me.dtF24_005.FlagVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.FlagVersColumn), Value, Me.dtF24_005.FlagVersColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagUni() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.FlagUniColumn), Me.dtF24_005.FlagUniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.FlagUniColumn), Value, Me.dtF24_005.FlagUniColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodTribDiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.CodTribDivColumn), Me.dtF24_005.CodTribDivColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.CodTribDivColumn), Value, Me.dtF24_005.CodTribDivColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoVerDiv() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.TipoVerDivColumn), Me.dtF24_005.TipoVerDivColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.TipoVerDivColumn), Value, Me.dtF24_005.TipoVerDivColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpDovDiv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.ImpDovDivColumn), Me.dtF24_005.ImpDovDivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.ImpDovDivColumn), Value, Me.dtF24_005.ImpDovDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpDovDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.ImpDovDivColumn), Me.dtF24_005.ImpDovDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MaggDiv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.MaggDivColumn), Me.dtF24_005.MaggDivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.MaggDivColumn), Value, Me.dtF24_005.MaggDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MaggDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.MaggDivColumn), Me.dtF24_005.MaggDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpMagDiv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.ImpMagDivColumn), Me.dtF24_005.ImpMagDivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.ImpMagDivColumn), Value, Me.dtF24_005.ImpMagDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpMagDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.ImpMagDivColumn), Me.dtF24_005.ImpMagDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDiv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.TotDivColumn), Me.dtF24_005.TotDivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.TotDivColumn), Value, Me.dtF24_005.TotDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.TotDivColumn), Me.dtF24_005.TotDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler001() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.Filler001Column), Me.dtF24_005.Filler001Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.Filler001Column), Value, Me.dtF24_005.Filler001Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler001(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.Filler001Column), Me.dtF24_005.Filler001Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler002() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.Filler002Column), Me.dtF24_005.Filler002Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.Filler002Column), Value, Me.dtF24_005.Filler002Column.ColumnName)
            End Set
        End Property
        
        Public Property TotIntDiv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.TotIntDivColumn), Me.dtF24_005.TotIntDivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.TotIntDivColumn), Value, Me.dtF24_005.TotIntDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotIntDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.TotIntDivColumn), Me.dtF24_005.TotIntDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDovDiv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.TotDovDivColumn), Me.dtF24_005.TotDovDivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.TotDovDivColumn), Value, Me.dtF24_005.TotDovDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDovDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.TotDovDivColumn), Me.dtF24_005.TotDovDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SanzDiv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.SanzDivColumn), Me.dtF24_005.SanzDivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.SanzDivColumn), Value, Me.dtF24_005.SanzDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SanzDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.SanzDivColumn), Me.dtF24_005.SanzDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotSanDiv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.TotSanDivColumn), Me.dtF24_005.TotSanDivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.TotSanDivColumn), Value, Me.dtF24_005.TotSanDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSanDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.TotSanDivColumn), Me.dtF24_005.TotSanDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CodTribSanDiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.CodTribSanDivColumn), Me.dtF24_005.CodTribSanDivColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.CodTribSanDivColumn), Value, Me.dtF24_005.CodTribSanDivColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodUffDiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.CodUffDivColumn), Me.dtF24_005.CodUffDivColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.CodUffDivColumn), Value, Me.dtF24_005.CodUffDivColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAttoDiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.CodAttoDivColumn), Me.dtF24_005.CodAttoDivColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.CodAttoDivColumn), Value, Me.dtF24_005.CodAttoDivColumn.ColumnName)
            End Set
        End Property
        
        Public Property MMIns() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.MMInsColumn), Me.dtF24_005.MMInsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.MMInsColumn), Value, Me.dtF24_005.MMInsColumn.ColumnName)
            End Set
        End Property
        
        Public Property RipAltri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.RipAltriColumn), Me.dtF24_005.RipAltriColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.RipAltriColumn), Value, Me.dtF24_005.RipAltriColumn.ColumnName)
            End Set
        End Property
        
        Public Property Filler004() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_005.Filler004Column), Me.dtF24_005.Filler004Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.Filler004Column), Value, Me.dtF24_005.Filler004Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler004(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_005.Filler004Column), Me.dtF24_005.Filler004Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler003() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.Filler003Column), Me.dtF24_005.Filler003Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.Filler003Column), Value, Me.dtF24_005.Filler003Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler003(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.Filler003Column), Me.dtF24_005.Filler003Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerVerIni() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.PerVerIniColumn), Me.dtF24_005.PerVerIniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.PerVerIniColumn), Value, Me.dtF24_005.PerVerIniColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVerIni() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.NumVerIniColumn), Me.dtF24_005.NumVerIniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.NumVerIniColumn), Value, Me.dtF24_005.NumVerIniColumn.ColumnName)
            End Set
        End Property
        
        Public Property IntRat() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntRatColumn), Me.dtF24_005.IntRatColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.IntRatColumn), Value, Me.dtF24_005.IntRatColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntRat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntRatColumn), Me.dtF24_005.IntRatColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotIntRat() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.TotIntRatColumn), Me.dtF24_005.TotIntRatColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtF24_005.TotIntRatColumn), Value, Me.dtF24_005.TotIntRatColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

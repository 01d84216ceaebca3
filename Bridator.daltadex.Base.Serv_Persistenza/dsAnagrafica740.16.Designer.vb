Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property StatoMessaggiIVS() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiIVSColumn), Me.dt740_088.StatoMessaggiIVSColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiIVSColumn), value, Me.dt740_088.StatoMessaggiIVSColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiAC() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiACColumn), Me.dt740_088.StatoMessaggiACColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiACColumn), value, Me.dt740_088.StatoMessaggiACColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiFC() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiFCColumn), Me.dt740_088.StatoMessaggiFCColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiFCColumn), value, Me.dt740_088.StatoMessaggiFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiCONTR() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiCONTRColumn), Me.dt740_088.StatoMessaggiCONTRColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiCONTRColumn), value, Me.dt740_088.StatoMessaggiCONTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiIMPAGR() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiIMPAGRColumn), Me.dt740_088.StatoMessaggiIMPAGRColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiIMPAGRColumn), value, Me.dt740_088.StatoMessaggiIMPAGRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiCE() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiCEColumn), Me.dt740_088.StatoMessaggiCEColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiCEColumn), value, Me.dt740_088.StatoMessaggiCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiTR() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiTRColumn), Me.dt740_088.StatoMessaggiTRColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiTRColumn), value, Me.dt740_088.StatoMessaggiTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiLM() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiLMColumn), Me.dt740_088.StatoMessaggiLMColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiLMColumn), value, Me.dt740_088.StatoMessaggiLMColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiACC() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiACCColumn), Me.dt740_088.StatoMessaggiACCColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiACCColumn), value, Me.dt740_088.StatoMessaggiACCColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiMILLE() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiMILLEColumn), Me.dt740_088.StatoMessaggiMILLEColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiMILLEColumn), value, Me.dt740_088.StatoMessaggiMILLEColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiNR() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiNRColumn), Me.dt740_088.StatoMessaggiNRColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiNRColumn), value, Me.dt740_088.StatoMessaggiNRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRV() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRVColumn), Me.dt740_088.StatoMessaggiRVColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiRVColumn), value, Me.dt740_088.StatoMessaggiRVColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiCR() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiCRColumn), Me.dt740_088.StatoMessaggiCRColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiCRColumn), value, Me.dt740_088.StatoMessaggiCRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiVERS() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiVERSColumn), Me.dt740_088.StatoMessaggiVERSColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiVERSColumn), value, Me.dt740_088.StatoMessaggiVERSColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRK() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiRKColumn), Me.dt740_088.StatoMessaggiRKColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiRKColumn), value, Me.dt740_088.StatoMessaggiRKColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiEC() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiECColumn), Me.dt740_088.StatoMessaggiECColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiECColumn), value, Me.dt740_088.StatoMessaggiECColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiDI() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiDIColumn), Me.dt740_088.StatoMessaggiDIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiDIColumn), value, Me.dt740_088.StatoMessaggiDIColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiLC() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiLCColumn), Me.dt740_088.StatoMessaggiLCColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiLCColumn), value, Me.dt740_088.StatoMessaggiLCColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatPresDich() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.DatPresDichColumn), Me.dt740_088.DatPresDichColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.DatPresDichColumn), value, Me.dt740_088.DatPresDichColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RP90() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.NumIns_RP90Column), Me.dt740_088.NumIns_RP90Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.NumIns_RP90Column), value, Me.dt740_088.NumIns_RP90Column.ColumnName)
            End Set
        End Property
        
        Public Property RichCU() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RichCUColumn), Me.dt740_088.RichCUColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RichCUColumn), value, Me.dt740_088.RichCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompCU() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.CompCUColumn), Me.dt740_088.CompCUColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.CompCUColumn), value, Me.dt740_088.CompCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CasFisCUYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_CasFisCUYesColumn), Me.dt740_088.ChkLst_CasFisCUYesColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.ChkLst_CasFisCUYesColumn), value, Me.dt740_088.ChkLst_CasFisCUYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CasFisCUNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_CasFisCUNoColumn), Me.dt740_088.ChkLst_CasFisCUNoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.ChkLst_CasFisCUNoColumn), value, Me.dt740_088.ChkLst_CasFisCUNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CasFisCUUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_CasFisCUUnNecColumn), Me.dt740_088.ChkLst_CasFisCUUnNecColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.ChkLst_CasFisCUUnNecColumn), value, Me.dt740_088.ChkLst_CasFisCUUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarCasFisCU() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.DatVarCasFisCUColumn), Me.dt740_088.DatVarCasFisCUColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.DatVarCasFisCUColumn), value, Me.dt740_088.DatVarCasFisCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarCasFisCU() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.OraVarCasFisCUColumn), Me.dt740_088.OraVarCasFisCUColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.OraVarCasFisCUColumn), value, Me.dt740_088.OraVarCasFisCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property RigenerareDaCU() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.RigenerareDaCUColumn), Me.dt740_088.RigenerareDaCUColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.RigenerareDaCUColumn), value, Me.dt740_088.RigenerareDaCUColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarImpCaFi() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.DatVarImpCaFiColumn), Me.dt740_088.DatVarImpCaFiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.DatVarImpCaFiColumn), value, Me.dt740_088.DatVarImpCaFiColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarImpCaFi() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.OraVarImpCaFiColumn), Me.dt740_088.OraVarImpCaFiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.OraVarImpCaFiColumn), value, Me.dt740_088.OraVarImpCaFiColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCaFiYes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_ImpCaFiYesColumn), Me.dt740_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.ChkLst_ImpCaFiYesColumn), value, Me.dt740_088.ChkLst_ImpCaFiYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCaFiNo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_ImpCaFiNoColumn), Me.dt740_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.ChkLst_ImpCaFiNoColumn), value, Me.dt740_088.ChkLst_ImpCaFiNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpCaFiUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ChkLst_ImpCaFiUnNecColumn), Me.dt740_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.ChkLst_ImpCaFiUnNecColumn), value, Me.dt740_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpCasFiscEseguito() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_088.ImpCasFiscEseguitoColumn), Me.dt740_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.ImpCasFiscEseguitoColumn), value, Me.dt740_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiINTCORR() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_088.StatoMessaggiINTCORRColumn), Me.dt740_088.StatoMessaggiINTCORRColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_088.StatoMessaggiINTCORRColumn), value, Me.dt740_088.StatoMessaggiINTCORRColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        ''' Represents the property ChkLst_ITDelUnNec
        '''</summary>
        Public Property ChkLst_ITDelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ITDelUnNecColumn), Me.dt740_088.ChkLst_ITDelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ITDelUnNecColumn), value, Me.dt740_088.ChkLst_ITDelUnNecColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_ImpDelYes
        '''</summary>
        Public Property ChkLst_ImpDelYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpDelYesColumn), Me.dt740_088.ChkLst_ImpDelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ImpDelYesColumn), value, Me.dt740_088.ChkLst_ImpDelYesColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_ImpDelNo
        '''</summary>
        Public Property ChkLst_ImpDelNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpDelNoColumn), Me.dt740_088.ChkLst_ImpDelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ImpDelNoColumn), value, Me.dt740_088.ChkLst_ImpDelNoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_ImpDelUnNec
        '''</summary>
        Public Property ChkLst_ImpDelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpDelUnNecColumn), Me.dt740_088.ChkLst_ImpDelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ImpDelUnNecColumn), value, Me.dt740_088.ChkLst_ImpDelUnNecColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_FirDelYes
        '''</summary>
        Public Property ChkLst_FirDelYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirDelYesColumn), Me.dt740_088.ChkLst_FirDelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_FirDelYesColumn), value, Me.dt740_088.ChkLst_FirDelYesColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_FirDelNo
        '''</summary>
        Public Property ChkLst_FirDelNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirDelNoColumn), Me.dt740_088.ChkLst_FirDelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_FirDelNoColumn), value, Me.dt740_088.ChkLst_FirDelNoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_FirDelUnNec
        '''</summary>
        Public Property ChkLst_FirDelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirDelUnNecColumn), Me.dt740_088.ChkLst_FirDelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_FirDelUnNecColumn), value, Me.dt740_088.ChkLst_FirDelUnNecColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_FirRifYes
        '''</summary>
        Public Property ChkLst_FirRifYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirRifYesColumn), Me.dt740_088.ChkLst_FirRifYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_FirRifYesColumn), value, Me.dt740_088.ChkLst_FirRifYesColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_FirRifNo
        '''</summary>
        Public Property ChkLst_FirRifNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirRifNoColumn), Me.dt740_088.ChkLst_FirRifNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_FirRifNoColumn), value, Me.dt740_088.ChkLst_FirRifNoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_FirRifUnNec
        '''</summary>
        Public Property ChkLst_FirRifUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirRifUnNecColumn), Me.dt740_088.ChkLst_FirRifUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_FirRifUnNecColumn), value, Me.dt740_088.ChkLst_FirRifUnNecColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_StaDelYes
        '''</summary>
        Public Property ChkLst_StaDelYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaDelYesColumn), Me.dt740_088.ChkLst_StaDelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_StaDelYesColumn), value, Me.dt740_088.ChkLst_StaDelYesColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_StaDelNo
        '''</summary>
        Public Property ChkLst_StaDelNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaDelNoColumn), Me.dt740_088.ChkLst_StaDelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_StaDelNoColumn), value, Me.dt740_088.ChkLst_StaDelNoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_StaDelUnNec
        '''</summary>
        Public Property ChkLst_StaDelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaDelUnNecColumn), Me.dt740_088.ChkLst_StaDelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_StaDelUnNecColumn), value, Me.dt740_088.ChkLst_StaDelUnNecColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_StaRifYes
        '''</summary>
        Public Property ChkLst_StaRifYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaRifYesColumn), Me.dt740_088.ChkLst_StaRifYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_StaRifYesColumn), value, Me.dt740_088.ChkLst_StaRifYesColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_StaRifNo
        '''</summary>
        Public Property ChkLst_StaRifNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaRifNoColumn), Me.dt740_088.ChkLst_StaRifNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_StaRifNoColumn), value, Me.dt740_088.ChkLst_StaRifNoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_StaRifUnNec
        '''</summary>
        Public Property ChkLst_StaRifUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaRifUnNecColumn), Me.dt740_088.ChkLst_StaRifUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_StaRifUnNecColumn), value, Me.dt740_088.ChkLst_StaRifUnNecColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_PosRifYes
        '''</summary>
        Public Property ChkLst_PosRifYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PosRifYesColumn), Me.dt740_088.ChkLst_PosRifYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_PosRifYesColumn), value, Me.dt740_088.ChkLst_PosRifYesColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_PosRifNo
        '''</summary>
        Public Property ChkLst_PosRifNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PosRifNoColumn), Me.dt740_088.ChkLst_PosRifNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_PosRifNoColumn), value, Me.dt740_088.ChkLst_PosRifNoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_PosRifUnNec
        '''</summary>
        Public Property ChkLst_PosRifUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PosRifUnNecColumn), Me.dt740_088.ChkLst_PosRifUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_PosRifUnNecColumn), value, Me.dt740_088.ChkLst_PosRifUnNecColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_DelYes
        '''</summary>
        Public Property ChkLst_DelYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DelYesColumn), Me.dt740_088.ChkLst_DelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_DelYesColumn), value, Me.dt740_088.ChkLst_DelYesColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_DelNo
        '''</summary>
        Public Property ChkLst_DelNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DelNoColumn), Me.dt740_088.ChkLst_DelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_DelNoColumn), value, Me.dt740_088.ChkLst_DelNoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property ChkLst_DelUnNec
        '''</summary>
        Public Property ChkLst_DelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DelUnNecColumn), Me.dt740_088.ChkLst_DelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_DelUnNecColumn), value, Me.dt740_088.ChkLst_DelUnNecColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property BarISARH
        '''</summary>
        Public Property BarISARH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.BarISARHColumn), Me.dt740_088.BarISARHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.BarISARHColumn), value, Me.dt740_088.BarISARHColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property DatVarF24
        '''</summary>
        Public Property DatVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarF24Column), Me.dt740_088.DatVarF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.DatVarF24Column), value, Me.dt740_088.DatVarF24Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property OraVarF24
        '''</summary>
        Public Property OraVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarF24Column), Me.dt740_088.OraVarF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.OraVarF24Column), value, Me.dt740_088.OraVarF24Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property RettPrimaPres
        '''</summary>
        Public Property RettPrimaPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RettPrimaPresColumn), Me.dt740_088.RettPrimaPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.RettPrimaPresColumn), value, Me.dt740_088.RettPrimaPresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property IntErroriCont
        '''</summary>
        Public Property IntErroriCont() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.IntErroriContColumn), Me.dt740_088.IntErroriContColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.IntErroriContColumn), value, Me.dt740_088.IntErroriContColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property Var_DataF24
        '''</summary>
        Public Property Var_DataF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Var_DataF24Column), Me.dt740_088.Var_DataF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.Var_DataF24Column), value, Me.dt740_088.Var_DataF24Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property Var_OraF24
        '''</summary>
        Public Property Var_OraF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Var_OraF24Column), Me.dt740_088.Var_OraF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.Var_OraF24Column), value, Me.dt740_088.Var_OraF24Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property NoTrasfDaF24
        '''</summary>
        Public Property NoTrasfDaF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NoTrasfDaF24Column), Me.dt740_088.NoTrasfDaF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.NoTrasfDaF24Column), value, Me.dt740_088.NoTrasfDaF24Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property TrasfDaF24Avvenuto
        '''</summary>
        Public Property TrasfDaF24Avvenuto() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.TrasfDaF24AvvenutoColumn), Me.dt740_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.TrasfDaF24AvvenutoColumn), value, Me.dt740_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property CalcoloConv
        '''</summary>
        Public Property CalcoloConv() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.CalcoloConvColumn), Me.dt740_088.CalcoloConvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.CalcoloConvColumn), value, Me.dt740_088.CalcoloConvColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property Dich_CS
        '''</summary>
        Public Property Dich_CS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Dich_CSColumn), Me.dt740_088.Dich_CSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.Dich_CSColumn), value, Me.dt740_088.Dich_CSColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Represents the property Archivio_CS
        '''</summary>
        Public Property Archivio_CS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Archivio_CSColumn), Me.dt740_088.Archivio_CSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.Archivio_CSColumn), value, Me.dt740_088.Archivio_CSColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

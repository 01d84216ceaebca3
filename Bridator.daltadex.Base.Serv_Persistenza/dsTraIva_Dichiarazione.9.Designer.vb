Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_SpecAgrUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_SpecAgrUnNecColumn), Me.dtIVA_088.ChkLst_SpecAgrUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_SpecAgrUnNecColumn), value, Me.dtIVA_088.ChkLst_SpecAgrUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_OccasYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_OccasYesColumn), Me.dtIVA_088.ChkLst_OccasYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_OccasYesColumn), value, Me.dtIVA_088.ChkLst_OccasYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_OccasNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_OccasNoColumn), Me.dtIVA_088.ChkLst_OccasNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_OccasNoColumn), value, Me.dtIVA_088.ChkLst_OccasNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_OccasUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_OccasUnNecColumn), Me.dtIVA_088.ChkLst_OccasUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_OccasUnNecColumn), value, Me.dtIVA_088.ChkLst_OccasUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VF54Yes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_VF54YesColumn), Me.dtIVA_088.ChkLst_VF54YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_VF54YesColumn), value, Me.dtIVA_088.ChkLst_VF54YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VF54No() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_VF54NoColumn), Me.dtIVA_088.ChkLst_VF54NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_VF54NoColumn), value, Me.dtIVA_088.ChkLst_VF54NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VF54UnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_VF54UnNecColumn), Me.dtIVA_088.ChkLst_VF54UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_VF54UnNecColumn), value, Me.dtIVA_088.ChkLst_VF54UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TrasfYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_TrasfYesColumn), Me.dtIVA_088.ChkLst_TrasfYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_TrasfYesColumn), value, Me.dtIVA_088.ChkLst_TrasfYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TrasfNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_TrasfNoColumn), Me.dtIVA_088.ChkLst_TrasfNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_TrasfNoColumn), value, Me.dtIVA_088.ChkLst_TrasfNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TrasfUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_TrasfUnNecColumn), Me.dtIVA_088.ChkLst_TrasfUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_TrasfUnNecColumn), value, Me.dtIVA_088.ChkLst_TrasfUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RicTrasfYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_RicTrasfYesColumn), Me.dtIVA_088.ChkLst_RicTrasfYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_RicTrasfYesColumn), value, Me.dtIVA_088.ChkLst_RicTrasfYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RicTrasfNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_RicTrasfNoColumn), Me.dtIVA_088.ChkLst_RicTrasfNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_RicTrasfNoColumn), value, Me.dtIVA_088.ChkLst_RicTrasfNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RicTrasfUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_RicTrasfUnNecColumn), Me.dtIVA_088.ChkLst_RicTrasfUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_RicTrasfUnNecColumn), value, Me.dtIVA_088.ChkLst_RicTrasfUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_CompYesColumn), Me.dtIVA_088.ChkLst_CompYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_CompYesColumn), value, Me.dtIVA_088.ChkLst_CompYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_CompNoColumn), Me.dtIVA_088.ChkLst_CompNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_CompNoColumn), value, Me.dtIVA_088.ChkLst_CompNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_CompUnNecColumn), Me.dtIVA_088.ChkLst_CompUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_CompUnNecColumn), value, Me.dtIVA_088.ChkLst_CompUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24Yes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_TraInF24YesColumn), Me.dtIVA_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_TraInF24YesColumn), value, Me.dtIVA_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24No() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_TraInF24NoColumn), Me.dtIVA_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_TraInF24NoColumn), value, Me.dtIVA_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraInF24UnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_TraInF24UnNecColumn), Me.dtIVA_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_TraInF24UnNecColumn), value, Me.dtIVA_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_LettSalYesColumn), Me.dtIVA_088.ChkLst_LettSalYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_LettSalYesColumn), value, Me.dtIVA_088.ChkLst_LettSalYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_LettSalNoColumn), Me.dtIVA_088.ChkLst_LettSalNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_LettSalNoColumn), value, Me.dtIVA_088.ChkLst_LettSalNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_LettSalUnNecColumn), Me.dtIVA_088.ChkLst_LettSalUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_LettSalUnNecColumn), value, Me.dtIVA_088.ChkLst_LettSalUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpTelYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_ImpTelYesColumn), Me.dtIVA_088.ChkLst_ImpTelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_ImpTelYesColumn), value, Me.dtIVA_088.ChkLst_ImpTelYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpTelNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_ImpTelNoColumn), Me.dtIVA_088.ChkLst_ImpTelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_ImpTelNoColumn), value, Me.dtIVA_088.ChkLst_ImpTelNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpTelUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_ImpTelUnNecColumn), Me.dtIVA_088.ChkLst_ImpTelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_ImpTelUnNecColumn), value, Me.dtIVA_088.ChkLst_ImpTelUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AbLasYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_AbLasYesColumn), Me.dtIVA_088.ChkLst_AbLasYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_AbLasYesColumn), value, Me.dtIVA_088.ChkLst_AbLasYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AbLasNo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_AbLasNoColumn), Me.dtIVA_088.ChkLst_AbLasNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_AbLasNoColumn), value, Me.dtIVA_088.ChkLst_AbLasNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AbLasUnNec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_AbLasUnNecColumn), Me.dtIVA_088.ChkLst_AbLasUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_AbLasUnNecColumn), value, Me.dtIVA_088.ChkLst_AbLasUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VIYes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_VIYesColumn), Me.dtIVA_088.ChkLst_VIYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_VIYesColumn), value, Me.dtIVA_088.ChkLst_VIYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VINo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_VINoColumn), Me.dtIVA_088.ChkLst_VINoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_VINoColumn), value, Me.dtIVA_088.ChkLst_VINoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_VINec() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.ChkLst_VINecColumn), Me.dtIVA_088.ChkLst_VINecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.ChkLst_VINecColumn), value, Me.dtIVA_088.ChkLst_VINecColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarFornTmp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.DatVarFornTmpColumn), Me.dtIVA_088.DatVarFornTmpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.DatVarFornTmpColumn), value, Me.dtIVA_088.DatVarFornTmpColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarFornTmp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_088.OraVarFornTmpColumn), Me.dtIVA_088.OraVarFornTmpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_088.OraVarFornTmpColumn), value, Me.dtIVA_088.OraVarFornTmpColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

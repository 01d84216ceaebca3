Option Strict Off
Option Explicit On

Partial Public Class ds740_221
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property LD771_RedTempoIndet(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD771_RedTempoIndetColumn), Me.dt740_221.LD771_RedTempoIndetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD772_RedTempoDet() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD772_RedTempoDetColumn), Me.dt740_221.LD772_RedTempoDetColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD772_RedTempoDetColumn), value, Me.dt740_221.LD772_RedTempoDetColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD772_RedTempoDet(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD772_RedTempoDetColumn), Me.dt740_221.LD772_RedTempoDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD773_RedPens() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD773_RedPensColumn), Me.dt740_221.LD773_RedPensColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD773_RedPensColumn), value, Me.dt740_221.LD773_RedPensColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD773_RedPens(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD773_RedPensColumn), Me.dt740_221.LD773_RedPensColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD774_AltRedAss() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD774_AltRedAssColumn), Me.dt740_221.LD774_AltRedAssColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD774_AltRedAssColumn), value, Me.dt740_221.LD774_AltRedAssColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD774_AltRedAss(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD774_AltRedAssColumn), Me.dt740_221.LD774_AltRedAssColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LD775_AssPerCon() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD775_AssPerConColumn), Me.dt740_221.LD775_AssPerConColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD775_AssPerConColumn), value, Me.dt740_221.LD775_AssPerConColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD775_AssPerCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD775_AssPerConColumn), Me.dt740_221.LD775_AssPerConColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA_TipoCert() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.LA_TipoCertColumn), Me.dt740_221.LA_TipoCertColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_221.LA_TipoCertColumn), value, Me.dt740_221.LA_TipoCertColumn.ColumnName)
            End Set
        End Property
        
        Public Property LA1_CodCausPag() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LA1_CodCausPagColumn), Me.dt740_221.LA1_CodCausPagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.LA1_CodCausPagColumn), value, Me.dt740_221.LA1_CodCausPagColumn.ColumnName)
            End Set
        End Property
        
        Public Property LA2_Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LA2_AnnoColumn), Me.dt740_221.LA2_AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.LA2_AnnoColumn), value, Me.dt740_221.LA2_AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property LA3_Anticipazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LA3_AnticipazioneColumn), Me.dt740_221.LA3_AnticipazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_221.LA3_AnticipazioneColumn), value, Me.dt740_221.LA3_AnticipazioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property LA4_AmmLordo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA4_AmmLordoColumn), Me.dt740_221.LA4_AmmLordoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA4_AmmLordoColumn), value, Me.dt740_221.LA4_AmmLordoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA4_AmmLordo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA4_AmmLordoColumn), Me.dt740_221.LA4_AmmLordoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA5_NoSogConv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA5_NoSogConvColumn), Me.dt740_221.LA5_NoSogConvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA5_NoSogConvColumn), value, Me.dt740_221.LA5_NoSogConvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA5_NoSogConv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA5_NoSogConvColumn), Me.dt740_221.LA5_NoSogConvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA8_ImponRit() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA8_ImponRitColumn), Me.dt740_221.LA8_ImponRitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA8_ImponRitColumn), value, Me.dt740_221.LA8_ImponRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA8_ImponRit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA8_ImponRitColumn), Me.dt740_221.LA8_ImponRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA9_ImpRitAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA9_ImpRitAccColumn), Me.dt740_221.LA9_ImpRitAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA9_ImpRitAccColumn), value, Me.dt740_221.LA9_ImpRitAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA9_ImpRitAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA9_ImpRitAccColumn), Me.dt740_221.LA9_ImpRitAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA10_ImpRitImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA10_ImpRitImpColumn), Me.dt740_221.LA10_ImpRitImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA10_ImpRitImpColumn), value, Me.dt740_221.LA10_ImpRitImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA10_ImpRitImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA10_ImpRitImpColumn), Me.dt740_221.LA10_ImpRitImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA11_RitSosp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA11_RitSospColumn), Me.dt740_221.LA11_RitSospColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA11_RitSospColumn), value, Me.dt740_221.LA11_RitSospColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA11_RitSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA11_RitSospColumn), Me.dt740_221.LA11_RitSospColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA12_AddRegAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA12_AddRegAccColumn), Me.dt740_221.LA12_AddRegAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA12_AddRegAccColumn), value, Me.dt740_221.LA12_AddRegAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA12_AddRegAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA12_AddRegAccColumn), Me.dt740_221.LA12_AddRegAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA13_AddRegImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA13_AddRegImpColumn), Me.dt740_221.LA13_AddRegImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA13_AddRegImpColumn), value, Me.dt740_221.LA13_AddRegImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA13_AddRegImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA13_AddRegImpColumn), Me.dt740_221.LA13_AddRegImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA14_AddRegSos() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA14_AddRegSosColumn), Me.dt740_221.LA14_AddRegSosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA14_AddRegSosColumn), value, Me.dt740_221.LA14_AddRegSosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA14_AddRegSos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA14_AddRegSosColumn), Me.dt740_221.LA14_AddRegSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA15_AddComAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA15_AddComAccColumn), Me.dt740_221.LA15_AddComAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA15_AddComAccColumn), value, Me.dt740_221.LA15_AddComAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA15_AddComAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA15_AddComAccColumn), Me.dt740_221.LA15_AddComAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA16_AddComImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA16_AddComImpColumn), Me.dt740_221.LA16_AddComImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA16_AddComImpColumn), value, Me.dt740_221.LA16_AddComImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA16_AddComImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA16_AddComImpColumn), Me.dt740_221.LA16_AddComImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA17_AddComSos() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA17_AddComSosColumn), Me.dt740_221.LA17_AddComSosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA17_AddComSosColumn), value, Me.dt740_221.LA17_AddComSosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA17_AddComSos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA17_AddComSosColumn), Me.dt740_221.LA17_AddComSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA18_ImpAnnPre() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA18_ImpAnnPreColumn), Me.dt740_221.LA18_ImpAnnPreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA18_ImpAnnPreColumn), value, Me.dt740_221.LA18_ImpAnnPreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA18_ImpAnnPre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA18_ImpAnnPreColumn), Me.dt740_221.LA18_ImpAnnPreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property LA19_RitOpAnnPre() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA19_RitOpAnnPreColumn), Me.dt740_221.LA19_RitOpAnnPreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA19_RitOpAnnPreColumn), value, Me.dt740_221.LA19_RitOpAnnPreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LA19_RitOpAnnPre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA19_RitOpAnnPreColumn), Me.dt740_221.LA19_RitOpAnnPreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property LA20_SpeseRimb() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LA20_SpeseRimbColumn), Me.dt740_221.LA20_SpeseRimbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LA20_SpeseRimbColumn), value, Me.dt740_221.LA20_SpeseRimbColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

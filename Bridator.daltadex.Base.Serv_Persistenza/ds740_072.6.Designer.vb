Option Strict Off
Option Explicit On

Partial Public Class ds740_072
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property Documentazione(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.DocumentazioneColumn), Me.dt740_072.DocumentazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsNaviPescaC5 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.EsNaviPescaC5Column), Me.dt740_072.EsNaviPescaC5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.EsNaviPescaC5Column), Value, Me.dt740_072.EsNaviPescaC5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsNaviPescaC5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.EsNaviPescaC5Column), Me.dt740_072.EsNaviPescaC5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NaviRegistroInt As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.NaviRegistroIntColumn), Me.dt740_072.NaviRegistroIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.NaviRegistroIntColumn), Value, Me.dt740_072.NaviRegistroIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NaviRegistroInt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.NaviRegistroIntColumn), Me.dt740_072.NaviRegistroIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NaviCrociera As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.NaviCrocieraColumn), Me.dt740_072.NaviCrocieraColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.NaviCrocieraColumn), Value, Me.dt740_072.NaviCrocieraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NaviCrociera(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.NaviCrocieraColumn), Me.dt740_072.NaviCrocieraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AttTrasfTerrStato As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.AttTrasfTerrStatoColumn), Me.dt740_072.AttTrasfTerrStatoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.AttTrasfTerrStatoColumn), Value, Me.dt740_072.AttTrasfTerrStatoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AttTrasfTerrStato(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.AttTrasfTerrStatoColumn), Me.dt740_072.AttTrasfTerrStatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsenteTOT As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.ReddEsenteTOTColumn), Me.dt740_072.ReddEsenteTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ReddEsenteTOTColumn), Value, Me.dt740_072.ReddEsenteTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsenteTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.ReddEsenteTOTColumn), Me.dt740_072.ReddEsenteTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumGGIta As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_072.NumGGItaColumn), Me.dt740_072.NumGGItaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.NumGGItaColumn), Value, Me.dt740_072.NumGGItaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumGGEst As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_072.NumGGEstColumn), Me.dt740_072.NumGGEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.NumGGEstColumn), Value, Me.dt740_072.NumGGEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property C06SpeseMan As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.C06SpeseManColumn), Me.dt740_072.C06SpeseManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.C06SpeseManColumn), Value, Me.dt740_072.C06SpeseManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C06SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.C06SpeseManColumn), Me.dt740_072.C06SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C10AltriCompNeg_PF As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.C10AltriCompNeg_PFColumn), Me.dt740_072.C10AltriCompNeg_PFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.C10AltriCompNeg_PFColumn), Value, Me.dt740_072.C10AltriCompNeg_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C10AltriCompNeg_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.C10AltriCompNeg_PFColumn), Me.dt740_072.C10AltriCompNeg_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C10CompNeg_PF As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.C10CompNeg_PFColumn), Me.dt740_072.C10CompNeg_PFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.C10CompNeg_PFColumn), Value, Me.dt740_072.C10CompNeg_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C10CompNeg_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.C10CompNeg_PFColumn), Me.dt740_072.C10CompNeg_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BILANCI_Ric85 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.BILANCI_Ric85Column), Me.dt740_072.BILANCI_Ric85Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.BILANCI_Ric85Column), Value, Me.dt740_072.BILANCI_Ric85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_Ric85(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.BILANCI_Ric85Column), Me.dt740_072.BILANCI_Ric85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedCarb As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.DedCarbColumn), Me.dt740_072.DedCarbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DedCarbColumn), Value, Me.dt740_072.DedCarbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedCarb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.DedCarbColumn), Me.dt740_072.DedCarbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImuVersata As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.ImuVersataColumn), Me.dt740_072.ImuVersataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ImuVersataColumn), Value, Me.dt740_072.ImuVersataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImuVersata(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.ImuVersataColumn), Me.dt740_072.ImuVersataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumGGCom99 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_072.NumGGCom99Column), Me.dt740_072.NumGGCom99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.NumGGCom99Column), Value, Me.dt740_072.NumGGCom99Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagDedArt66c5 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_072.FlagDedArt66c5Column), Me.dt740_072.FlagDedArt66c5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.FlagDedArt66c5Column), Value, Me.dt740_072.FlagDedArt66c5Column.ColumnName)
            End Set
        End Property
        
        Public Property DedForfAut As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.DedForfAutColumn), Me.dt740_072.DedForfAutColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DedForfAutColumn), Value, Me.dt740_072.DedForfAutColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedForfAut(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.DedForfAutColumn), Me.dt740_072.DedForfAutColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumGGIta99 As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_072.NumGGIta99Column), Me.dt740_072.NumGGIta99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.NumGGIta99Column), Value, Me.dt740_072.NumGGIta99Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagDedRegione As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_072.FlagDedRegioneColumn), Me.dt740_072.FlagDedRegioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.FlagDedRegioneColumn), Value, Me.dt740_072.FlagDedRegioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property DedAutoRegione As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.DedAutoRegioneColumn), Me.dt740_072.DedAutoRegioneColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.DedAutoRegioneColumn), Value, Me.dt740_072.DedAutoRegioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedAutoRegione(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.DedAutoRegioneColumn), Me.dt740_072.DedAutoRegioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDivSucc99 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDivSucc99Column), Me.dt740_072.VarDivSucc99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.VarDivSucc99Column), Value, Me.dt740_072.VarDivSucc99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDivSucc99(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.VarDivSucc99Column), Me.dt740_072.VarDivSucc99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreImp99 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.CreImp99Column), Me.dt740_072.CreImp99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.CreImp99Column), Value, Me.dt740_072.CreImp99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreImp99(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.CreImp99Column), Me.dt740_072.CreImp99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpIndirEsPrec As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.ImpIndirEsPrecColumn), Me.dt740_072.ImpIndirEsPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.ImpIndirEsPrecColumn), Value, Me.dt740_072.ImpIndirEsPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpIndirEsPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.ImpIndirEsPrecColumn), Me.dt740_072.ImpIndirEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CostiEsPrec As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.CostiEsPrecColumn), Me.dt740_072.CostiEsPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.CostiEsPrecColumn), Value, Me.dt740_072.CostiEsPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CostiEsPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.CostiEsPrecColumn), Me.dt740_072.CostiEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property QuoLeaseBk_04 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.QuoLeaseBk_04Column), Me.dt740_072.QuoLeaseBk_04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_072.QuoLeaseBk_04Column), Value, Me.dt740_072.QuoLeaseBk_04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoLeaseBk_04(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_072.QuoLeaseBk_04Column), Me.dt740_072.QuoLeaseBk_04Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class

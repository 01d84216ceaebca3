Option Strict Off
Option Explicit On

Partial Public Class ds740_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_358Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_358 As _740_358DataTable
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.ChiavePadreColumn), Me.dt740_358.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.ChiavePadreColumn), value, Me.dt740_358.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.ChiaveCustomColumn), Me.dt740_358.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.ChiaveCustomColumn), value, Me.dt740_358.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.ChiaveMovColumn), Me.dt740_358.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.ChiaveMovColumn), value, Me.dt740_358.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property G_BarArt() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.G_BarArtColumn), Me.dt740_358.G_BarArtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.G_BarArtColumn), value, Me.dt740_358.G_BarArtColumn.ColumnName)
            End Set
        End Property
        
        Public Property G_Impatriati() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.G_ImpatriatiColumn), Me.dt740_358.G_ImpatriatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.G_ImpatriatiColumn), value, Me.dt740_358.G_ImpatriatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property G1_Codif() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.G1_CodifColumn), Me.dt740_358.G1_CodifColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.G1_CodifColumn), value, Me.dt740_358.G1_CodifColumn.ColumnName)
            End Set
        End Property
        
        Public Property G1_CausaEsclStudi() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_358.G1_CausaEsclStudiColumn), Me.dt740_358.G1_CausaEsclStudiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me.Item(Me.dt740_358.G1_CausaEsclStudiColumn), value, Me.dt740_358.G1_CausaEsclStudiColumn.ColumnName)
            End Set
        End Property
        
        Public Property G2_RicArt85_c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G2_RicArt85_c1Column), Me.dt740_358.G2_RicArt85_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G2_RicArt85_c1Column), value, Me.dt740_358.G2_RicArt85_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G2_RicArt85_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G2_RicArt85_c1Column), Me.dt740_358.G2_RicArt85_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G2_RicArt85_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G2_RicArt85_c2Column), Me.dt740_358.G2_RicArt85_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G2_RicArt85_c2Column), value, Me.dt740_358.G2_RicArt85_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G2_RicArt85_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G2_RicArt85_c2Column), Me.dt740_358.G2_RicArt85_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G3_AltriRicavi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G3_AltriRicaviColumn), Me.dt740_358.G3_AltriRicaviColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G3_AltriRicaviColumn), value, Me.dt740_358.G3_AltriRicaviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G3_AltriRicavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G3_AltriRicaviColumn), Me.dt740_358.G3_AltriRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G5_AdegParStudi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G5_AdegParStudiColumn), Me.dt740_358.G5_AdegParStudiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G5_AdegParStudiColumn), value, Me.dt740_358.G5_AdegParStudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G5_AdegParStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G5_AdegParStudiColumn), Me.dt740_358.G5_AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G5_RicNoAnnotati() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G5_RicNoAnnotatiColumn), Me.dt740_358.G5_RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G5_RicNoAnnotatiColumn), value, Me.dt740_358.G5_RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G5_RicNoAnnotati(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G5_RicNoAnnotatiColumn), Me.dt740_358.G5_RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G6_PlusvAut_c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G6_PlusvAut_c1Column), Me.dt740_358.G6_PlusvAut_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G6_PlusvAut_c1Column), value, Me.dt740_358.G6_PlusvAut_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G6_PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G6_PlusvAut_c1Column), Me.dt740_358.G6_PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G6_PlusvAut_c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G6_PlusvAut_c2Column), Me.dt740_358.G6_PlusvAut_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G6_PlusvAut_c2Column), value, Me.dt740_358.G6_PlusvAut_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G6_PlusvAut_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G6_PlusvAut_c2Column), Me.dt740_358.G6_PlusvAut_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G7_ContrAut() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G7_ContrAutColumn), Me.dt740_358.G7_ContrAutColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G7_ContrAutColumn), value, Me.dt740_358.G7_ContrAutColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G7_ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G7_ContrAutColumn), Me.dt740_358.G7_ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod01() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.G10_VarAumCod01Column), Me.dt740_358.G10_VarAumCod01Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.G10_VarAumCod01Column), value, Me.dt740_358.G10_VarAumCod01Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal01() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_VarAumVal01Column), Me.dt740_358.G10_VarAumVal01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G10_VarAumVal01Column), value, Me.dt740_358.G10_VarAumVal01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_VarAumVal01Column), Me.dt740_358.G10_VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod02() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.G10_VarAumCod02Column), Me.dt740_358.G10_VarAumCod02Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.G10_VarAumCod02Column), value, Me.dt740_358.G10_VarAumCod02Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal02() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_VarAumVal02Column), Me.dt740_358.G10_VarAumVal02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G10_VarAumVal02Column), value, Me.dt740_358.G10_VarAumVal02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_VarAumVal02Column), Me.dt740_358.G10_VarAumVal02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod03() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.G10_VarAumCod03Column), Me.dt740_358.G10_VarAumCod03Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.G10_VarAumCod03Column), value, Me.dt740_358.G10_VarAumCod03Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_AlloggiSociali() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_AlloggiSocialiColumn), Me.dt740_358.G10_AlloggiSocialiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G10_AlloggiSocialiColumn), value, Me.dt740_358.G10_AlloggiSocialiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_AlloggiSociali(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_AlloggiSocialiColumn), Me.dt740_358.G10_AlloggiSocialiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod04() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.G10_VarAumCod04Column), Me.dt740_358.G10_VarAumCod04Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.G10_VarAumCod04Column), value, Me.dt740_358.G10_VarAumCod04Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal04() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_VarAumVal04Column), Me.dt740_358.G10_VarAumVal04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G10_VarAumVal04Column), value, Me.dt740_358.G10_VarAumVal04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_VarAumVal04Column), Me.dt740_358.G10_VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod06() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.G10_VarAumCod06Column), Me.dt740_358.G10_VarAumCod06Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.G10_VarAumCod06Column), value, Me.dt740_358.G10_VarAumCod06Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_VarAumVal06() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_VarAumVal06Column), Me.dt740_358.G10_VarAumVal06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G10_VarAumVal06Column), value, Me.dt740_358.G10_VarAumVal06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G10_VarAumVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_VarAumVal06Column), Me.dt740_358.G10_VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G10_VarAumCod08() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_358.G10_VarAumCod08Column), Me.dt740_358.G10_VarAumCod08Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me.Item(Me.dt740_358.G10_VarAumCod08Column), value, Me.dt740_358.G10_VarAumCod08Column.ColumnName)
            End Set
        End Property
        
        Public Property G10_UtiliSoggEstero() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_358.G10_UtiliSoggEsteroColumn), Me.dt740_358.G10_UtiliSoggEsteroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me.Item(Me.dt740_358.G10_UtiliSoggEsteroColumn), value, Me.dt740_358.G10_UtiliSoggEsteroColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

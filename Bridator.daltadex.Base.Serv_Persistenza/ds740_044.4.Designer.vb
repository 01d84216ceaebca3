Option Strict Off
Option Explicit On

Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt740_044 As _740_044DataTable

        Public ReadOnly Property RicArt85_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.RicArt85_c2Column), dt740_044.RicArt85_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltriRicavi() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.AltriRicaviColumn), dt740_044.AltriRicaviColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.AltriRicaviColumn), value, dt740_044.AltriRicaviColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriRicavi(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.AltriRicaviColumn), dt740_044.AltriRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvCessPartecip() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvCessPartecipColumn), dt740_044.PlusvCessPartecipColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.PlusvCessPartecipColumn), value, dt740_044.PlusvCessPartecipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvCessPartecip(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvCessPartecipColumn), dt740_044.PlusvCessPartecipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltriRicArt85c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.AltriRicArt85c1Column), dt740_044.AltriRicArt85c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.AltriRicArt85c1Column), value, dt740_044.AltriRicArt85c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AltriRicArt85c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.AltriRicArt85c1Column), dt740_044.AltriRicArt85c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RicAltro() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.RicAltroColumn), dt740_044.RicAltroColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.RicAltroColumn), value, dt740_044.RicAltroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicAltro(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.RicAltroColumn), dt740_044.RicAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AdegParStudi() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.AdegParStudiColumn), dt740_044.AdegParStudiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.AdegParStudiColumn), value, dt740_044.AdegParStudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AdegParStudi(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.AdegParStudiColumn), dt740_044.AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RicNoAnnotati() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.RicNoAnnotatiColumn), dt740_044.RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.RicNoAnnotatiColumn), value, dt740_044.RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicNoAnnotati(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.RicNoAnnotatiColumn), dt740_044.RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvAut_daAltA_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvAut_daAltA_c1Column), dt740_044.PlusvAut_daAltA_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.PlusvAut_daAltA_c1Column), value, dt740_044.PlusvAut_daAltA_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvAut_daAltA_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvAut_daAltA_c1Column), dt740_044.PlusvAut_daAltA_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvAut_daAltA_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvAut_daAltA_c2Column), dt740_044.PlusvAut_daAltA_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.PlusvAut_daAltA_c2Column), value, dt740_044.PlusvAut_daAltA_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvAut_daAltA_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvAut_daAltA_c2Column), dt740_044.PlusvAut_daAltA_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvNoRateizz_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvNoRateizz_c1Column), dt740_044.PlusvNoRateizz_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.PlusvNoRateizz_c1Column), value, dt740_044.PlusvNoRateizz_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvNoRateizz_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvNoRateizz_c1Column), dt740_044.PlusvNoRateizz_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvNoRateizz_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvNoRateizz_c2Column), dt740_044.PlusvNoRateizz_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.PlusvNoRateizz_c2Column), value, dt740_044.PlusvNoRateizz_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvNoRateizz_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvNoRateizz_c2Column), dt740_044.PlusvNoRateizz_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvRamoAz_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvRamoAz_c1Column), dt740_044.PlusvRamoAz_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.PlusvRamoAz_c1Column), value, dt740_044.PlusvRamoAz_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvRamoAz_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvRamoAz_c1Column), dt740_044.PlusvRamoAz_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvAut_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvAut_c1Column), dt740_044.PlusvAut_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.PlusvAut_c1Column), value, dt740_044.PlusvAut_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvAut_c1(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvAut_c1Column), dt740_044.PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvAut_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvAut_c2Column), dt740_044.PlusvAut_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.PlusvAut_c2Column), value, dt740_044.PlusvAut_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PlusvAut_c2(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.PlusvAut_c2Column), dt740_044.PlusvAut_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrAut_daAltA() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.ContrAut_daAltAColumn), dt740_044.ContrAut_daAltAColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.ContrAut_daAltAColumn), value, dt740_044.ContrAut_daAltAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrAut_daAltA(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.ContrAut_daAltAColumn), dt740_044.ContrAut_daAltAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrNoRateizz() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.ContrNoRateizzColumn), dt740_044.ContrNoRateizzColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.ContrNoRateizzColumn), value, dt740_044.ContrNoRateizzColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrNoRateizz(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.ContrNoRateizzColumn), dt740_044.ContrNoRateizzColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrAut() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.ContrAutColumn), dt740_044.ContrAutColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.ContrAutColumn), value, dt740_044.ContrAutColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ContrAut(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.ContrAutColumn), dt740_044.ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Terreni() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.TerreniColumn), dt740_044.TerreniColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.TerreniColumn), value, dt740_044.TerreniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Terreni(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.TerreniColumn), dt740_044.TerreniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Fabbricati() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.FabbricatiColumn), dt740_044.FabbricatiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.FabbricatiColumn), value, dt740_044.FabbricatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Fabbricati(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.FabbricatiColumn), dt740_044.FabbricatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosDivAltriPF() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.CompPosDivAltriPFColumn), dt740_044.CompPosDivAltriPFColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.CompPosDivAltriPFColumn), value, dt740_044.CompPosDivAltriPFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompPosDivAltriPF(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.CompPosDivAltriPFColumn), dt740_044.CompPosDivAltriPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompPosDivAltAPF() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.CompPosDivAltAPFColumn), dt740_044.CompPosDivAltAPFColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.CompPosDivAltAPFColumn), value, dt740_044.CompPosDivAltAPFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CompPosDivAltAPF(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.CompPosDivAltAPFColumn), dt740_044.CompPosDivAltAPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCompPosPF() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.TotCompPosPFColumn), dt740_044.TotCompPosPFColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_044.TotCompPosPFColumn), value, dt740_044.TotCompPosPFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotCompPosPF(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_044.TotCompPosPFColumn), dt740_044.TotCompPosPFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod01() As String
            Get
                Return GetFieldString(Me(Me.dt740_044.VarAumCod01Column), dt740_044.VarAumCod01Column.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(Me.dt740_044.VarAumCod01Column), value, dt740_044.VarAumCod01Column.ColumnName)
            End Set
        End Property
    End Class

End Class

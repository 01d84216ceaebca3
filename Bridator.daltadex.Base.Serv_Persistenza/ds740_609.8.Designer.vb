Option Strict Off
Option Explicit On

Partial Public Class ds740_609
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_609Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property P58_SpeArredo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P58_SpeArredoColumn), Me.dt740_609.P58_SpeArredoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P58_SpeArredoColumn), value, Me.dt740_609.P58_SpeArredoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P58_SpeArredo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P58_SpeArredoColumn), Me.dt740_609.P58_SpeArredoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P58_Perc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P58_PercColumn), Me.dt740_609.P58_PercColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P58_PercColumn), value, Me.dt740_609.P58_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P58_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_609.P58_PercColumn), Me.dt740_609.P58_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P58_Importo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P58_ImportoColumn), Me.dt740_609.P58_ImportoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P58_ImportoColumn), value, Me.dt740_609.P58_ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P58_Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_609.P58_ImportoColumn), Me.dt740_609.P58_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E58_ImpRata() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.E58_ImpRataColumn), Me.dt740_609.E58_ImpRataColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.E58_ImpRataColumn), value, Me.dt740_609.E58_ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E58_ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.E58_ImpRataColumn), Me.dt740_609.E58_ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P59_NRata() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_609.P59_NRataColumn), Me.dt740_609.P59_NRataColumn.ColumnName)
            End Get
            Set
                If Not ("0|2|8|9".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P59_NRata della tabella 740_609", value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_609.P59_NRataColumn), value, Me.dt740_609.P59_NRataColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property P59_Importo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P59_ImportoColumn), Me.dt740_609.P59_ImportoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P59_ImportoColumn), value, Me.dt740_609.P59_ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P59_Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P59_ImportoColumn), Me.dt740_609.P59_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property E59_ImpRata() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.E59_ImpRataColumn), Me.dt740_609.E59_ImpRataColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.E59_ImpRataColumn), value, Me.dt740_609.E59_ImpRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property E59_ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.E59_ImpRataColumn), Me.dt740_609.E59_ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P59_ImportoRata() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P59_ImportoRataColumn), Me.dt740_609.P59_ImportoRataColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P59_ImportoRataColumn), value, Me.dt740_609.P59_ImportoRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P59_ImportoRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P59_ImportoRataColumn), Me.dt740_609.P59_ImportoRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P60_TotRateC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P60_TotRateC1Column), Me.dt740_609.P60_TotRateC1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P60_TotRateC1Column), value, Me.dt740_609.P60_TotRateC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P60_TotRateC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P60_TotRateC1Column), Me.dt740_609.P60_TotRateC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P60_TotRateC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P60_TotRateC2Column), Me.dt740_609.P60_TotRateC2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P60_TotRateC2Column), value, Me.dt740_609.P60_TotRateC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P60_TotRateC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P60_TotRateC2Column), Me.dt740_609.P60_TotRateC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P60_TotRateC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P60_TotRateC3Column), Me.dt740_609.P60_TotRateC3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P60_TotRateC3Column), value, Me.dt740_609.P60_TotRateC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P60_TotRateC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P60_TotRateC3Column), Me.dt740_609.P60_TotRateC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P60_TotRateC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P60_TotRateC4Column), Me.dt740_609.P60_TotRateC4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P60_TotRateC4Column), value, Me.dt740_609.P60_TotRateC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P60_TotRateC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P60_TotRateC4Column), Me.dt740_609.P60_TotRateC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_SezIV() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.NumIns_SezIVColumn), Me.dt740_609.NumIns_SezIVColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.NumIns_SezIVColumn), value, Me.dt740_609.NumIns_SezIVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_SezIV(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.NumIns_SezIVColumn), Me.dt740_609.NumIns_SezIVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata50() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata50Column), Me.dt740_609.P65Rata50Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata50Column), value, Me.dt740_609.P65Rata50Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P65Rata50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P65Rata50Column), Me.dt740_609.P65Rata50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata55() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata55Column), Me.dt740_609.P65Rata55Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata55Column), value, Me.dt740_609.P65Rata55Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P65Rata55(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P65Rata55Column), Me.dt740_609.P65Rata55Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata65() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata65Column), Me.dt740_609.P65Rata65Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata65Column), value, Me.dt740_609.P65Rata65Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P65Rata65(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P65Rata65Column), Me.dt740_609.P65Rata65Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata70() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata70Column), Me.dt740_609.P65Rata70Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata70Column), value, Me.dt740_609.P65Rata70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P65Rata70(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P65Rata70Column), Me.dt740_609.P65Rata70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata75() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata75Column), Me.dt740_609.P65Rata75Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata75Column), value, Me.dt740_609.P65Rata75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P65Rata75(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P65Rata75Column), Me.dt740_609.P65Rata75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata80() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata80Column), Me.dt740_609.P65Rata80Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata80Column), value, Me.dt740_609.P65Rata80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P65Rata80(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P65Rata80Column), Me.dt740_609.P65Rata80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata85() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata85Column), Me.dt740_609.P65Rata85Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata85Column), value, Me.dt740_609.P65Rata85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P65Rata85(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P65Rata85Column), Me.dt740_609.P65Rata85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata90() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata90Column), Me.dt740_609.P65Rata90Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata90Column), value, Me.dt740_609.P65Rata90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P65Rata90(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P65Rata90Column), Me.dt740_609.P65Rata90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata110() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata110Column), Me.dt740_609.P65Rata110Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata110Column), value, Me.dt740_609.P65Rata110Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P65Rata110(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_609.P65Rata110Column), Me.dt740_609.P65Rata110Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P65Rata60() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P65Rata60Column), Me.dt740_609.P65Rata60Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_609.P65Rata60Column), value, Me.dt740_609.P65Rata60Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

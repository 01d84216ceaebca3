Option Strict Off
Option Explicit On

Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarAumVal01() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal01Column), Me.dt740_044.VarAumVal01Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumVal01Column), value, Me.dt740_044.VarAumVal01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal01(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal01Column), Me.dt740_044.VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod02() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod02Column), Me.dt740_044.VarAumCod02Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod02Column), value, Me.dt740_044.VarAumCod02Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal02() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal02Column), Me.dt740_044.VarAumVal02Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumVal02Column), value, Me.dt740_044.VarAumVal02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal02(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal02Column), Me.dt740_044.VarAumVal02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod03() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod03Column), Me.dt740_044.VarAumCod03Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod03Column), value, Me.dt740_044.VarAumCod03Column.ColumnName)
            End Set
        End Property
        
        Public Property AlloggiSociali() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.AlloggiSocialiColumn), Me.dt740_044.AlloggiSocialiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.AlloggiSocialiColumn), value, Me.dt740_044.AlloggiSocialiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AlloggiSociali(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.AlloggiSocialiColumn), Me.dt740_044.AlloggiSocialiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod04() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod04Column), Me.dt740_044.VarAumCod04Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod04Column), value, Me.dt740_044.VarAumCod04Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal04() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal04Column), Me.dt740_044.VarAumVal04Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumVal04Column), value, Me.dt740_044.VarAumVal04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal04(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal04Column), Me.dt740_044.VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod06() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod06Column), Me.dt740_044.VarAumCod06Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod06Column), value, Me.dt740_044.VarAumCod06Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal06() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal06Column), Me.dt740_044.VarAumVal06Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumVal06Column), value, Me.dt740_044.VarAumVal06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal06(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal06Column), Me.dt740_044.VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod08() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod08Column), Me.dt740_044.VarAumCod08Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod08Column), value, Me.dt740_044.VarAumCod08Column.ColumnName)
            End Set
        End Property
        
        Public Property UtiliSoggEstero() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.UtiliSoggEsteroColumn), Me.dt740_044.UtiliSoggEsteroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.UtiliSoggEsteroColumn), value, Me.dt740_044.UtiliSoggEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiliSoggEstero(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.UtiliSoggEsteroColumn), Me.dt740_044.UtiliSoggEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod09() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod09Column), Me.dt740_044.VarAumCod09Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod09Column), value, Me.dt740_044.VarAumCod09Column.ColumnName)
            End Set
        End Property
        
        Public Property RedditoDaTrust() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.RedditoDaTrustColumn), Me.dt740_044.RedditoDaTrustColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.RedditoDaTrustColumn), value, Me.dt740_044.RedditoDaTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedditoDaTrust(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.RedditoDaTrustColumn), Me.dt740_044.RedditoDaTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod10() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod10Column), Me.dt740_044.VarAumCod10Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod10Column), value, Me.dt740_044.VarAumCod10Column.ColumnName)
            End Set
        End Property
        
        Public Property RecRetiImprese() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.RecRetiImpreseColumn), Me.dt740_044.RecRetiImpreseColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.RecRetiImpreseColumn), value, Me.dt740_044.RecRetiImpreseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecRetiImprese(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.RecRetiImpreseColumn), Me.dt740_044.RecRetiImpreseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod11() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod11Column), Me.dt740_044.VarAumCod11Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod11Column), value, Me.dt740_044.VarAumCod11Column.ColumnName)
            End Set
        End Property
        
        Public Property PlusvResidenzaEstero() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.PlusvResidenzaEsteroColumn), Me.dt740_044.PlusvResidenzaEsteroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.PlusvResidenzaEsteroColumn), value, Me.dt740_044.PlusvResidenzaEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvResidenzaEstero(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.PlusvResidenzaEsteroColumn), Me.dt740_044.PlusvResidenzaEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod12() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod12Column), Me.dt740_044.VarAumCod12Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod12Column), value, Me.dt740_044.VarAumCod12Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal12() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal12Column), Me.dt740_044.VarAumVal12Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumVal12Column), value, Me.dt740_044.VarAumVal12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal12(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal12Column), Me.dt740_044.VarAumVal12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod13() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod13Column), Me.dt740_044.VarAumCod13Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod13Column), value, Me.dt740_044.VarAumCod13Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal13() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal13Column), Me.dt740_044.VarAumVal13Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumVal13Column), value, Me.dt740_044.VarAumVal13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal13(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal13Column), Me.dt740_044.VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod14() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod14Column), Me.dt740_044.VarAumCod14Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod14Column), value, Me.dt740_044.VarAumCod14Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal14() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal14Column), Me.dt740_044.VarAumVal14Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumVal14Column), value, Me.dt740_044.VarAumVal14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal14(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal14Column), Me.dt740_044.VarAumVal14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod15() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod15Column), Me.dt740_044.VarAumCod15Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod15Column), value, Me.dt740_044.VarAumCod15Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal15() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal15Column), Me.dt740_044.VarAumVal15Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumVal15Column), value, Me.dt740_044.VarAumVal15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal15(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal15Column), Me.dt740_044.VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod16() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod16Column), Me.dt740_044.VarAumCod16Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod16Column), value, Me.dt740_044.VarAumCod16Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal16() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal16Column), Me.dt740_044.VarAumVal16Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumVal16Column), value, Me.dt740_044.VarAumVal16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal16(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_044.VarAumVal16Column), Me.dt740_044.VarAumVal16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod17() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_044.VarAumCod17Column), Me.dt740_044.VarAumCod17Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dt740_044.VarAumCod17Column), value, Me.dt740_044.VarAumCod17Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

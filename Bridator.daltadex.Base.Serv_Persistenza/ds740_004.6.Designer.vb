Partial Public Class ds740_004
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_004Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads ReadOnly Property RedditoDaTrust(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.RedditoDaTrustColumn), dt740_004.RedditoDaTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod10() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod10Column), dt740_004.VarAumCod10Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod10Column), value, dt740_004.VarAumCod10Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property RecRetiImprese() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.RecRetiImpreseColumn), dt740_004.RecRetiImpreseColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.RecRetiImpreseColumn), value, dt740_004.RecRetiImpreseColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RecRetiImprese(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.RecRetiImpreseColumn), dt740_004.RecRetiImpreseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod11() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod11Column), dt740_004.VarAumCod11Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod11Column), value, dt740_004.VarAumCod11Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property PlusvResidenzaEstero() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PlusvResidenzaEsteroColumn), dt740_004.PlusvResidenzaEsteroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.PlusvResidenzaEsteroColumn), value, dt740_004.PlusvResidenzaEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PlusvResidenzaEstero(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.PlusvResidenzaEsteroColumn), dt740_004.PlusvResidenzaEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod12() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod12Column), dt740_004.VarAumCod12Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod12Column), value, dt740_004.VarAumCod12Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal12() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal12Column), dt740_004.VarAumVal12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal12Column), value, dt740_004.VarAumVal12Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal12(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal12Column), dt740_004.VarAumVal12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod13() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod13Column), dt740_004.VarAumCod13Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod13Column), value, dt740_004.VarAumCod13Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal13() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal13Column), dt740_004.VarAumVal13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal13Column), value, dt740_004.VarAumVal13Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal13(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal13Column), dt740_004.VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod14() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod14Column), dt740_004.VarAumCod14Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod14Column), value, dt740_004.VarAumCod14Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal14() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal14Column), dt740_004.VarAumVal14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal14Column), value, dt740_004.VarAumVal14Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal14(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal14Column), dt740_004.VarAumVal14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod15() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod15Column), dt740_004.VarAumCod15Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod15Column), value, dt740_004.VarAumCod15Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal15() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal15Column), dt740_004.VarAumVal15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal15Column), value, dt740_004.VarAumVal15Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal15(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal15Column), dt740_004.VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod16() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod16Column), dt740_004.VarAumCod16Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod16Column), value, dt740_004.VarAumCod16Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal16() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal16Column), dt740_004.VarAumVal16Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal16Column), value, dt740_004.VarAumVal16Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal16(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal16Column), dt740_004.VarAumVal16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod17() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod17Column), dt740_004.VarAumCod17Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod17Column), value, dt740_004.VarAumCod17Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal17() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal17Column), dt740_004.VarAumVal17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal17Column), value, dt740_004.VarAumVal17Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal17Column), dt740_004.VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod21() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod21Column), dt740_004.VarAumCod21Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod21Column), value, dt740_004.VarAumCod21Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal21() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal21Column), dt740_004.VarAumVal21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal21Column), value, dt740_004.VarAumVal21Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal21(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal21Column), dt740_004.VarAumVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod22() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod22Column), dt740_004.VarAumCod22Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod22Column), value, dt740_004.VarAumCod22Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal22() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal22Column), dt740_004.VarAumVal22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal22Column), value, dt740_004.VarAumVal22Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal22(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal22Column), dt740_004.VarAumVal22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod24Column), dt740_004.VarAumCod24Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod24Column), value, dt740_004.VarAumCod24Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal24() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal24Column), dt740_004.VarAumVal24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal24Column), value, dt740_004.VarAumVal24Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal24(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal24Column), dt740_004.VarAumVal24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod25() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod25Column), dt740_004.VarAumCod25Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod25Column), value, dt740_004.VarAumCod25Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal25() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal25Column), dt740_004.VarAumVal25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal25Column), value, dt740_004.VarAumVal25Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal25(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal25Column), dt740_004.VarAumVal25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod26() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod26Column), dt740_004.VarAumCod26Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod26Column), value, dt740_004.VarAumCod26Column.ColumnName)
            End Set
        End Property
        
        Public Overloads Property VarAumVal26() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal26Column), dt740_004.VarAumVal26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.VarAumVal26Column), value, dt740_004.VarAumVal26Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property VarAumVal26(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.VarAumVal26Column), dt740_004.VarAumVal26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod99() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_004.VarAumCod99Column), dt740_004.VarAumCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_004.VarAumCod99Column), value, dt740_004.VarAumCod99Column.ColumnName)
            End Set
        End Property
        
        Public Property AV_ImpEstereC2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_004.AV_ImpEstereC2Column), dt740_004.AV_ImpEstereC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Int64)(Me(Me.dt740_004.AV_ImpEstereC2Column), value, dt740_004.AV_ImpEstereC2Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ds740_103
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_103Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarAumVal27 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarAumVal27Column), dt740_103.VarAumVal27Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.VarAumVal27Column), Value, dt740_103.VarAumVal27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarAumVal27Column), dt740_103.VarAumVal27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC20 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC20Column), dt740_103.FC20Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC20Column), Value, dt740_103.FC20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC20(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC20Column), dt740_103.FC20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC21 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC21Column), dt740_103.FC21Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC21Column), Value, dt740_103.FC21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC21(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC21Column), dt740_103.FC21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC22 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC22Column), dt740_103.FC22Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC22Column), Value, dt740_103.FC22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC22(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC22Column), dt740_103.FC22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC23 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC23Column), dt740_103.FC23Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC23Column), Value, dt740_103.FC23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC23(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC23Column), dt740_103.FC23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC24AltreSp As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC24AltreSpColumn), dt740_103.FC24AltreSpColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC24AltreSpColumn), Value, dt740_103.FC24AltreSpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC24AltreSp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC24AltreSpColumn), dt740_103.FC24AltreSpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC24c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC24c1Column), dt740_103.FC24c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC24c1Column), Value, dt740_103.FC24c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC24c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC24c1Column), dt740_103.FC24c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC24c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC24c2Column), dt740_103.FC24c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC24c2Column), Value, dt740_103.FC24c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC24c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC24c2Column), dt740_103.FC24c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC24 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC24Column), dt740_103.FC24Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC24Column), Value, dt740_103.FC24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC24Column), dt740_103.FC24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC25 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC25Column), dt740_103.FC25Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC25Column), Value, dt740_103.FC25Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC25(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC25Column), dt740_103.FC25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC26c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC26c1Column), dt740_103.FC26c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC26c1Column), Value, dt740_103.FC26c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC26c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC26c1Column), dt740_103.FC26c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC26 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC26Column), dt740_103.FC26Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC26Column), Value, dt740_103.FC26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC26(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC26Column), dt740_103.FC26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC27c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC27c1Column), dt740_103.FC27c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC27c1Column), Value, dt740_103.FC27c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC27c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC27c1Column), dt740_103.FC27c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC27c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC27c2Column), dt740_103.FC27c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC27c2Column), Value, dt740_103.FC27c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC27c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC27c2Column), dt740_103.FC27c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC27 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC27Column), dt740_103.FC27Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC27Column), Value, dt740_103.FC27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC27(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC27Column), dt740_103.FC27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC28 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC28Column), dt740_103.FC28Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC28Column), Value, dt740_103.FC28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC28(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC28Column), dt740_103.FC28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC29 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC29Column), dt740_103.FC29Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.FC29Column), Value, dt740_103.FC29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC29(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.FC29Column), dt740_103.FC29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod01 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod01Column), dt740_103.VarDimCod01Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_103.VarDimCod01Column), Value, dt740_103.VarDimCod01Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal01 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal01Column), dt740_103.VarDimVal01Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.VarDimVal01Column), Value, dt740_103.VarDimVal01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal01(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal01Column), dt740_103.VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod02 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod02Column), dt740_103.VarDimCod02Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_103.VarDimCod02Column), Value, dt740_103.VarDimCod02Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal02 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal02Column), dt740_103.VarDimVal02Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.VarDimVal02Column), Value, dt740_103.VarDimVal02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal02Column), dt740_103.VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod03 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod03Column), dt740_103.VarDimCod03Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_103.VarDimCod03Column), Value, dt740_103.VarDimCod03Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal03 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal03Column), dt740_103.VarDimVal03Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.VarDimVal03Column), Value, dt740_103.VarDimVal03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal03Column), dt740_103.VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod04 As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_103.VarDimCod04Column), dt740_103.VarDimCod04Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(Me(Me.dt740_103.VarDimCod04Column), Value, dt740_103.VarDimCod04Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal04 As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal04Column), dt740_103.VarDimVal04Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dt740_103.VarDimVal04Column), Value, dt740_103.VarDimVal04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_103.VarDimVal04Column), dt740_103.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

Partial Public Class ds740_410
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_410Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property O16OpzHR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O16OpzHRColumn), Me.dt740_410.O16OpzHRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O16OpzHRColumn), value, Me.dt740_410.O16OpzHRColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevBe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevBeColumn), Me.dt740_410.O17RevBeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevBeColumn), value, Me.dt740_410.O17RevBeColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevDe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevDeColumn), Me.dt740_410.O17RevDeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevDeColumn), value, Me.dt740_410.O17RevDeColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevDk() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevDkColumn), Me.dt740_410.O17RevDkColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevDkColumn), value, Me.dt740_410.O17RevDkColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevEl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevElColumn), Me.dt740_410.O17RevElColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevElColumn), value, Me.dt740_410.O17RevElColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevEs() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevEsColumn), Me.dt740_410.O17RevEsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevEsColumn), value, Me.dt740_410.O17RevEsColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevFr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevFrColumn), Me.dt740_410.O17RevFrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevFrColumn), value, Me.dt740_410.O17RevFrColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevIe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevIeColumn), Me.dt740_410.O17RevIeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevIeColumn), value, Me.dt740_410.O17RevIeColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevLu() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevLuColumn), Me.dt740_410.O17RevLuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevLuColumn), value, Me.dt740_410.O17RevLuColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevNl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevNlColumn), Me.dt740_410.O17RevNlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevNlColumn), value, Me.dt740_410.O17RevNlColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevPt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevPtColumn), Me.dt740_410.O17RevPtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevPtColumn), value, Me.dt740_410.O17RevPtColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevAt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevAtColumn), Me.dt740_410.O17RevAtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevAtColumn), value, Me.dt740_410.O17RevAtColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevFi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevFiColumn), Me.dt740_410.O17RevFiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevFiColumn), value, Me.dt740_410.O17RevFiColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevSe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevSeColumn), Me.dt740_410.O17RevSeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevSeColumn), value, Me.dt740_410.O17RevSeColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevCy() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevCyColumn), Me.dt740_410.O17RevCyColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevCyColumn), value, Me.dt740_410.O17RevCyColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevEe() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevEeColumn), Me.dt740_410.O17RevEeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevEeColumn), value, Me.dt740_410.O17RevEeColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevLv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevLvColumn), Me.dt740_410.O17RevLvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevLvColumn), value, Me.dt740_410.O17RevLvColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevLt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevLtColumn), Me.dt740_410.O17RevLtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevLtColumn), value, Me.dt740_410.O17RevLtColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevMt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevMtColumn), Me.dt740_410.O17RevMtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevMtColumn), value, Me.dt740_410.O17RevMtColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevPl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevPlColumn), Me.dt740_410.O17RevPlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevPlColumn), value, Me.dt740_410.O17RevPlColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevCz() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevCzColumn), Me.dt740_410.O17RevCzColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevCzColumn), value, Me.dt740_410.O17RevCzColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevSk() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevSkColumn), Me.dt740_410.O17RevSkColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevSkColumn), value, Me.dt740_410.O17RevSkColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevSi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevSiColumn), Me.dt740_410.O17RevSiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevSiColumn), value, Me.dt740_410.O17RevSiColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevHu() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevHuColumn), Me.dt740_410.O17RevHuColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevHuColumn), value, Me.dt740_410.O17RevHuColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevBG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevBGColumn), Me.dt740_410.O17RevBGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevBGColumn), value, Me.dt740_410.O17RevBGColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevRO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevROColumn), Me.dt740_410.O17RevROColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevROColumn), value, Me.dt740_410.O17RevROColumn.ColumnName)
            End Set
        End Property
        
        Public Property O17RevHR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O17RevHRColumn), Me.dt740_410.O17RevHRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O17RevHRColumn), value, Me.dt740_410.O17RevHRColumn.ColumnName)
            End Set
        End Property
        
        Public Property O18Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O18Opz1Column), Me.dt740_410.O18Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O18Opz1Column), value, Me.dt740_410.O18Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O20Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O20Opz1Column), Me.dt740_410.O20Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O20Opz1Column), value, Me.dt740_410.O20Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O20Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O20Rev2Column), Me.dt740_410.O20Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O20Rev2Column), value, Me.dt740_410.O20Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O21Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O21Opz1Column), Me.dt740_410.O21Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O21Opz1Column), value, Me.dt740_410.O21Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O21Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O21Rev2Column), Me.dt740_410.O21Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O21Rev2Column), value, Me.dt740_410.O21Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O22Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O22Opz1Column), Me.dt740_410.O22Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O22Opz1Column), value, Me.dt740_410.O22Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O22Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O22Rev2Column), Me.dt740_410.O22Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O22Rev2Column), value, Me.dt740_410.O22Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O23Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O23Opz1Column), Me.dt740_410.O23Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O23Opz1Column), value, Me.dt740_410.O23Opz1Column.ColumnName)
            End Set
        End Property
        
        Public Property O23Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O23Rev2Column), Me.dt740_410.O23Rev2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O23Rev2Column), value, Me.dt740_410.O23Rev2Column.ColumnName)
            End Set
        End Property
        
        Public Property O24Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_410.O24Opz1Column), Me.dt740_410.O24Opz1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_410.O24Opz1Column), value, Me.dt740_410.O24Opz1Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

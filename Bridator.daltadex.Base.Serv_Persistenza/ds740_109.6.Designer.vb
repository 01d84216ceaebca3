Partial Public Class ds740_109
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_109Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property T105c3_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c3_Ecc_InsColumn), Me.dt740_109.T105c3_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T105c3_Ecc_InsColumn), value, Me.dt740_109.T105c3_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T105c3_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c3_Ecc_InsColumn), Me.dt740_109.T105c3_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T105c4_Ecc_Ins() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c4_Ecc_InsColumn), Me.dt740_109.T105c4_Ecc_InsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T105c4_Ecc_InsColumn), value, Me.dt740_109.T105c4_Ecc_InsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T105c4_Ecc_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c4_Ecc_InsColumn), Me.dt740_109.T105c4_Ecc_InsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T105c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c1Column), Me.dt740_109.T105c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T105c1Column), value, Me.dt740_109.T105c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T105c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c1Column), Me.dt740_109.T105c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T105c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c2Column), Me.dt740_109.T105c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T105c2Column), value, Me.dt740_109.T105c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T105c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c2Column), Me.dt740_109.T105c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T105c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c3Column), Me.dt740_109.T105c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T105c3Column), value, Me.dt740_109.T105c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T105c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c3Column), Me.dt740_109.T105c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T105c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c4Column), Me.dt740_109.T105c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T105c4Column), value, Me.dt740_109.T105c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T105c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c4Column), Me.dt740_109.T105c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T105c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c5Column), Me.dt740_109.T105c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T105c5Column), value, Me.dt740_109.T105c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T105c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T105c5Column), Me.dt740_109.T105c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredCompF24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.CredCompF24Column), Me.dt740_109.CredCompF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.CredCompF24Column), value, Me.dt740_109.CredCompF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredCompF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.CredCompF24Column), Me.dt740_109.CredCompF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T111c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T111c1Column), Me.dt740_109.T111c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T111c1Column), value, Me.dt740_109.T111c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T111c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T111c1Column), Me.dt740_109.T111c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T111c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T111c2Column), Me.dt740_109.T111c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T111c2Column), value, Me.dt740_109.T111c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T111c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T111c2Column), Me.dt740_109.T111c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T111c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T111c3Column), Me.dt740_109.T111c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T111c3Column), value, Me.dt740_109.T111c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T111c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T111c3Column), Me.dt740_109.T111c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T112c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T112c1Column), Me.dt740_109.T112c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T112c1Column), value, Me.dt740_109.T112c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T112c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T112c1Column), Me.dt740_109.T112c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T112c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T112c2Column), Me.dt740_109.T112c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T112c2Column), value, Me.dt740_109.T112c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T112c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T112c2Column), Me.dt740_109.T112c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T112c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T112c3Column), Me.dt740_109.T112c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T112c3Column), value, Me.dt740_109.T112c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T112c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T112c3Column), Me.dt740_109.T112c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T113() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T113Column), Me.dt740_109.T113Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T113Column), value, Me.dt740_109.T113Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T113(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T113Column), Me.dt740_109.T113Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T113Trust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T113TrustColumn), Me.dt740_109.T113TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.T113TrustColumn), value, Me.dt740_109.T113TrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T113Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_109.T113TrustColumn), Me.dt740_109.T113TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModPartR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_109.NumModPartRColumn), Me.dt740_109.NumModPartRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.NumModPartRColumn), value, Me.dt740_109.NumModPartRColumn.ColumnName)
            End Set
        End Property
        
        Public Property RataI_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_109.RataI_NovColumn), Me.dt740_109.RataI_NovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.RataI_NovColumn), value, Me.dt740_109.RataI_NovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataI_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_109.RataI_NovColumn), Me.dt740_109.RataI_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataII_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_109.RataII_NovColumn), Me.dt740_109.RataII_NovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.RataII_NovColumn), value, Me.dt740_109.RataII_NovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataII_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_109.RataII_NovColumn), Me.dt740_109.RataII_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIII_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_109.RataIII_NovColumn), Me.dt740_109.RataIII_NovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.RataIII_NovColumn), value, Me.dt740_109.RataIII_NovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIII_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_109.RataIII_NovColumn), Me.dt740_109.RataIII_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Annota1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.Annota1Column), Me.dt740_109.Annota1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.Annota1Column), value, Me.dt740_109.Annota1Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.Annota2Column), Me.dt740_109.Annota2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.Annota2Column), value, Me.dt740_109.Annota2Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.Annota3Column), Me.dt740_109.Annota3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.Annota3Column), value, Me.dt740_109.Annota3Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.Annota4Column), Me.dt740_109.Annota4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.Annota4Column), value, Me.dt740_109.Annota4Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.Annota5Column), Me.dt740_109.Annota5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.Annota5Column), value, Me.dt740_109.Annota5Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_109.Sys_NumArcColumn), Me.dt740_109.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_109.Sys_NumArcColumn), value, Me.dt740_109.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

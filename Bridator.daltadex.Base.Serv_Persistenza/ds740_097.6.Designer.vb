Partial Public Class ds740_097
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_097Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CreA9III() As Decimal
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CreA9IIIColumn)
                CreA9III = Me.GetFieldDec(r, Me.dt740_097.CreA9IIIColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.CreA9IIIColumn), r) Then Me.Item(Me.dt740_097.CreA9IIIColumn) = r
            End Get
            Set(ByVal value As Decimal)
                Dim r As Object = Me.Item(Me.dt740_097.CreA9IIIColumn)
                Me.SetField(r, value, Me.dt740_097.CreA9IIIColumn.ColumnName)
                Me.Item(Me.dt740_097.CreA9IIIColumn) = r
            End Set
        End Property
        
        Public ReadOnly Property CreA9III(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CreA9IIIColumn)
                CreA9III = Me.GetFieldDec(r, Me.dt740_097.CreA9IIIColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.CreA9IIIColumn), r) Then Me.Item(Me.dt740_097.CreA9IIIColumn) = r
            End Get
        End Property
        
        Public Property CreA3I() As Decimal
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CreA3IColumn)
                CreA3I = Me.GetFieldDec(r, Me.dt740_097.CreA3IColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.CreA3IColumn), r) Then Me.Item(Me.dt740_097.CreA3IColumn) = r
            End Get
            Set(ByVal value As Decimal)
                Dim r As Object = Me.Item(Me.dt740_097.CreA3IColumn)
                Me.SetField(r, value, Me.dt740_097.CreA3IColumn.ColumnName)
                Me.Item(Me.dt740_097.CreA3IColumn) = r
            End Set
        End Property
        
        Public ReadOnly Property CreA3I(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CreA3IColumn)
                CreA3I = Me.GetFieldDec(r, Me.dt740_097.CreA3IColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.CreA3IColumn), r) Then Me.Item(Me.dt740_097.CreA3IColumn) = r
            End Get
        End Property
        
        Public Property CreA3II() As Decimal
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CreA3IIColumn)
                CreA3II = Me.GetFieldDec(r, Me.dt740_097.CreA3IIColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.CreA3IIColumn), r) Then Me.Item(Me.dt740_097.CreA3IIColumn) = r
            End Get
            Set(ByVal value As Decimal)
                Dim r As Object = Me.Item(Me.dt740_097.CreA3IIColumn)
                Me.SetField(r, value, Me.dt740_097.CreA3IIColumn.ColumnName)
                Me.Item(Me.dt740_097.CreA3IIColumn) = r
            End Set
        End Property
        
        Public ReadOnly Property CreA3II(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CreA3IIColumn)
                CreA3II = Me.GetFieldDec(r, Me.dt740_097.CreA3IIColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.CreA3IIColumn), r) Then Me.Item(Me.dt740_097.CreA3IIColumn) = r
            End Get
        End Property
        
        Public Property CreA3III() As Decimal
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CreA3IIIColumn)
                CreA3III = Me.GetFieldDec(r, Me.dt740_097.CreA3IIIColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.CreA3IIIColumn), r) Then Me.Item(Me.dt740_097.CreA3IIIColumn) = r
            End Get
            Set(ByVal value As Decimal)
                Dim r As Object = Me.Item(Me.dt740_097.CreA3IIIColumn)
                Me.SetField(r, value, Me.dt740_097.CreA3IIIColumn.ColumnName)
                Me.Item(Me.dt740_097.CreA3IIIColumn) = r
            End Set
        End Property
        
        Public ReadOnly Property CreA3III(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CreA3IIIColumn)
                CreA3III = Me.GetFieldDec(r, Me.dt740_097.CreA3IIIColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.CreA3IIIColumn), r) Then Me.Item(Me.dt740_097.CreA3IIIColumn) = r
            End Get
        End Property
        
        Public Property AnnoPersAltQua() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoPersAltQuaColumn)
                AnnoPersAltQua = Me.GetFieldString(r, Me.dt740_097.AnnoPersAltQuaColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoPersAltQuaColumn), r) Then Me.Item(Me.dt740_097.AnnoPersAltQuaColumn) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoPersAltQuaColumn)
                Me.SetField(r, value, Me.dt740_097.AnnoPersAltQuaColumn.ColumnName)
                Me.Item(Me.dt740_097.AnnoPersAltQuaColumn) = r
            End Set
        End Property
        
        Public Property AnnoSosCos() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoSosCosColumn)
                AnnoSosCos = Me.GetFieldString(r, Me.dt740_097.AnnoSosCosColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoSosCosColumn), r) Then Me.Item(Me.dt740_097.AnnoSosCosColumn) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoSosCosColumn)
                Me.SetField(r, value, Me.dt740_097.AnnoSosCosColumn.ColumnName)
                Me.Item(Me.dt740_097.AnnoSosCosColumn) = r
            End Set
        End Property
        
        Public Property TrasfF24_4() As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_4Column)
                TrasfF24_4 = Me.GetFieldlong(r, Me.dt740_097.TrasfF24_4Column.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.TrasfF24_4Column), r) Then Me.Item(Me.dt740_097.TrasfF24_4Column) = r
            End Get
            Set(ByVal value As Long)
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_4Column)
                Me.SetField(r, value, Me.dt740_097.TrasfF24_4Column.ColumnName)
                Me.Item(Me.dt740_097.TrasfF24_4Column) = r
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_4(ByVal bolNegative As Boolean) As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_4Column)
                TrasfF24_4 = Me.GetFieldlong(r, Me.dt740_097.TrasfF24_4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.TrasfF24_4Column), r) Then Me.Item(Me.dt740_097.TrasfF24_4Column) = r
            End Get
        End Property
        
        Public Property AnnoPresIst() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoPresIstColumn)
                AnnoPresIst = Me.GetFieldString(r, Me.dt740_097.AnnoPresIstColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoPresIstColumn), r) Then Me.Item(Me.dt740_097.AnnoPresIstColumn) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoPresIstColumn)
                Me.SetField(r, value, Me.dt740_097.AnnoPresIstColumn.ColumnName)
                Me.Item(Me.dt740_097.AnnoPresIstColumn) = r
            End Set
        End Property
        
        Public Property AnnoInv() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoInvColumn)
                AnnoInv = Me.GetFieldString(r, Me.dt740_097.AnnoInvColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoInvColumn), r) Then Me.Item(Me.dt740_097.AnnoInvColumn) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoInvColumn)
                Me.SetField(r, value, Me.dt740_097.AnnoInvColumn.ColumnName)
                Me.Item(Me.dt740_097.AnnoInvColumn) = r
            End Set
        End Property
        
        Public Property CalCreA9I() As Short
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA9IColumn)
                CalCreA9I = Me.GetFieldShort(r, Me.dt740_097.CalCreA9IColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.CalCreA9IColumn), r) Then Me.Item(Me.dt740_097.CalCreA9IColumn) = r
            End Get
            Set(ByVal value As Short)
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA9IColumn)
                Me.SetField(r, value, Me.dt740_097.CalCreA9IColumn.ColumnName)
                Me.Item(Me.dt740_097.CalCreA9IColumn) = r
            End Set
        End Property
        
        Public Property CalCreA9II() As Short
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA9IIColumn)
                CalCreA9II = Me.GetFieldShort(r, Me.dt740_097.CalCreA9IIColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.CalCreA9IIColumn), r) Then Me.Item(Me.dt740_097.CalCreA9IIColumn) = r
            End Get
            Set(ByVal value As Short)
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA9IIColumn)
                Me.SetField(r, value, Me.dt740_097.CalCreA9IIColumn.ColumnName)
                Me.Item(Me.dt740_097.CalCreA9IIColumn) = r
            End Set
        End Property
        
        Public Property CalCreA9III() As Short
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA9IIIColumn)
                CalCreA9III = Me.GetFieldShort(r, Me.dt740_097.CalCreA9IIIColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.CalCreA9IIIColumn), r) Then Me.Item(Me.dt740_097.CalCreA9IIIColumn) = r
            End Get
            Set(ByVal value As Short)
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA9IIIColumn)
                Me.SetField(r, value, Me.dt740_097.CalCreA9IIIColumn.ColumnName)
                Me.Item(Me.dt740_097.CalCreA9IIIColumn) = r
            End Set
        End Property
        
        Public Property CalCreA3I() As Short
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA3IColumn)
                CalCreA3I = Me.GetFieldShort(r, Me.dt740_097.CalCreA3IColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.CalCreA3IColumn), r) Then Me.Item(Me.dt740_097.CalCreA3IColumn) = r
            End Get
            Set(ByVal value As Short)
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA3IColumn)
                Me.SetField(r, value, Me.dt740_097.CalCreA3IColumn.ColumnName)
                Me.Item(Me.dt740_097.CalCreA3IColumn) = r
            End Set
        End Property
        
        Public Property CalCreA3II() As Short
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA3IIColumn)
                CalCreA3II = Me.GetFieldShort(r, Me.dt740_097.CalCreA3IIColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.CalCreA3IIColumn), r) Then Me.Item(Me.dt740_097.CalCreA3IIColumn) = r
            End Get
            Set(ByVal value As Short)
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA3IIColumn)
                Me.SetField(r, value, Me.dt740_097.CalCreA3IIColumn.ColumnName)
                Me.Item(Me.dt740_097.CalCreA3IIColumn) = r
            End Set
        End Property
        
        Public Property CalCreA3III() As Short
            Get
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA3IIIColumn)
                CalCreA3III = Me.GetFieldShort(r, Me.dt740_097.CalCreA3IIIColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.CalCreA3IIIColumn), r) Then Me.Item(Me.dt740_097.CalCreA3IIIColumn) = r
            End Get
            Set(ByVal value As Short)
                Dim r As Object = Me.Item(Me.dt740_097.CalCreA3IIIColumn)
                Me.SetField(r, value, Me.dt740_097.CalCreA3IIIColumn.ColumnName)
                Me.Item(Me.dt740_097.CalCreA3IIIColumn) = r
            End Set
        End Property
        
        Public Property AnnoCompC2() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoCompC2Column)
                AnnoCompC2 = Me.GetFieldString(r, Me.dt740_097.AnnoCompC2Column.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoCompC2Column), r) Then Me.Item(Me.dt740_097.AnnoCompC2Column) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoCompC2Column)
                Me.SetField(r, value, Me.dt740_097.AnnoCompC2Column.ColumnName)
                Me.Item(Me.dt740_097.AnnoCompC2Column) = r
            End Set
        End Property
        
        Public Property TotCreCorrA3() As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TotCreCorrA3Column)
                TotCreCorrA3 = Me.GetFieldlong(r, Me.dt740_097.TotCreCorrA3Column.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.TotCreCorrA3Column), r) Then Me.Item(Me.dt740_097.TotCreCorrA3Column) = r
            End Get
            Set(ByVal value As Long)
                Dim r As Object = Me.Item(Me.dt740_097.TotCreCorrA3Column)
                Me.SetField(r, value, Me.dt740_097.TotCreCorrA3Column.ColumnName)
                Me.Item(Me.dt740_097.TotCreCorrA3Column) = r
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorrA3(ByVal bolNegative As Boolean) As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TotCreCorrA3Column)
                TotCreCorrA3 = Me.GetFieldlong(r, Me.dt740_097.TotCreCorrA3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.TotCreCorrA3Column), r) Then Me.Item(Me.dt740_097.TotCreCorrA3Column) = r
            End Get
        End Property
        
        Public Property TotCrePrec() As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TotCrePrecColumn)
                TotCrePrec = Me.GetFieldlong(r, Me.dt740_097.TotCrePrecColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.TotCrePrecColumn), r) Then Me.Item(Me.dt740_097.TotCrePrecColumn) = r
            End Get
            Set(ByVal value As Long)
                Dim r As Object = Me.Item(Me.dt740_097.TotCrePrecColumn)
                Me.SetField(r, value, Me.dt740_097.TotCrePrecColumn.ColumnName)
                Me.Item(Me.dt740_097.TotCrePrecColumn) = r
            End Set
        End Property
        
        Public ReadOnly Property TotCrePrec(ByVal bolNegative As Boolean) As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TotCrePrecColumn)
                TotCrePrec = Me.GetFieldlong(r, Me.dt740_097.TotCrePrecColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.TotCrePrecColumn), r) Then Me.Item(Me.dt740_097.TotCrePrecColumn) = r
            End Get
        End Property
        
        Public Property TrasfF24_5() As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_5Column)
                TrasfF24_5 = Me.GetFieldlong(r, Me.dt740_097.TrasfF24_5Column.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.TrasfF24_5Column), r) Then Me.Item(Me.dt740_097.TrasfF24_5Column) = r
            End Get
            Set(ByVal value As Long)
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_5Column)
                Me.SetField(r, value, Me.dt740_097.TrasfF24_5Column.ColumnName)
                Me.Item(Me.dt740_097.TrasfF24_5Column) = r
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_5(ByVal bolNegative As Boolean) As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_5Column)
                TrasfF24_5 = Me.GetFieldlong(r, Me.dt740_097.TrasfF24_5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.TrasfF24_5Column), r) Then Me.Item(Me.dt740_097.TrasfF24_5Column) = r
            End Get
        End Property
        
        Public Property AnnoC() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoCColumn)
                AnnoC = Me.GetFieldString(r, Me.dt740_097.AnnoCColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoCColumn), r) Then Me.Item(Me.dt740_097.AnnoCColumn) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoCColumn)
                Me.SetField(r, value, Me.dt740_097.AnnoCColumn.ColumnName)
                Me.Item(Me.dt740_097.AnnoCColumn) = r
            End Set
        End Property
        
        Public Property TrasfF24_6() As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_6Column)
                TrasfF24_6 = Me.GetFieldlong(r, Me.dt740_097.TrasfF24_6Column.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.TrasfF24_6Column), r) Then Me.Item(Me.dt740_097.TrasfF24_6Column) = r
            End Get
            Set(ByVal value As Long)
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_6Column)
                Me.SetField(r, value, Me.dt740_097.TrasfF24_6Column.ColumnName)
                Me.Item(Me.dt740_097.TrasfF24_6Column) = r
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_6(ByVal bolNegative As Boolean) As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_6Column)
                TrasfF24_6 = Me.GetFieldlong(r, Me.dt740_097.TrasfF24_6Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.TrasfF24_6Column), r) Then Me.Item(Me.dt740_097.TrasfF24_6Column) = r
            End Get
        End Property
        
        Public Property D150Euro() As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.D150EuroColumn)
                D150Euro = Me.GetFieldlong(r, Me.dt740_097.D150EuroColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.D150EuroColumn), r) Then Me.Item(Me.dt740_097.D150EuroColumn) = r
            End Get
            Set(ByVal value As Long)
                Dim r As Object = Me.Item(Me.dt740_097.D150EuroColumn)
                Me.SetField(r, value, Me.dt740_097.D150EuroColumn.ColumnName)
                Me.Item(Me.dt740_097.D150EuroColumn) = r
            End Set
        End Property
        
        Public ReadOnly Property D150Euro(ByVal bolNegative As Boolean) As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.D150EuroColumn)
                D150Euro = Me.GetFieldlong(r, Me.dt740_097.D150EuroColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.D150EuroColumn), r) Then Me.Item(Me.dt740_097.D150EuroColumn) = r
            End Get
        End Property
        
        Public Property AnnoCosD1() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoCosD1Column)
                AnnoCosD1 = Me.GetFieldString(r, Me.dt740_097.AnnoCosD1Column.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoCosD1Column), r) Then Me.Item(Me.dt740_097.AnnoCosD1Column) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoCosD1Column)
                Me.SetField(r, value, Me.dt740_097.AnnoCosD1Column.ColumnName)
                Me.Item(Me.dt740_097.AnnoCosD1Column) = r
            End Set
        End Property
        
        Public Property AnnoSpeC8() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoSpeC8Column)
                AnnoSpeC8 = Me.GetFieldString(r, Me.dt740_097.AnnoSpeC8Column.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoSpeC8Column), r) Then Me.Item(Me.dt740_097.AnnoSpeC8Column) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoSpeC8Column)
                Me.SetField(r, value, Me.dt740_097.AnnoSpeC8Column.ColumnName)
                Me.Item(Me.dt740_097.AnnoSpeC8Column) = r
            End Set
        End Property
        
        Public Property AnnoSosSpe() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoSosSpeColumn)
                AnnoSosSpe = Me.GetFieldString(r, Me.dt740_097.AnnoSosSpeColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoSosSpeColumn), r) Then Me.Item(Me.dt740_097.AnnoSosSpeColumn) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoSosSpeColumn)
                Me.SetField(r, value, Me.dt740_097.AnnoSosSpeColumn.ColumnName)
                Me.Item(Me.dt740_097.AnnoSosSpeColumn) = r
            End Set
        End Property
        
        Public Property TrasfF24_7() As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_7Column)
                TrasfF24_7 = Me.GetFieldlong(r, Me.dt740_097.TrasfF24_7Column.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dt740_097.TrasfF24_7Column), r) Then Me.Item(Me.dt740_097.TrasfF24_7Column) = r
            End Get
            Set(ByVal value As Long)
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_7Column)
                Me.SetField(r, value, Me.dt740_097.TrasfF24_7Column.ColumnName)
                Me.Item(Me.dt740_097.TrasfF24_7Column) = r
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_7(ByVal bolNegative As Boolean) As Long
            Get
                Dim r As Object = Me.Item(Me.dt740_097.TrasfF24_7Column)
                TrasfF24_7 = Me.GetFieldlong(r, Me.dt740_097.TrasfF24_7Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dt740_097.TrasfF24_7Column), r) Then Me.Item(Me.dt740_097.TrasfF24_7Column) = r
            End Get
        End Property
        
        Public Property AnnoInv62() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoInv62Column)
                AnnoInv62 = Me.GetFieldString(r, Me.dt740_097.AnnoInv62Column.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoInv62Column), r) Then Me.Item(Me.dt740_097.AnnoInv62Column) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoInv62Column)
                Me.SetField(r, value, Me.dt740_097.AnnoInv62Column.ColumnName)
                Me.Item(Me.dt740_097.AnnoInv62Column) = r
            End Set
        End Property
        
        Public Property AnnoRicCreImpE9() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoRicCreImpE9Column)
                AnnoRicCreImpE9 = Me.GetFieldString(r, Me.dt740_097.AnnoRicCreImpE9Column.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoRicCreImpE9Column), r) Then Me.Item(Me.dt740_097.AnnoRicCreImpE9Column) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoRicCreImpE9Column)
                Me.SetField(r, value, Me.dt740_097.AnnoRicCreImpE9Column.ColumnName)
                Me.Item(Me.dt740_097.AnnoRicCreImpE9Column) = r
            End Set
        End Property
        
        Public Property AnnoRifCreD8() As String
            Get
                Dim r As Object = Me.Item(Me.dt740_097.AnnoRifCreD8Column)
                AnnoRifCreD8 = Me.GetFieldString(r, Me.dt740_097.AnnoRifCreD8Column.ColumnName)
                If Not Object.Equals(Me.Item(Me.dt740_097.AnnoRifCreD8Column), r) Then Me.Item(Me.dt740_097.AnnoRifCreD8Column) = r
            End Get
            Set(ByVal value As String)
                Dim r As Object = Me.Item(Me.dt740_097.AnnoRifCreD8Column)
                Me.SetField(r, value, Me.dt740_097.AnnoRifCreD8Column.ColumnName)
                Me.Item(Me.dt740_097.AnnoRifCreD8Column) = r
            End Set
        End Property
        
    End Class
    
End Class

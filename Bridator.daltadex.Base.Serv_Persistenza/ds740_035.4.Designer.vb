Option Strict Off
Option Explicit On

Partial Public Class ds740_035
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_035Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_035 As _740_035DataTable
        
        Public Overloads ReadOnly Property Misura80_1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.Misura80_1Column)
                Misura80_1 = GetFieldlong(objValue, Me.dt740_035.Misura80_1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.Misura80_1Column), objValue) Then Me(Me.dt740_035.Misura80_1Column) = objValue
            End Get
        End Property
        
        Public Property S9_1() As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9_1Column)
                S9_1 = GetFieldlong(objValue, Me.dt740_035.S9_1Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.S9_1Column), objValue) Then Me(Me.dt740_035.S9_1Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.S9_1Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.S9_1Column.ColumnName)
                Me(Me.dt740_035.S9_1Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property S9_1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9_1Column)
                S9_1 = GetFieldlong(objValue, Me.dt740_035.S9_1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.S9_1Column), objValue) Then Me(Me.dt740_035.S9_1Column) = objValue
            End Get
        End Property
        
        Public Property PerdIll_1() As Long
            Get
                Dim objValue = Me(Me.dt740_035.PerdIll_1Column)
                PerdIll_1 = GetFieldlong(objValue, Me.dt740_035.PerdIll_1Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.PerdIll_1Column), objValue) Then Me(Me.dt740_035.PerdIll_1Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.PerdIll_1Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.PerdIll_1Column.ColumnName)
                Me(Me.dt740_035.PerdIll_1Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property PerdIll_1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.PerdIll_1Column)
                PerdIll_1 = GetFieldlong(objValue, Me.dt740_035.PerdIll_1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.PerdIll_1Column), objValue) Then Me(Me.dt740_035.PerdIll_1Column) = objValue
            End Get
        End Property
        
        Public Property S9Ill_1() As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9Ill_1Column)
                S9Ill_1 = GetFieldlong(objValue, Me.dt740_035.S9Ill_1Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.S9Ill_1Column), objValue) Then Me(Me.dt740_035.S9Ill_1Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.S9Ill_1Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.S9Ill_1Column.ColumnName)
                Me(Me.dt740_035.S9Ill_1Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property S9Ill_1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9Ill_1Column)
                S9Ill_1 = GetFieldlong(objValue, Me.dt740_035.S9Ill_1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.S9Ill_1Column), objValue) Then Me(Me.dt740_035.S9Ill_1Column) = objValue
            End Get
        End Property
        
        Public Property TotPerdite_1() As Long
            Get
                Dim objValue = Me(Me.dt740_035.TotPerdite_1Column)
                TotPerdite_1 = GetFieldlong(objValue, Me.dt740_035.TotPerdite_1Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.TotPerdite_1Column), objValue) Then Me(Me.dt740_035.TotPerdite_1Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.TotPerdite_1Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.TotPerdite_1Column.ColumnName)
                Me(Me.dt740_035.TotPerdite_1Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property TotPerdite_1(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.TotPerdite_1Column)
                TotPerdite_1 = GetFieldlong(objValue, Me.dt740_035.TotPerdite_1Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.TotPerdite_1Column), objValue) Then Me(Me.dt740_035.TotPerdite_1Column) = objValue
            End Get
        End Property
        
        Public Property HContOrd_2() As Long
            Get
                Dim objValue = Me(Me.dt740_035.HContOrd_2Column)
                HContOrd_2 = GetFieldlong(objValue, Me.dt740_035.HContOrd_2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.HContOrd_2Column), objValue) Then Me(Me.dt740_035.HContOrd_2Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.HContOrd_2Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.HContOrd_2Column.ColumnName)
                Me(Me.dt740_035.HContOrd_2Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property HContOrd_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.HContOrd_2Column)
                HContOrd_2 = GetFieldlong(objValue, Me.dt740_035.HContOrd_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.HContOrd_2Column), objValue) Then Me(Me.dt740_035.HContOrd_2Column) = objValue
            End Get
        End Property
        
        Public Property S284c11_2() As Long
            Get
                Dim objValue = Me(Me.dt740_035.S284c11_2Column)
                S284c11_2 = GetFieldlong(objValue, Me.dt740_035.S284c11_2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.S284c11_2Column), objValue) Then Me(Me.dt740_035.S284c11_2Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.S284c11_2Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.S284c11_2Column.ColumnName)
                Me(Me.dt740_035.S284c11_2Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property S284c11_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.S284c11_2Column)
                S284c11_2 = GetFieldlong(objValue, Me.dt740_035.S284c11_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.S284c11_2Column), objValue) Then Me(Me.dt740_035.S284c11_2Column) = objValue
            End Get
        End Property
        
        Public Property LM_2() As Long
            Get
                Dim objValue = Me(Me.dt740_035.LM_2Column)
                LM_2 = GetFieldlong(objValue, Me.dt740_035.LM_2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.LM_2Column), objValue) Then Me(Me.dt740_035.LM_2Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.LM_2Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.LM_2Column.ColumnName)
                Me(Me.dt740_035.LM_2Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property LM_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.LM_2Column)
                LM_2 = GetFieldlong(objValue, Me.dt740_035.LM_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.LM_2Column), objValue) Then Me(Me.dt740_035.LM_2Column) = objValue
            End Get
        End Property
        
        Public Property Misura80_2() As Long
            Get
                Dim objValue = Me(Me.dt740_035.Misura80_2Column)
                Misura80_2 = GetFieldlong(objValue, Me.dt740_035.Misura80_2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.Misura80_2Column), objValue) Then Me(Me.dt740_035.Misura80_2Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.Misura80_2Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.Misura80_2Column.ColumnName)
                Me(Me.dt740_035.Misura80_2Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property Misura80_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.Misura80_2Column)
                Misura80_2 = GetFieldlong(objValue, Me.dt740_035.Misura80_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.Misura80_2Column), objValue) Then Me(Me.dt740_035.Misura80_2Column) = objValue
            End Get
        End Property
        
        Public Property S9_2() As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9_2Column)
                S9_2 = GetFieldlong(objValue, Me.dt740_035.S9_2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.S9_2Column), objValue) Then Me(Me.dt740_035.S9_2Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.S9_2Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.S9_2Column.ColumnName)
                Me(Me.dt740_035.S9_2Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property S9_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9_2Column)
                S9_2 = GetFieldlong(objValue, Me.dt740_035.S9_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.S9_2Column), objValue) Then Me(Me.dt740_035.S9_2Column) = objValue
            End Get
        End Property
        
        Public Property PerdIll_2() As Long
            Get
                Dim objValue = Me(Me.dt740_035.PerdIll_2Column)
                PerdIll_2 = GetFieldlong(objValue, Me.dt740_035.PerdIll_2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.PerdIll_2Column), objValue) Then Me(Me.dt740_035.PerdIll_2Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.PerdIll_2Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.PerdIll_2Column.ColumnName)
                Me(Me.dt740_035.PerdIll_2Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property PerdIll_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.PerdIll_2Column)
                PerdIll_2 = GetFieldlong(objValue, Me.dt740_035.PerdIll_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.PerdIll_2Column), objValue) Then Me(Me.dt740_035.PerdIll_2Column) = objValue
            End Get
        End Property
        
        Public Property S9Ill_2() As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9Ill_2Column)
                S9Ill_2 = GetFieldlong(objValue, Me.dt740_035.S9Ill_2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.S9Ill_2Column), objValue) Then Me(Me.dt740_035.S9Ill_2Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.S9Ill_2Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.S9Ill_2Column.ColumnName)
                Me(Me.dt740_035.S9Ill_2Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property S9Ill_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9Ill_2Column)
                S9Ill_2 = GetFieldlong(objValue, Me.dt740_035.S9Ill_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.S9Ill_2Column), objValue) Then Me(Me.dt740_035.S9Ill_2Column) = objValue
            End Get
        End Property
        
        Public Property TotPerdite_2() As Long
            Get
                Dim objValue = Me(Me.dt740_035.TotPerdite_2Column)
                TotPerdite_2 = GetFieldlong(objValue, Me.dt740_035.TotPerdite_2Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.TotPerdite_2Column), objValue) Then Me(Me.dt740_035.TotPerdite_2Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.TotPerdite_2Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.TotPerdite_2Column.ColumnName)
                Me(Me.dt740_035.TotPerdite_2Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property TotPerdite_2(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.TotPerdite_2Column)
                TotPerdite_2 = GetFieldlong(objValue, Me.dt740_035.TotPerdite_2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.TotPerdite_2Column), objValue) Then Me(Me.dt740_035.TotPerdite_2Column) = objValue
            End Get
        End Property
        
        Public Property HContOrd_3() As Long
            Get
                Dim objValue = Me(Me.dt740_035.HContOrd_3Column)
                HContOrd_3 = GetFieldlong(objValue, Me.dt740_035.HContOrd_3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.HContOrd_3Column), objValue) Then Me(Me.dt740_035.HContOrd_3Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.HContOrd_3Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.HContOrd_3Column.ColumnName)
                Me(Me.dt740_035.HContOrd_3Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property HContOrd_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.HContOrd_3Column)
                HContOrd_3 = GetFieldlong(objValue, Me.dt740_035.HContOrd_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.HContOrd_3Column), objValue) Then Me(Me.dt740_035.HContOrd_3Column) = objValue
            End Get
        End Property
        
        Public Property S284c11_3() As Long
            Get
                Dim objValue = Me(Me.dt740_035.S284c11_3Column)
                S284c11_3 = GetFieldlong(objValue, Me.dt740_035.S284c11_3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.S284c11_3Column), objValue) Then Me(Me.dt740_035.S284c11_3Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.S284c11_3Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.S284c11_3Column.ColumnName)
                Me(Me.dt740_035.S284c11_3Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property S284c11_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.S284c11_3Column)
                S284c11_3 = GetFieldlong(objValue, Me.dt740_035.S284c11_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.S284c11_3Column), objValue) Then Me(Me.dt740_035.S284c11_3Column) = objValue
            End Get
        End Property
        
        Public Property LM_3() As Long
            Get
                Dim objValue = Me(Me.dt740_035.LM_3Column)
                LM_3 = GetFieldlong(objValue, Me.dt740_035.LM_3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.LM_3Column), objValue) Then Me(Me.dt740_035.LM_3Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.LM_3Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.LM_3Column.ColumnName)
                Me(Me.dt740_035.LM_3Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property LM_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.LM_3Column)
                LM_3 = GetFieldlong(objValue, Me.dt740_035.LM_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.LM_3Column), objValue) Then Me(Me.dt740_035.LM_3Column) = objValue
            End Get
        End Property
        
        Public Property Misura80_3() As Long
            Get
                Dim objValue = Me(Me.dt740_035.Misura80_3Column)
                Misura80_3 = GetFieldlong(objValue, Me.dt740_035.Misura80_3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.Misura80_3Column), objValue) Then Me(Me.dt740_035.Misura80_3Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.Misura80_3Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.Misura80_3Column.ColumnName)
                Me(Me.dt740_035.Misura80_3Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property Misura80_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.Misura80_3Column)
                Misura80_3 = GetFieldlong(objValue, Me.dt740_035.Misura80_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.Misura80_3Column), objValue) Then Me(Me.dt740_035.Misura80_3Column) = objValue
            End Get
        End Property
        
        Public Property S9_3() As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9_3Column)
                S9_3 = GetFieldlong(objValue, Me.dt740_035.S9_3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.S9_3Column), objValue) Then Me(Me.dt740_035.S9_3Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.S9_3Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.S9_3Column.ColumnName)
                Me(Me.dt740_035.S9_3Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property S9_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9_3Column)
                S9_3 = GetFieldlong(objValue, Me.dt740_035.S9_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.S9_3Column), objValue) Then Me(Me.dt740_035.S9_3Column) = objValue
            End Get
        End Property
        
        Public Property PerdIll_3() As Long
            Get
                Dim objValue = Me(Me.dt740_035.PerdIll_3Column)
                PerdIll_3 = GetFieldlong(objValue, Me.dt740_035.PerdIll_3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.PerdIll_3Column), objValue) Then Me(Me.dt740_035.PerdIll_3Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.PerdIll_3Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.PerdIll_3Column.ColumnName)
                Me(Me.dt740_035.PerdIll_3Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property PerdIll_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.PerdIll_3Column)
                PerdIll_3 = GetFieldlong(objValue, Me.dt740_035.PerdIll_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.PerdIll_3Column), objValue) Then Me(Me.dt740_035.PerdIll_3Column) = objValue
            End Get
        End Property
        
        Public Property S9Ill_3() As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9Ill_3Column)
                S9Ill_3 = GetFieldlong(objValue, Me.dt740_035.S9Ill_3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.S9Ill_3Column), objValue) Then Me(Me.dt740_035.S9Ill_3Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.S9Ill_3Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.S9Ill_3Column.ColumnName)
                Me(Me.dt740_035.S9Ill_3Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property S9Ill_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.S9Ill_3Column)
                S9Ill_3 = GetFieldlong(objValue, Me.dt740_035.S9Ill_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.S9Ill_3Column), objValue) Then Me(Me.dt740_035.S9Ill_3Column) = objValue
            End Get
        End Property
        
        Public Property TotPerdite_3() As Long
            Get
                Dim objValue = Me(Me.dt740_035.TotPerdite_3Column)
                TotPerdite_3 = GetFieldlong(objValue, Me.dt740_035.TotPerdite_3Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.TotPerdite_3Column), objValue) Then Me(Me.dt740_035.TotPerdite_3Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.TotPerdite_3Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.TotPerdite_3Column.ColumnName)
                Me(Me.dt740_035.TotPerdite_3Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property TotPerdite_3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.TotPerdite_3Column)
                TotPerdite_3 = GetFieldlong(objValue, Me.dt740_035.TotPerdite_3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.TotPerdite_3Column), objValue) Then Me(Me.dt740_035.TotPerdite_3Column) = objValue
            End Get
        End Property
        
        Public Property F_4() As Long
            Get
                Dim objValue = Me(Me.dt740_035.F_4Column)
                F_4 = GetFieldlong(objValue, Me.dt740_035.F_4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.F_4Column), objValue) Then Me(Me.dt740_035.F_4Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.F_4Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.F_4Column.ColumnName)
                Me(Me.dt740_035.F_4Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property F_4(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.F_4Column)
                F_4 = GetFieldlong(objValue, Me.dt740_035.F_4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.F_4Column), objValue) Then Me(Me.dt740_035.F_4Column) = objValue
            End Get
        End Property
        
        Public Property G_4() As Long
            Get
                Dim objValue = Me(Me.dt740_035.G_4Column)
                G_4 = GetFieldlong(objValue, Me.dt740_035.G_4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.G_4Column), objValue) Then Me(Me.dt740_035.G_4Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.G_4Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.G_4Column.ColumnName)
                Me(Me.dt740_035.G_4Column) = objValue
            End Set
        End Property
        
        Public ReadOnly Property G_4(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue = Me(Me.dt740_035.G_4Column)
                G_4 = GetFieldlong(objValue, Me.dt740_035.G_4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_035.G_4Column), objValue) Then Me(Me.dt740_035.G_4Column) = objValue
            End Get
        End Property
        
        Public Property S284c8_4() As Long
            Get
                Dim objValue = Me(Me.dt740_035.S284c8_4Column)
                S284c8_4 = GetFieldlong(objValue, Me.dt740_035.S284c8_4Column.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_035.S284c8_4Column), objValue) Then Me(Me.dt740_035.S284c8_4Column) = objValue
            End Get
            Set
                Dim objValue = Me(Me.dt740_035.S284c8_4Column)
                SetField(Of Long)(objValue, value, Me.dt740_035.S284c8_4Column.ColumnName)
                Me(Me.dt740_035.S284c8_4Column) = objValue
            End Set
        End Property
        
    End Class
    
End Class

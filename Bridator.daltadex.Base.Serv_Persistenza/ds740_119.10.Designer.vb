Partial Public Class ds740_119
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_119Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads ReadOnly Property S553ContIncr(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S553ContIncrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553ContIncrColumn)
                S553ContIncr = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S553ContIncrColumn), oReturn) Then Me(dt740_119.S553ContIncrColumn) = oReturn
            End Get
        End Property
        
        Public Property S553ContDecr() As Long
            Get
                Dim columnName As String = dt740_119.S553ContDecrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553ContDecrColumn)
                S553ContDecr = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S553ContDecrColumn), oReturn) Then Me(dt740_119.S553ContDecrColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S553ContDecrColumn), value, dt740_119.S553ContDecrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S553ContDecr(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S553ContDecrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553ContDecrColumn)
                S553ContDecr = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S553ContDecrColumn), oReturn) Then Me(dt740_119.S553ContDecrColumn) = oReturn
            End Get
        End Property
        
        Public Property S553ContValFin() As Long
            Get
                Dim columnName As String = dt740_119.S553ContValFinColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553ContValFinColumn)
                S553ContValFin = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S553ContValFinColumn), oReturn) Then Me(dt740_119.S553ContValFinColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S553ContValFinColumn), value, dt740_119.S553ContValFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S553ContValFin(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S553ContValFinColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553ContValFinColumn)
                S553ContValFin = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S553ContValFinColumn), oReturn) Then Me(dt740_119.S553ContValFinColumn) = oReturn
            End Get
        End Property
        
        Public Property S553ContValRealizzo() As Long
            Get
                Dim columnName As String = dt740_119.S553ContValRealizzoColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553ContValRealizzoColumn)
                S553ContValRealizzo = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S553ContValRealizzoColumn), oReturn) Then Me(dt740_119.S553ContValRealizzoColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S553ContValRealizzoColumn), value, dt740_119.S553ContValRealizzoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S553ContValRealizzo(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S553ContValRealizzoColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553ContValRealizzoColumn)
                S553ContValRealizzo = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S553ContValRealizzoColumn), oReturn) Then Me(dt740_119.S553ContValRealizzoColumn) = oReturn
            End Get
        End Property
        
        Public Property S553FiscValIni() As Long
            Get
                Dim columnName As String = dt740_119.S553FiscValIniColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553FiscValIniColumn)
                S553FiscValIni = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S553FiscValIniColumn), oReturn) Then Me(dt740_119.S553FiscValIniColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S553FiscValIniColumn), value, dt740_119.S553FiscValIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S553FiscValIni(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S553FiscValIniColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553FiscValIniColumn)
                S553FiscValIni = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S553FiscValIniColumn), oReturn) Then Me(dt740_119.S553FiscValIniColumn) = oReturn
            End Get
        End Property
        
        Public Property S553FiscIncr() As Long
            Get
                Dim columnName As String = dt740_119.S553FiscIncrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553FiscIncrColumn)
                S553FiscIncr = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S553FiscIncrColumn), oReturn) Then Me(dt740_119.S553FiscIncrColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S553FiscIncrColumn), value, dt740_119.S553FiscIncrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S553FiscIncr(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S553FiscIncrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553FiscIncrColumn)
                S553FiscIncr = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S553FiscIncrColumn), oReturn) Then Me(dt740_119.S553FiscIncrColumn) = oReturn
            End Get
        End Property
        
        Public Property S553FiscDecr() As Long
            Get
                Dim columnName As String = dt740_119.S553FiscDecrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553FiscDecrColumn)
                S553FiscDecr = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S553FiscDecrColumn), oReturn) Then Me(dt740_119.S553FiscDecrColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S553FiscDecrColumn), value, dt740_119.S553FiscDecrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S553FiscDecr(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S553FiscDecrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553FiscDecrColumn)
                S553FiscDecr = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S553FiscDecrColumn), oReturn) Then Me(dt740_119.S553FiscDecrColumn) = oReturn
            End Get
        End Property
        
        Public Property S553FiscValFin() As Long
            Get
                Dim columnName As String = dt740_119.S553FiscValFinColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553FiscValFinColumn)
                S553FiscValFin = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S553FiscValFinColumn), oReturn) Then Me(dt740_119.S553FiscValFinColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S553FiscValFinColumn), value, dt740_119.S553FiscValFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S553FiscValFin(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S553FiscValFinColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S553FiscValFinColumn)
                S553FiscValFin = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S553FiscValFinColumn), oReturn) Then Me(dt740_119.S553FiscValFinColumn) = oReturn
            End Get
        End Property
        
        Public Property S554TipoBeni() As String
            Get
                Dim columnName As String = dt740_119.S554TipoBeniColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554TipoBeniColumn)
                S554TipoBeni = GetFieldString(oReturn, columnName)
                If Not Object.Equals(Me(dt740_119.S554TipoBeniColumn), oReturn) Then Me(dt740_119.S554TipoBeniColumn) = oReturn
            End Get
            Set
                Me.SetField(Of String)(Me(dt740_119.S554TipoBeniColumn), value, dt740_119.S554TipoBeniColumn.ColumnName)
            End Set
        End Property
        
        Public Property S554Causa() As String
            Get
                Dim columnName As String = dt740_119.S554CausaColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554CausaColumn)
                S554Causa = GetFieldString(oReturn, columnName)
                If Not Object.Equals(Me(dt740_119.S554CausaColumn), oReturn) Then Me(dt740_119.S554CausaColumn) = oReturn
            End Get
            Set
                Me.SetField(Of String)(Me(dt740_119.S554CausaColumn), value, dt740_119.S554CausaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S554ValPrec() As Long
            Get
                Dim columnName As String = dt740_119.S554ValPrecColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ValPrecColumn)
                S554ValPrec = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554ValPrecColumn), oReturn) Then Me(dt740_119.S554ValPrecColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554ValPrecColumn), value, dt740_119.S554ValPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554ValPrec(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554ValPrecColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ValPrecColumn)
                S554ValPrec = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554ValPrecColumn), oReturn) Then Me(dt740_119.S554ValPrecColumn) = oReturn
            End Get
        End Property
        
        Public Property S554ContValIni() As Long
            Get
                Dim columnName As String = dt740_119.S554ContValIniColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContValIniColumn)
                S554ContValIni = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554ContValIniColumn), oReturn) Then Me(dt740_119.S554ContValIniColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554ContValIniColumn), value, dt740_119.S554ContValIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554ContValIni(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554ContValIniColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContValIniColumn)
                S554ContValIni = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554ContValIniColumn), oReturn) Then Me(dt740_119.S554ContValIniColumn) = oReturn
            End Get
        End Property
        
        Public Property S554ContIncr() As Long
            Get
                Dim columnName As String = dt740_119.S554ContIncrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContIncrColumn)
                S554ContIncr = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554ContIncrColumn), oReturn) Then Me(dt740_119.S554ContIncrColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554ContIncrColumn), value, dt740_119.S554ContIncrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554ContIncr(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554ContIncrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContIncrColumn)
                S554ContIncr = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554ContIncrColumn), oReturn) Then Me(dt740_119.S554ContIncrColumn) = oReturn
            End Get
        End Property
        
        Public Property S554ContDecr() As Long
            Get
                Dim columnName As String = dt740_119.S554ContDecrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContDecrColumn)
                S554ContDecr = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554ContDecrColumn), oReturn) Then Me(dt740_119.S554ContDecrColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554ContDecrColumn), value, dt740_119.S554ContDecrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554ContDecr(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554ContDecrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContDecrColumn)
                S554ContDecr = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554ContDecrColumn), oReturn) Then Me(dt740_119.S554ContDecrColumn) = oReturn
            End Get
        End Property
        
        Public Property S554ContValFin() As Long
            Get
                Dim columnName As String = dt740_119.S554ContValFinColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContValFinColumn)
                S554ContValFin = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554ContValFinColumn), oReturn) Then Me(dt740_119.S554ContValFinColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554ContValFinColumn), value, dt740_119.S554ContValFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554ContValFin(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554ContValFinColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContValFinColumn)
                S554ContValFin = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554ContValFinColumn), oReturn) Then Me(dt740_119.S554ContValFinColumn) = oReturn
            End Get
        End Property
        
        Public Property S554ContValRealizzo() As Long
            Get
                Dim columnName As String = dt740_119.S554ContValRealizzoColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContValRealizzoColumn)
                S554ContValRealizzo = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554ContValRealizzoColumn), oReturn) Then Me(dt740_119.S554ContValRealizzoColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554ContValRealizzoColumn), value, dt740_119.S554ContValRealizzoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554ContValRealizzo(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554ContValRealizzoColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554ContValRealizzoColumn)
                S554ContValRealizzo = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554ContValRealizzoColumn), oReturn) Then Me(dt740_119.S554ContValRealizzoColumn) = oReturn
            End Get
        End Property
        
        Public Property S554FiscValIni() As Long
            Get
                Dim columnName As String = dt740_119.S554FiscValIniColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554FiscValIniColumn)
                S554FiscValIni = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554FiscValIniColumn), oReturn) Then Me(dt740_119.S554FiscValIniColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554FiscValIniColumn), value, dt740_119.S554FiscValIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554FiscValIni(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554FiscValIniColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554FiscValIniColumn)
                S554FiscValIni = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554FiscValIniColumn), oReturn) Then Me(dt740_119.S554FiscValIniColumn) = oReturn
            End Get
        End Property
        
        Public Property S554FiscIncr() As Long
            Get
                Dim columnName As String = dt740_119.S554FiscIncrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554FiscIncrColumn)
                S554FiscIncr = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554FiscIncrColumn), oReturn) Then Me(dt740_119.S554FiscIncrColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554FiscIncrColumn), value, dt740_119.S554FiscIncrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554FiscIncr(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554FiscIncrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554FiscIncrColumn)
                S554FiscIncr = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554FiscIncrColumn), oReturn) Then Me(dt740_119.S554FiscIncrColumn) = oReturn
            End Get
        End Property
        
        Public Property S554FiscDecr() As Long
            Get
                Dim columnName As String = dt740_119.S554FiscDecrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554FiscDecrColumn)
                S554FiscDecr = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554FiscDecrColumn), oReturn) Then Me(dt740_119.S554FiscDecrColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554FiscDecrColumn), value, dt740_119.S554FiscDecrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554FiscDecr(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554FiscDecrColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554FiscDecrColumn)
                S554FiscDecr = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554FiscDecrColumn), oReturn) Then Me(dt740_119.S554FiscDecrColumn) = oReturn
            End Get
        End Property
        
        Public Property S554FiscValFin() As Long
            Get
                Dim columnName As String = dt740_119.S554FiscValFinColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554FiscValFinColumn)
                S554FiscValFin = GetFieldlong(oReturn, columnName, False)
                If Not Object.Equals(Me(dt740_119.S554FiscValFinColumn), oReturn) Then Me(dt740_119.S554FiscValFinColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Long)(Me(dt740_119.S554FiscValFinColumn), value, dt740_119.S554FiscValFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S554FiscValFin(ByVal bolNegative As Boolean) As Long
            Get
                Dim columnName As String = dt740_119.S554FiscValFinColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.S554FiscValFinColumn)
                S554FiscValFin = GetFieldlong(oReturn, columnName, bolNegative)
                If Not Object.Equals(Me(dt740_119.S554FiscValFinColumn), oReturn) Then Me(dt740_119.S554FiscValFinColumn) = oReturn
            End Get
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim columnName As String = dt740_119.Sys_IdentityColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.Sys_IdentityColumn)
                Sys_Identity = GetFieldInt(oReturn, columnName)
                If Not Object.Equals(Me(dt740_119.Sys_IdentityColumn), oReturn) Then Me(dt740_119.Sys_IdentityColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Integer)(Me(dt740_119.Sys_IdentityColumn), value, dt740_119.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Dim columnName As String = dt740_119.Sys_ProcessIdColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.Sys_ProcessIdColumn)
                Sys_ProcessId = GetFieldInt(oReturn, columnName)
                If Not Object.Equals(Me(dt740_119.Sys_ProcessIdColumn), oReturn) Then Me(dt740_119.Sys_ProcessIdColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Integer)(Me(dt740_119.Sys_ProcessIdColumn), value, dt740_119.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Dim columnName As String = dt740_119.Sys_UserNumberColumn.ColumnName
                Dim oReturn As Object = Me(dt740_119.Sys_UserNumberColumn)
                Sys_UserNumber = GetFieldInt(oReturn, columnName)
                If Not Object.Equals(Me(dt740_119.Sys_UserNumberColumn), oReturn) Then Me(dt740_119.Sys_UserNumberColumn) = oReturn
            End Get
            Set
                Me.SetField(Of Integer)(Me(dt740_119.Sys_UserNumberColumn), value, dt740_119.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

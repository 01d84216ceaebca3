Option Strict Off
Option Explicit On

Partial Public Class ds740_223
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_223Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property Comp_RU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_RUColumn), Me.dt740_223.Comp_RUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_RW() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_RWColumn), Me.dt740_223.Comp_RWColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_RWColumn), value, Me.dt740_223.Comp_RWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_RW(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_RWColumn), Me.dt740_223.Comp_RWColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_FC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_FCColumn), Me.dt740_223.Comp_FCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_FCColumn), value, Me.dt740_223.Comp_FCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_FC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_FCColumn), Me.dt740_223.Comp_FCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_AC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_ACColumn), Me.dt740_223.Comp_ACColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_ACColumn), value, Me.dt740_223.Comp_ACColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_AC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_ACColumn), Me.dt740_223.Comp_ACColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_LM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_LMColumn), Me.dt740_223.Comp_LMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_LMColumn), value, Me.dt740_223.Comp_LMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_LM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_LMColumn), Me.dt740_223.Comp_LMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_LC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_LCColumn), Me.dt740_223.Comp_LCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_LCColumn), value, Me.dt740_223.Comp_LCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_LC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_LCColumn), Me.dt740_223.Comp_LCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_DI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_DIColumn), Me.dt740_223.Comp_DIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_DIColumn), value, Me.dt740_223.Comp_DIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_DI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_DIColumn), Me.dt740_223.Comp_DIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_VO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_VOColumn), Me.dt740_223.Comp_VOColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_VOColumn), value, Me.dt740_223.Comp_VOColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_VO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_VOColumn), Me.dt740_223.Comp_VOColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_NR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_NRColumn), Me.dt740_223.Comp_NRColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_NRColumn), value, Me.dt740_223.Comp_NRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_NR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_NRColumn), Me.dt740_223.Comp_NRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_RN() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_RNColumn), Me.dt740_223.Comp_RNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_RNColumn), value, Me.dt740_223.Comp_RNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_RN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_RNColumn), Me.dt740_223.Comp_RNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_IVSCollab() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_IVSCollabColumn), Me.dt740_223.Comp_IVSCollabColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_IVSCollabColumn), value, Me.dt740_223.Comp_IVSCollabColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_IVSCollab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_IVSCollabColumn), Me.dt740_223.Comp_IVSCollabColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_Studi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_StudiColumn), Me.dt740_223.Comp_StudiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_StudiColumn), value, Me.dt740_223.Comp_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_Studi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_StudiColumn), Me.dt740_223.Comp_StudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Descr1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_223.Descr1Column), Me.dt740_223.Descr1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_223.Descr1Column), value, Me.dt740_223.Descr1Column.ColumnName)
            End Set
        End Property
        
        Public Property Descr2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_223.Descr2Column), Me.dt740_223.Descr2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_223.Descr2Column), value, Me.dt740_223.Descr2Column.ColumnName)
            End Set
        End Property
        
        Public Property Descr3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_223.Descr3Column), Me.dt740_223.Descr3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_223.Descr3Column), value, Me.dt740_223.Descr3Column.ColumnName)
            End Set
        End Property
        
        Public Property ImpRMXVII_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpRMXVII_IAccColumn), Me.dt740_223.ImpRMXVII_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.ImpRMXVII_IAccColumn), value, Me.dt740_223.ImpRMXVII_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpRMXVII_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpRMXVII_IAccColumn), Me.dt740_223.ImpRMXVII_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpRMXVII_IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpRMXVII_IIAccColumn), Me.dt740_223.ImpRMXVII_IIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.ImpRMXVII_IIAccColumn), value, Me.dt740_223.ImpRMXVII_IIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpRMXVII_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpRMXVII_IIAccColumn), Me.dt740_223.ImpRMXVII_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpICIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpICIAccColumn), Me.dt740_223.ImpICIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.ImpICIAccColumn), value, Me.dt740_223.ImpICIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpICIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpICIAccColumn), Me.dt740_223.ImpICIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpICIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpICIIAccColumn), Me.dt740_223.ImpICIIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.ImpICIIAccColumn), value, Me.dt740_223.ImpICIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpICIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.ImpICIIAccColumn), Me.dt740_223.ImpICIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp_CP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_CPColumn), Me.dt740_223.Comp_CPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_223.Comp_CPColumn), value, Me.dt740_223.Comp_CPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp_CP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_223.Comp_CPColumn), Me.dt740_223.Comp_CPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_223.Sys_IdentityColumn), Me.dt740_223.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt740_223.Sys_IdentityColumn), value, Me.dt740_223.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

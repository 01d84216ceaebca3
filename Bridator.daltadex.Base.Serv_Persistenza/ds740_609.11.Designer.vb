Option Strict Off
Option Explicit On

Imports System



Partial Public Class ds740_609
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_609Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property P61Tipo16 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P61Tipo16Column), Me.dt740_609.P61Tipo16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P61Tipo16Column), value, Me.dt740_609.P61Tipo16Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo30 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P61Tipo30Column), Me.dt740_609.P61Tipo30Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P61Tipo30Column), value, Me.dt740_609.P61Tipo30Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo31 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P61Tipo31Column), Me.dt740_609.P61Tipo31Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P61Tipo31Column), value, Me.dt740_609.P61Tipo31Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo32 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P61Tipo32Column), Me.dt740_609.P61Tipo32Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P61Tipo32Column), value, Me.dt740_609.P61Tipo32Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Tipo33 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P61Tipo33Column), Me.dt740_609.P61Tipo33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P61Tipo33Column), value, Me.dt740_609.P61Tipo33Column.ColumnName)
            End Set
        End Property
        
        Public Property P61Immobili As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P61ImmobiliColumn), Me.dt740_609.P61ImmobiliColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P61ImmobiliColumn), value, Me.dt740_609.P61ImmobiliColumn.ColumnName)
            End Set
        End Property
        
        Public Property P71Tipo1 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P71Tipo1Column), Me.dt740_609.P71Tipo1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P71Tipo1Column), value, Me.dt740_609.P71Tipo1Column.ColumnName)
            End Set
        End Property
        
        Public Property P71Tipo2 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P71Tipo2Column), Me.dt740_609.P71Tipo2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P71Tipo2Column), value, Me.dt740_609.P71Tipo2Column.ColumnName)
            End Set
        End Property
        
        Public Property P71Tipo3 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P71Tipo3Column), Me.dt740_609.P71Tipo3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P71Tipo3Column), value, Me.dt740_609.P71Tipo3Column.ColumnName)
            End Set
        End Property
        
        Public Property P72Canoni As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P72CanoniColumn), Me.dt740_609.P72CanoniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P72CanoniColumn), value, Me.dt740_609.P72CanoniColumn.ColumnName)
            End Set
        End Property
        
        Public Property Promemo As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.PromemoColumn), Me.dt740_609.PromemoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.PromemoColumn), value, Me.dt740_609.PromemoColumn.ColumnName)
            End Set
        End Property
        
        Public Property P8Tot_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P8Tot_IrpefColumn), Me.dt740_609.P8Tot_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P8Tot_IrpefColumn), value, Me.dt740_609.P8Tot_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8Tot_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P8Tot_IrpefColumn), Me.dt740_609.P8Tot_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P15Altro_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P15Altro_IrpefColumn), Me.dt740_609.P15Altro_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P15Altro_IrpefColumn), value, Me.dt740_609.P15Altro_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P15Altro_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P15Altro_IrpefColumn), Me.dt740_609.P15Altro_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P26ONG_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P26ONG_IrpefColumn), Me.dt740_609.P26ONG_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P26ONG_IrpefColumn), value, Me.dt740_609.P26ONG_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P26ONG_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P26ONG_IrpefColumn), Me.dt740_609.P26ONG_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P26ONLUS_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P26ONLUS_IrpefColumn), Me.dt740_609.P26ONLUS_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P26ONLUS_IrpefColumn), value, Me.dt740_609.P26ONLUS_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P26ONLUS_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P26ONLUS_IrpefColumn), Me.dt740_609.P26ONLUS_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P83_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P83_IrpefColumn), Me.dt740_609.P83_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P83_IrpefColumn), value, Me.dt740_609.P83_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P83_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P83_IrpefColumn), Me.dt740_609.P83_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P27_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P27_IrpefColumn), Me.dt740_609.P27_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P27_IrpefColumn), value, Me.dt740_609.P27_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P27_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P27_IrpefColumn), Me.dt740_609.P27_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P28_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P28_IrpefColumn), Me.dt740_609.P28_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P28_IrpefColumn), value, Me.dt740_609.P28_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P28_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P28_IrpefColumn), Me.dt740_609.P28_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P29_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P29_IrpefColumn), Me.dt740_609.P29_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P29_IrpefColumn), value, Me.dt740_609.P29_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P29_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P29_IrpefColumn), Me.dt740_609.P29_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P30_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P30_IrpefColumn), Me.dt740_609.P30_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P30_IrpefColumn), value, Me.dt740_609.P30_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P30_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P30_IrpefColumn), Me.dt740_609.P30_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P39_Irpef As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P39_IrpefColumn), Me.dt740_609.P39_IrpefColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P39_IrpefColumn), value, Me.dt740_609.P39_IrpefColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P39_Irpef(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P39_IrpefColumn), Me.dt740_609.P39_IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P60_TotRate50 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P60_TotRate50Column), Me.dt740_609.P60_TotRate50Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P60_TotRate50Column), value, Me.dt740_609.P60_TotRate50Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P60_TotRate50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P60_TotRate50Column), Me.dt740_609.P60_TotRate50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P60_TotRate110 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P60_TotRate110Column), Me.dt740_609.P60_TotRate110Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P60_TotRate110Column), value, Me.dt740_609.P60_TotRate110Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P60_TotRate110(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P60_TotRate110Column), Me.dt740_609.P60_TotRate110Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P60_TotRate90 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P60_TotRate90Column), Me.dt740_609.P60_TotRate90Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P60_TotRate90Column), value, Me.dt740_609.P60_TotRate90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P60_TotRate90(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P60_TotRate90Column), Me.dt740_609.P60_TotRate90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P60_TotRate70 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P60_TotRate70Column), Me.dt740_609.P60_TotRate70Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P60_TotRate70Column), value, Me.dt740_609.P60_TotRate70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P60_TotRate70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P60_TotRate70Column), Me.dt740_609.P60_TotRate70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P14TotCanoneMin35 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P14TotCanoneMin35Column), Me.dt740_609.P14TotCanoneMin35Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P14TotCanoneMin35Column), value, Me.dt740_609.P14TotCanoneMin35Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P14TotCanoneMin35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P14TotCanoneMin35Column), Me.dt740_609.P14TotCanoneMin35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P14TotCanoneSup35 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P14TotCanoneSup35Column), Me.dt740_609.P14TotCanoneSup35Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_609.P14TotCanoneSup35Column), value, Me.dt740_609.P14TotCanoneSup35Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

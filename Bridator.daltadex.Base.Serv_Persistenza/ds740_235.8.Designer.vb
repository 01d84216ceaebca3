Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base

Partial Public Class ds740_235
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_235Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.TotRNoImpAgrColumn), Me.dt740_235.TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotFondNoImp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.TotFondNoImpColumn), Me.dt740_235.TotFondNoImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.TotFondNoImpColumn), value, Me.dt740_235.TotFondNoImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotFondNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_235.TotFondNoImpColumn), Me.dt740_235.TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property R_AreaFab As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_235.R_AreaFabColumn), Me.dt740_235.R_AreaFabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.R_AreaFabColumn), value, Me.dt740_235.R_AreaFabColumn.ColumnName)
            End Set
        End Property
        
        Public Property ValAreaFab As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.ValAreaFabColumn), Me.dt740_235.ValAreaFabColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.ValAreaFabColumn), value, Me.dt740_235.ValAreaFabColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ValAreaFab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_235.ValAreaFabColumn), Me.dt740_235.ValAreaFabColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property StampaRed As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_235.StampaRedColumn), Me.dt740_235.StampaRedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.StampaRedColumn), value, Me.dt740_235.StampaRedColumn.ColumnName)
            End Set
        End Property
        
        Public Property Esonero As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.EsoneroColumn), Me.dt740_235.EsoneroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.EsoneroColumn), value, Me.dt740_235.EsoneroColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarImm As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.DatVarImmColumn), Me.dt740_235.DatVarImmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.DatVarImmColumn), value, Me.dt740_235.DatVarImmColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarImm As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.OraVarImmColumn), Me.dt740_235.OraVarImmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.OraVarImmColumn), value, Me.dt740_235.OraVarImmColumn.ColumnName)
            End Set
        End Property
        
        Public Property Acquisto As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.AcquistoColumn), Me.dt740_235.AcquistoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.AcquistoColumn), value, Me.dt740_235.AcquistoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Vendita As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.VenditaColumn), Me.dt740_235.VenditaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.VenditaColumn), value, Me.dt740_235.VenditaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImmobileSeq As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.ImmobileSeqColumn), Me.dt740_235.ImmobileSeqColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.ImmobileSeqColumn), value, Me.dt740_235.ImmobileSeqColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarPoss As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.DatVarPossColumn), Me.dt740_235.DatVarPossColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.DatVarPossColumn), value, Me.dt740_235.DatVarPossColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarPoss As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_235.OraVarPossColumn), Me.dt740_235.OraVarPossColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.OraVarPossColumn), value, Me.dt740_235.OraVarPossColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_235.Sys_IdentityColumn), Me.dt740_235.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.Sys_IdentityColumn), value, Me.dt740_235.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_235.Sys_ProcessIdColumn), Me.dt740_235.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.Sys_ProcessIdColumn), value, Me.dt740_235.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_235.Sys_UserNumberColumn), Me.dt740_235.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_235.Sys_UserNumberColumn), value, Me.dt740_235.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

' Exposes each column of a 740_236 row as a typed property, so callers read and write fields by
' name instead of indexing the row. Each getter looks up the row's current cell through the
' matching column object on dt740_236. It passes that cell and the column's name to a base-class
' reader chosen by type: GetFieldShort, GetFieldString or GetFieldInt. Each setter passes the
' current cell, the new value and the column name to the base SetField, with a type argument
' matching the property. The properties keep no state of their own, so these properties and direct
' row indexing see the same data.
Option Strict Off
Option Explicit On

Partial Public Class ds740_236
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_236Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' StampaRed is a Short, so its value must fit from -32768 to 32767. Under Option Strict
        ''' Off, assigning a wider value such as an Integer 40000 compiles, but the conversion
        ''' overflows at run time before the setter body runs.
        ''' </summary>
        Public Property StampaRed() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.StampaRedColumn), Me.dt740_236.StampaRedColumn.ColumnName)
            End Get
            Set
                ' The existing cell Me(column) goes in ahead of the new value, so SetField
                ' receives the old value, the new value and the column name together.
                Me.SetField(Of Short)(Me(Me.dt740_236.StampaRedColumn), value, Me.dt740_236.StampaRedColumn.ColumnName)
            End Set
        End Property
        
        Public Property IntStor() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.IntStorColumn), Me.dt740_236.IntStorColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.IntStorColumn), value, Me.dt740_236.IntStorColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DatVarImm and OraVarImm, like DatVarPoss and OraVarPoss, are plain strings, and these
        ''' accessors do no parsing or format checking. Whatever text is assigned goes to SetField
        ''' unchanged.
        ''' </summary>
        Public Property DatVarImm() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.DatVarImmColumn), Me.dt740_236.DatVarImmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.DatVarImmColumn), value, Me.dt740_236.DatVarImmColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarImm() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.OraVarImmColumn), Me.dt740_236.OraVarImmColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.OraVarImmColumn), value, Me.dt740_236.OraVarImmColumn.ColumnName)
            End Set
        End Property
        
        Public Property Acquisto() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.AcquistoColumn), Me.dt740_236.AcquistoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.AcquistoColumn), value, Me.dt740_236.AcquistoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Vendita() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.VenditaColumn), Me.dt740_236.VenditaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.VenditaColumn), value, Me.dt740_236.VenditaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImmobileSeq() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.ImmobileSeqColumn), Me.dt740_236.ImmobileSeqColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.ImmobileSeqColumn), value, Me.dt740_236.ImmobileSeqColumn.ColumnName)
            End Set
        End Property
        
        Public Property EsenIrpef() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.EsenIrpefColumn), Me.dt740_236.EsenIrpefColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.EsenIrpefColumn), value, Me.dt740_236.EsenIrpefColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarPoss() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.DatVarPossColumn), Me.dt740_236.DatVarPossColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.DatVarPossColumn), value, Me.dt740_236.DatVarPossColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarPoss() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_236.OraVarPossColumn), Me.dt740_236.OraVarPossColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_236.OraVarPossColumn), value, Me.dt740_236.OraVarPossColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PercRid and CalcRid use the same Short reader and writer as StampaRed, so the same range
        ''' limit applies.
        ''' </summary>
        Public Property PercRid() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.PercRidColumn), Me.dt740_236.PercRidColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.PercRidColumn), value, Me.dt740_236.PercRidColumn.ColumnName)
            End Set
        End Property
        
        Public Property CalcRid() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_236.CalcRidColumn), Me.dt740_236.CalcRidColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_236.CalcRidColumn), value, Me.dt740_236.CalcRidColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Sys_ columns are Integer and go through GetFieldInt and SetField(Of Integer). A
        ''' wider value, for example a Long 3000000000 assigned under Option Strict Off, overflows
        ''' on conversion.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_236.Sys_IdentityColumn), Me.dt740_236.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt740_236.Sys_IdentityColumn), value, Me.dt740_236.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_236.Sys_ProcessIdColumn), Me.dt740_236.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt740_236.Sys_ProcessIdColumn), value, Me.dt740_236.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_UserNumber follows the same pattern. A new column needs a property that pairs its
        ''' column object from dt740_236 with the reader and SetField type matching that column's
        ''' type.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_236.Sys_UserNumberColumn), Me.dt740_236.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt740_236.Sys_UserNumberColumn), value, Me.dt740_236.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class

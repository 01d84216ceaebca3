Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property IrapVirtuale10 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.IrapVirtuale10Column), Me.dt740_044.IrapVirtuale10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.IrapVirtuale10Column), value, Me.dt740_044.IrapVirtuale10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IrapVirtuale10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.IrapVirtuale10Column), Me.dt740_044.IrapVirtuale10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod15 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod15Column), Me.dt740_044.VarDimCod15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod15Column), value, Me.dt740_044.VarDimCod15Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagIrapPersDip As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_044.FlagIrapPersDipColumn), Me.dt740_044.FlagIrapPersDipColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.FlagIrapPersDipColumn), value, Me.dt740_044.FlagIrapPersDipColumn.ColumnName)
            End Set
        End Property
        
        Public Property IrapDipendente As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.IrapDipendenteColumn), Me.dt740_044.IrapDipendenteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.IrapDipendenteColumn), value, Me.dt740_044.IrapDipendenteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IrapDipendente(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.IrapDipendenteColumn), Me.dt740_044.IrapDipendenteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod16 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod16Column), Me.dt740_044.VarDimCod16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod16Column), value, Me.dt740_044.VarDimCod16Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal16 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal16Column), Me.dt740_044.VarDimVal16Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal16Column), value, Me.dt740_044.VarDimVal16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal16Column), Me.dt740_044.VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod17 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod17Column), Me.dt740_044.VarDimCod17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod17Column), value, Me.dt740_044.VarDimCod17Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal17 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal17Column), Me.dt740_044.VarDimVal17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal17Column), value, Me.dt740_044.VarDimVal17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal17Column), Me.dt740_044.VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod19 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod19Column), Me.dt740_044.VarDimCod19Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod19Column), value, Me.dt740_044.VarDimCod19Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal19 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal19Column), Me.dt740_044.VarDimVal19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal19Column), value, Me.dt740_044.VarDimVal19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal19Column), Me.dt740_044.VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod20 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod20Column), Me.dt740_044.VarDimCod20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod20Column), value, Me.dt740_044.VarDimCod20Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal20 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal20Column), Me.dt740_044.VarDimVal20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal20Column), value, Me.dt740_044.VarDimVal20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal20Column), Me.dt740_044.VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod21 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod21Column), Me.dt740_044.VarDimCod21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod21Column), value, Me.dt740_044.VarDimCod21Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal21 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal21Column), Me.dt740_044.VarDimVal21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal21Column), value, Me.dt740_044.VarDimVal21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal21Column), Me.dt740_044.VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod22 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod22Column), Me.dt740_044.VarDimCod22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod22Column), value, Me.dt740_044.VarDimCod22Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal22 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal22Column), Me.dt740_044.VarDimVal22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal22Column), value, Me.dt740_044.VarDimVal22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal22Column), Me.dt740_044.VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod23 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod23Column), Me.dt740_044.VarDimCod23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod23Column), value, Me.dt740_044.VarDimCod23Column.ColumnName)
            End Set
        End Property
        
        Public Property ImuDed As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImuDedColumn), Me.dt740_044.ImuDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ImuDedColumn), value, Me.dt740_044.ImuDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImuDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ImuDedColumn), Me.dt740_044.ImuDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod26 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod26Column), Me.dt740_044.VarDimCod26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod26Column), value, Me.dt740_044.VarDimCod26Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal26 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal26Column), Me.dt740_044.VarDimVal26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal26Column), value, Me.dt740_044.VarDimVal26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal26Column), Me.dt740_044.VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod27 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod27Column), Me.dt740_044.VarDimCod27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod27Column), value, Me.dt740_044.VarDimCod27Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal27 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal27Column), Me.dt740_044.VarDimVal27Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal27Column), value, Me.dt740_044.VarDimVal27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal27Column), Me.dt740_044.VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod28 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod28Column), Me.dt740_044.VarDimCod28Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod28Column), value, Me.dt740_044.VarDimCod28Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal28 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal28Column), Me.dt740_044.VarDimVal28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal28Column), value, Me.dt740_044.VarDimVal28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal28Column), Me.dt740_044.VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod29 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod29Column), Me.dt740_044.VarDimCod29Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod29Column), value, Me.dt740_044.VarDimCod29Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal29 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal29Column), Me.dt740_044.VarDimVal29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal29Column), value, Me.dt740_044.VarDimVal29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal29Column), Me.dt740_044.VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod30 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.VarDimCod30Column), Me.dt740_044.VarDimCod30Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimCod30Column), value, Me.dt740_044.VarDimCod30Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal30 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal30Column), Me.dt740_044.VarDimVal30Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.VarDimVal30Column), value, Me.dt740_044.VarDimVal30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.VarDimVal30Column), Me.dt740_044.VarDimVal30Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

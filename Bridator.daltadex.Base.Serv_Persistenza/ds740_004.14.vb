Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_004
    Inherits DataSetBase
    
    Partial Public Class _740_004Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read-only and with no parameterless form, unlike the other amounts. The caller's
        ''' bolNegative goes straight to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property ReddEstero_Ires(bolNegative As Boolean) As Long
            Get
                ' Each getter follows the same three steps: copy the cell into obj, convert it,
                ' then assign obj back to the column only if it no longer matches the cell. A plain
                ' read therefore leaves the row unchanged and raises no column-change events.
                Dim obj As Object = Me(Me.dt740_004.ReddEstero_IresColumn)
                ' GetFieldlong receives the cell value, the column's name and the caller's
                ' bolNegative. Its Long result is stored in ret before any write-back, so the
                ' value returned is the one computed here, whatever happens to the cell
                ' afterwards.
                Dim ret As Long=Me.GetFieldlong(obj, Me.dt740_004.ReddEstero_IresColumn.ColumnName, bolNegative)
                ' Object.Equals compares the boxed values by type and value. DBNull against DBNull
                ' is equal, and a Long 5 against a Long 5 is equal, so nothing is written. A Long
                ' 5 against an Integer 5 is not equal, so the cell is assigned and the column
                ' converts the 5 back to Long.
                If Not Object.Equals(Me(Me.dt740_004.ReddEstero_IresColumn), obj) Then Me(Me.dt740_004.ReddEstero_IresColumn) = obj
                Return ret
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless form always passes False for bolNegative. Use the Boolean overload
        ''' when the stored amount may be negative.
        ''' </summary>
        Public Overloads Property ReddEsodati As Long
            Get
                Dim obj As Object = Me(Me.dt740_004.ReddEsodatiColumn)
                ' Passing False is the only difference from the ReddEsodati(bolNegative) overload
                ' below. Both read the same cell, so ReddEsodati and ReddEsodati(False) make
                ' identical calls and return the same number.
                Dim ret As Long=Me.GetFieldlong(obj, Me.dt740_004.ReddEsodatiColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_004.ReddEsodatiColumn), obj) Then Me(Me.dt740_004.ReddEsodatiColumn) = obj
                Return ret
            End Get
            Set (value As Long)
                ' The current cell value and the new value both go to SetField. Whatever obj holds
                ' afterwards is what the column receives, so keep the write-back after the call.
                Dim obj as Object=Me(Me.dt740_004.ReddEsodatiColumn)
                Me.SetField(obj, value, Me.dt740_004.ReddEsodatiColumn.ColumnName)
                ' This assignment runs on every set, even when value equals the stored number, so
                ' column-change events fire each time. If SetField throws, this line never runs
                ' and the cell keeps its previous value.
                Me(Me.dt740_004.ReddEsodatiColumn)=obj
            End Set
        End Property
        
        ''' <summary>
        ''' A read-only property with a parameter: code can read ReddEsodati(True) but cannot assign
        ''' to it. All writes go through the parameterless ReddEsodati setter above.
        ''' </summary>
        Public Overloads ReadOnly Property ReddEsodati(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_004.ReddEsodatiColumn)
                Dim ret As Long=Me.GetFieldlong(obj, Me.dt740_004.ReddEsodatiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_004.ReddEsodatiColumn), obj) Then Me(Me.dt740_004.ReddEsodatiColumn) = obj
                Return ret
            End Get
        End Property
        
        Public Overloads Property NaviCrociera As Long
            Get
                Dim obj As Object = Me(Me.dt740_004.NaviCrocieraColumn)
                Dim ret As Long=Me.GetFieldlong(obj, Me.dt740_004.NaviCrocieraColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_004.NaviCrocieraColumn), obj) Then Me(Me.dt740_004.NaviCrocieraColumn) = obj
                Return ret
            End Get
            Set (value As Long)
                Dim obj as Object=Me(Me.dt740_004.NaviCrocieraColumn)
                Me.SetField(obj, value, Me.dt740_004.NaviCrocieraColumn.ColumnName)
                Me(Me.dt740_004.NaviCrocieraColumn)=obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property NaviCrociera(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_004.NaviCrocieraColumn)
                Dim ret As Long=Me.GetFieldlong(obj, Me.dt740_004.NaviCrocieraColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_004.NaviCrocieraColumn), obj) Then Me(Me.dt740_004.NaviCrocieraColumn) = obj
                Return ret
            End Get
        End Property
        
        Public Overloads Property ReddAttTrasf As Long
            Get
                Dim obj As Object = Me(Me.dt740_004.ReddAttTrasfColumn)
                Dim ret As Long=Me.GetFieldlong(obj, Me.dt740_004.ReddAttTrasfColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_004.ReddAttTrasfColumn), obj) Then Me(Me.dt740_004.ReddAttTrasfColumn) = obj
                Return ret
            End Get
            Set (value As Long)
                Dim obj as Object=Me(Me.dt740_004.ReddAttTrasfColumn)
                Me.SetField(obj, value, Me.dt740_004.ReddAttTrasfColumn.ColumnName)
                Me(Me.dt740_004.ReddAttTrasfColumn)=obj
            End Set
        End Property
        
        Public Overloads ReadOnly Property ReddAttTrasf(bolNegative As Boolean) As Long
            Get
                Dim obj As Object = Me(Me.dt740_004.ReddAttTrasfColumn)
                Dim ret As Long=Me.GetFieldlong(obj, Me.dt740_004.ReddAttTrasfColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_004.ReddAttTrasfColumn), obj) Then Me(Me.dt740_004.ReddAttTrasfColumn) = obj
                Return ret
            End Get
        End Property
        
        ''' <summary>
        ''' This flag uses GetFieldShort, which takes no negative switch, unlike the Long amounts
        ''' above.
        ''' </summary>
        Public Property ErogLib_c2_Flag As Short
            Get
                Dim obj As Object = Me(Me.dt740_004.ErogLib_c2_FlagColumn)
                ' The Short return type matches the column's stored type, which is also Short, so
                ' no wider conversion sits between the cell and the caller.
                Dim ret As Short=Me.GetFieldShort(obj, Me.dt740_004.ErogLib_c2_FlagColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_004.ErogLib_c2_FlagColumn), obj) Then Me(Me.dt740_004.ErogLib_c2_FlagColumn) = obj
                Return ret
            End Get
            Set (value As Short)
                Dim obj as Object=Me(Me.dt740_004.ErogLib_c2_FlagColumn)
                ' value already has type Short, so a flag outside -32,768 to 32,767 never reaches
                ' SetField. The caller's conversion to Short fails first, for example with 40000.
                Me.SetField(obj, value, Me.dt740_004.ErogLib_c2_FlagColumn.ColumnName)
                Me(Me.dt740_004.ErogLib_c2_FlagColumn)=obj
            End Set
        End Property
        
        ''' <summary>
        ''' The archive number is the only text field. It uses the same read, convert and write-back
        ''' steps as the numeric ones.
        ''' </summary>
        Public Property Sys_NumArc As String
            Get
                ' Text goes through GetFieldString, which takes no bolNegative argument. The same
                ' compare-then-write-back step applies, so a plain read of the archive number does
                ' not touch the row.
                Dim obj As Object = Me(Me.dt740_004.Sys_NumArcColumn)
                Dim ret As String=Me.GetFieldString(obj, Me.dt740_004.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_004.Sys_NumArcColumn), obj) Then Me(Me.dt740_004.Sys_NumArcColumn) = obj
                Return ret
            End Get
            Set (value As String)
                Dim obj as Object=Me(Me.dt740_004.Sys_NumArcColumn)
                Me.SetField(obj, value, Me.dt740_004.Sys_NumArcColumn.ColumnName)
                ' The column allows at most three characters. If obj holds a longer string when it
                ' is assigned here, the DataColumn raises an ArgumentException and the cell keeps
                ' its old value.
                Me(Me.dt740_004.Sys_NumArcColumn)=obj
            End Set
        End Property
        
        Public Property Sys_Identity As Integer
            Get
                Dim obj As Object = Me(Me.dt740_004.Sys_IdentityColumn)
                Dim ret As Integer=Me.GetFieldInt(obj, Me.dt740_004.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_004.Sys_IdentityColumn), obj) Then Me(Me.dt740_004.Sys_IdentityColumn) = obj
                Return ret
            End Get
            Set (value As Integer)
                Dim obj as Object=Me(Me.dt740_004.Sys_IdentityColumn)
                Me.SetField(obj, value, Me.dt740_004.Sys_IdentityColumn.ColumnName)
                ' Writing here replaces the number the table generated for this row. The column
                ' rejects DBNull, so for a row already in the table, a DBNull left in obj by
                ' SetField makes this assignment raise a NoNullAllowedException.
                Me(Me.dt740_004.Sys_IdentityColumn)=obj
            End Set
        End Property
        
        Public Property Sys_NumDic As Integer
            Get
                Dim obj As Object = Me(Me.dt740_004.Sys_NumDicColumn)
                Dim ret As Integer=Me.GetFieldInt(obj, Me.dt740_004.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_004.Sys_NumDicColumn), obj) Then Me(Me.dt740_004.Sys_NumDicColumn) = obj
                Return ret
            End Get
            Set (value As Integer)
                Dim obj as Object=Me(Me.dt740_004.Sys_NumDicColumn)
                Me.SetField(obj, value, Me.dt740_004.Sys_NumDicColumn.ColumnName)
                ' The column has no default and refuses DBNull, so this setter, or a direct write,
                ' has to give a new row its Sys_NumDic before Rows.Add accepts it.
                Me(Me.dt740_004.Sys_NumDicColumn)=obj
            End Set
        End Property
        
    End Class
    
End Class

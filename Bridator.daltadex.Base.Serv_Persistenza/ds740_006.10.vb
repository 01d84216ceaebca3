' Exposes selected columns of one table row as typed properties, grouped as a text code column and
' a Long value column that share a numeric suffix. Every accessor finds its DataColumn through the
' row's dt740_006 table reference, reads the raw cell with the DataRow indexer, and passes that
' cell together with the column's name to the base class helpers GetFieldString or GetFieldlong.
' All setters go through SetField in the same way. Each Long column also has a read-only overload
' taking a Boolean that is forwarded to GetFieldlong, while the parameterless getter always passes
' False. Option Strict Off lets assignments to these properties convert implicitly.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data

Partial Public Class ds740_006
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-write Long accessor for the VarAumVal29 cell. It shares its name with the Boolean
        ''' overload below, and VB picks between them by argument count, so row.VarAumVal29 binds
        ''' here while row.VarAumVal29(True) binds to the read-only form.
        ''' </summary>
        Public Property VarAumVal29() As Long
            Get
                ' The third argument is fixed at False, so reading through this form gives the
                ' same result as calling the overload with bolNegative set to False. What that
                ' flag changes is decided inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal29Column), Me.dt740_006.VarAumVal29Column.ColumnName, False)
            End Get
            Set
                ' The current cell value and the column name are handed to SetField together with
                ' the new value, instead of assigning Me(column) directly. The base class
                ' therefore receives the old value, the new value and the name in one call, and no
                ' sign handling is applied here.
                Me.SetField(Me(Me.dt740_006.VarAumVal29Column), value, Me.dt740_006.VarAumVal29Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has no setter, so a value can only be stored through the parameterless
        ''' VarAumVal29.
        ''' </summary>
        Public ReadOnly Property VarAumVal29(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged. For example, row.VarAumVal29(True) calls
                ' GetFieldlong(cell, column name, True), and row.VarAumVal29(False) is equivalent
                ' to the parameterless getter.
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal29Column), Me.dt740_006.VarAumVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String accessor for the code column that pairs with VarAumVal30 by suffix. Unlike the
        ''' Long columns it has no Boolean overload, since GetFieldString is called with only the
        ''' cell and the column name.
        ''' </summary>
        Public Property VarAumCod30() As String
            Get
                ' The name is read from the DataColumn object on each call instead of being
                ' written as a literal, so the helper always receives the name the table schema
                ' currently holds.
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod30Column), Me.dt740_006.VarAumCod30Column.ColumnName)
            End Get
            Set
                ' SetField is called for String and Long columns alike, so these setters do no
                ' type-specific work themselves.
                Me.SetField(Me(Me.dt740_006.VarAumCod30Column), value, Me.dt740_006.VarAumCod30Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern as VarAumVal29: a parameterless read-write form whose getter
        ''' pins the Boolean flag to False.
        ''' </summary>
        Public Property VarAumVal30() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal30Column), Me.dt740_006.VarAumVal30Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal30Column), value, Me.dt740_006.VarAumVal30Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only companion for VarAumVal30. When a Long column is added, both the read-write
        ''' property and this kind of overload are needed to match the rest of the class.
        ''' </summary>
        Public ReadOnly Property VarAumVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal30Column), Me.dt740_006.VarAumVal30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The suffixes in this class are not contiguous (30 is followed by 33), so each code and
        ''' value pair is bound to its own column property on the table and must be written out
        ''' individually.
        ''' </summary>
        Public Property VarAumCod33() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod33Column), Me.dt740_006.VarAumCod33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod33Column), value, Me.dt740_006.VarAumCod33Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because Option Strict is Off, an assignment such as row.VarAumVal33 = someString
        ''' compiles and is converted to Long before SetField runs. A non-numeric string therefore
        ''' fails at run time rather than at compile time.
        ''' </summary>
        Public Property VarAumVal33() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal33Column), Me.dt740_006.VarAumVal33Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal33Column), value, Me.dt740_006.VarAumVal33Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Me(column) uses the DataRow indexer that takes a DataColumn, so the cell is located by
        ''' column object rather than by name or ordinal.
        ''' </summary>
        Public ReadOnly Property VarAumVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal33Column), Me.dt740_006.VarAumVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarAumCod34 and VarAumVal34 are separate cells. Setting one never touches the other, so
        ''' the caller must keep a code and its value consistent.
        ''' </summary>
        Public Property VarAumCod34() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod34Column), Me.dt740_006.VarAumCod34Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod34Column), value, Me.dt740_006.VarAumCod34Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal34Column), Me.dt740_006.VarAumVal34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal34Column), value, Me.dt740_006.VarAumVal34Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' In this class the Boolean overload exists for every Long column and for none of the
        ''' String columns.
        ''' </summary>
        Public ReadOnly Property VarAumVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal34Column), Me.dt740_006.VarAumVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod35() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod35Column), Me.dt740_006.VarAumCod35Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod35Column), value, Me.dt740_006.VarAumCod35Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal35Column), Me.dt740_006.VarAumVal35Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal35Column), value, Me.dt740_006.VarAumVal35Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal35Column), Me.dt740_006.VarAumVal35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Getters read the cell at the moment of the call, returning the default version that the
        ''' DataRow indexer provides. Edits made earlier on the same row are therefore visible
        ''' immediately.
        ''' </summary>
        Public Property VarAumCod39() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod39Column), Me.dt740_006.VarAumCod39Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod39Column), value, Me.dt740_006.VarAumCod39Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal39() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal39Column), Me.dt740_006.VarAumVal39Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal39Column), value, Me.dt740_006.VarAumVal39Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal39(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal39Column), Me.dt740_006.VarAumVal39Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod41() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod41Column), Me.dt740_006.VarAumCod41Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod41Column), value, Me.dt740_006.VarAumCod41Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal41Column), Me.dt740_006.VarAumVal41Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal41Column), value, Me.dt740_006.VarAumVal41Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal41Column), Me.dt740_006.VarAumVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From suffix 43 through 47 the numbers run consecutively. Each suffix still has its own
        ''' code accessor, value accessor and Boolean value overload.
        ''' </summary>
        Public Property VarAumCod43() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod43Column), Me.dt740_006.VarAumCod43Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod43Column), value, Me.dt740_006.VarAumCod43Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal43Column), Me.dt740_006.VarAumVal43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal43Column), value, Me.dt740_006.VarAumVal43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal43Column), Me.dt740_006.VarAumVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod44() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod44Column), Me.dt740_006.VarAumCod44Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod44Column), value, Me.dt740_006.VarAumCod44Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal44() As Long
            Get
                ' As in every parameterless Long getter here, the literal False is the only
                ' difference from the overload that follows.
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal44Column), Me.dt740_006.VarAumVal44Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal44Column), value, Me.dt740_006.VarAumVal44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal44Column), Me.dt740_006.VarAumVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod45() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod45Column), Me.dt740_006.VarAumCod45Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod45Column), value, Me.dt740_006.VarAumCod45Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal45Column), Me.dt740_006.VarAumVal45Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal45Column), value, Me.dt740_006.VarAumVal45Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal45Column), Me.dt740_006.VarAumVal45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod46() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod46Column), Me.dt740_006.VarAumCod46Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod46Column), value, Me.dt740_006.VarAumCod46Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal46Column), Me.dt740_006.VarAumVal46Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal46Column), value, Me.dt740_006.VarAumVal46Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal46Column), Me.dt740_006.VarAumVal46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod47() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod47Column), Me.dt740_006.VarAumCod47Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod47Column), value, Me.dt740_006.VarAumCod47Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal47Column), Me.dt740_006.VarAumVal47Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal47Column), value, Me.dt740_006.VarAumVal47Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal47Column), Me.dt740_006.VarAumVal47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The 53 and 54 pairs use the same three-accessor shape as the lower suffixes. Changing
        ''' how one Long column is read means changing both of its getters, because the overloads do
        ''' not call each other.
        ''' </summary>
        Public Property VarAumCod53() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod53Column), Me.dt740_006.VarAumCod53Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod53Column), value, Me.dt740_006.VarAumCod53Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal53() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal53Column), Me.dt740_006.VarAumVal53Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal53Column), value, Me.dt740_006.VarAumVal53Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal53(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal53Column), Me.dt740_006.VarAumVal53Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod54() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod54Column), Me.dt740_006.VarAumCod54Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumCod54Column), value, Me.dt740_006.VarAumCod54Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This getter and its overload each look up the column through dt740_006 independently,
        ''' rather than one delegating to the other.
        ''' </summary>
        Public Property VarAumVal54() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal54Column), Me.dt740_006.VarAumVal54Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_006.VarAumVal54Column), value, Me.dt740_006.VarAumVal54Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal54(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.VarAumVal54Column), Me.dt740_006.VarAumVal54Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarAumCod56 follows the same String pattern: the cell comes from the indexer, the name
        ''' comes from the column, and conversion is left to GetFieldString.
        ''' </summary>
        Public Property VarAumCod56() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.VarAumCod56Column), Me.dt740_006.VarAumCod56Column.ColumnName)
            End Get
            Set
                ' As with every setter in this class, nothing checks the value before SetField, so
                ' a Nothing string is passed straight through.
                Me.SetField(Me(Me.dt740_006.VarAumCod56Column), value, Me.dt740_006.VarAumCod56Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

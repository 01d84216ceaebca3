Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The getter passes False for bolNegative, so reading VarDimVal48 returns the same as
        ''' VarDimVal48(False). Assignments can only go through this parameterless form, because the
        ''' overload that takes the flag is read-only.
        ''' </summary>
        Public Property VarDimVal48() As Long
            Get
                ' The cell value and the column name both come from the same column object in
                ' dtIMP_072, so the value handed to GetFieldlong and the name passed with it
                ' always refer to the same field.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal48Column), Me.dtIMP_072.VarDimVal48Column.ColumnName, False)
            End Get
            Set
                ' Writes go through SetField of the base row rather than assigning the indexer
                ' directly, as every setter in this row does. Any handling SetField applies to
                ' values therefore holds for all the fields here alike.
                Me.SetField(Me(Me.dtIMP_072.VarDimVal48Column), value, Me.dtIMP_072.VarDimVal48Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic allows this second property with the same name because its parameter list
        ''' differs. Callers pick the negative-value reading by passing the flag, and the value of
        ''' bolNegative is handed to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property VarDimVal48(ByVal bolNegative As Boolean) As Long
            Get
                ' Both VarDimVal48 forms read the same cell of the same column, and the flag is
                ' the only argument that differs between them. So VarDimVal48 and
                ' VarDimVal48(False) agree for any stored value. Only VarDimVal48(True) can give a
                ' different number for that cell, depending on what GetFieldlong does with the
                ' flag.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal48Column), Me.dtIMP_072.VarDimVal48Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code fields are read with GetFieldString, which takes no negative-value flag. For that
        ''' reason the codes have a single read/write property and no read-only overload like the
        ''' amounts.
        ''' </summary>
        Public Property VarDimCod49() As String
            Get
                ' Me(...) calls the row's default property with a column object, the same call
                ' that dsTraIMP_Dichiarazione.24.vb writes out as Me.Item(...). The cell comes
                ' back typed as Object and GetFieldString receives it with the column name, so how
                ' an empty cell reads here is decided inside that helper, not in this property.
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod49Column), Me.dtIMP_072.VarDimCod49Column.ColumnName)
            End Get
            Set
                ' Under Option Strict Off, a non-String value assigned here is converted before
                ' the setter body runs: VarDimCod49 = 7 hands the string "7" to SetField. No type
                ' argument is written in this file's setters, so the compiler picks the SetField
                ' overload from the argument types.
                Me.SetField(Me(Me.dtIMP_072.VarDimCod49Column), value, Me.dtIMP_072.VarDimCod49Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading VarDimVal49 bare or with empty parentheses, as VarDimVal49(), binds to this
        ''' property. Only an argument convertible to Boolean selects the read-only overload below.
        ''' </summary>
        Public Property VarDimVal49() As Long
            Get
                ' The False is a literal, not a field or setting, so the default reading of
                ' VarDimVal49 cannot be switched at run time. The overload below is the only way
                ' for a caller to choose the other reading.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal49Column), Me.dtIMP_072.VarDimVal49Column.ColumnName, False)
            End Get
            Set
                ' Under Option Strict Off, a Double assigned to this Long property is rounded to
                ' the even neighbour before SetField sees it: 2.5 becomes 2 and 3.5 becomes 4. A
                ' value beyond the Long range, such as 1E+19, throws an OverflowException during
                ' that conversion, so SetField is never called.
                Me.SetField(Me(Me.dtIMP_072.VarDimVal49Column), value, Me.dtIMP_072.VarDimVal49Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' No value is cached between calls, and every read goes back to the cell. A write through
        ''' VarDimVal49 is therefore seen by the next read of this overload, whichever flag is
        ''' passed.
        ''' </summary>
        Public ReadOnly Property VarDimVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal49Column), Me.dtIMP_072.VarDimVal49Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod50() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod50Column), Me.dtIMP_072.VarDimCod50Column.ColumnName)
            End Get
            Set
                ' Assigning Nothing to this String property passes Nothing to SetField. Assigning
                ' Nothing to any Long property in the row reaches SetField as 0 instead, because
                ' Visual Basic converts Nothing to a value type's default.
                Me.SetField(Me(Me.dtIMP_072.VarDimCod50Column), value, Me.dtIMP_072.VarDimCod50Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal50() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal50Column), Me.dtIMP_072.VarDimVal50Column.ColumnName, False)
            End Get
            Set
                ' Arguments are evaluated left to right, so the current cell is read through
                ' Me(...) before the call. SetField thus receives the old cell content, the new
                ' Long and the column name together, in that order.
                Me.SetField(Me(Me.dtIMP_072.VarDimVal50Column), value, Me.dtIMP_072.VarDimVal50Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal50Column), Me.dtIMP_072.VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod52() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod52Column), Me.dtIMP_072.VarDimCod52Column.ColumnName)
            End Get
            Set
                ' Strings such as "" or "   " are handed to SetField as they are. This property
                ' does no trimming, length check or emptiness check of its own.
                Me.SetField(Me(Me.dtIMP_072.VarDimCod52Column), value, Me.dtIMP_072.VarDimCod52Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal52() As Long
            Get
                ' Under Option Strict Off, callers may store this Long in a narrower variable
                ' without a cast. That conversion throws an OverflowException once the stored
                ' amount exceeds 2,147,483,647, for example when 3,000,000,000 is put into an
                ' Integer.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal52Column), Me.dtIMP_072.VarDimVal52Column.ColumnName, False)
            End Get
            Set
                ' A String assigned here goes through Visual Basic's numeric conversion.
                ' VarDimVal52 = "120" stores 120, while VarDimVal52 = "abc" throws an
                ' InvalidCastException before SetField is reached.
                Me.SetField(Me(Me.dtIMP_072.VarDimVal52Column), value, Me.dtIMP_072.VarDimVal52Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal52(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal52Column), Me.dtIMP_072.VarDimVal52Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod53() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod53Column), Me.dtIMP_072.VarDimCod53Column.ColumnName)
            End Get
            Set
                ' A Boolean assigned to a code is converted to its text, so VarDimCod53 = True
                ' passes "True" to SetField instead of failing at compile time.
                Me.SetField(Me(Me.dtIMP_072.VarDimCod53Column), value, Me.dtIMP_072.VarDimCod53Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal53() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal53Column), Me.dtIMP_072.VarDimVal53Column.ColumnName, False)
            End Get
            Set
                ' A Boolean assigned to an amount converts by Visual Basic rules to -1 for True
                ' and 0 for False, so VarDimVal53 = True stores -1, not 1.
                Me.SetField(Me(Me.dtIMP_072.VarDimVal53Column), value, Me.dtIMP_072.VarDimVal53Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal53(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal53Column), Me.dtIMP_072.VarDimVal53Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod55() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod55Column), Me.dtIMP_072.VarDimCod55Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod55Column), value, Me.dtIMP_072.VarDimCod55Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal55() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal55Column), Me.dtIMP_072.VarDimVal55Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal55Column), value, Me.dtIMP_072.VarDimVal55Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal55(ByVal bolNegative As Boolean) As Long
            Get
                ' Under Option Strict Off the flag converts implicitly as well. VarDimVal55(0)
                ' reads as with False and VarDimVal55(3) as with True, because any nonzero number
                ' becomes True.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal55Column), Me.dtIMP_072.VarDimVal55Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod56() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod56Column), Me.dtIMP_072.VarDimCod56Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod56Column), value, Me.dtIMP_072.VarDimCod56Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal56() As Long
            Get
                ' Adding amounts read here is Long arithmetic with Visual Basic's default overflow
                ' checking. VarDimVal56 + VarDimVal57, with both at 5,000,000,000,000,000,000,
                ' passes 9,223,372,036,854,775,807 and throws an OverflowException.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal56Column), Me.dtIMP_072.VarDimVal56Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal56Column), value, Me.dtIMP_072.VarDimVal56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal56(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal56Column), Me.dtIMP_072.VarDimVal56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod57() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod57Column), Me.dtIMP_072.VarDimCod57Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod57Column), value, Me.dtIMP_072.VarDimCod57Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal57() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal57Column), Me.dtIMP_072.VarDimVal57Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal57Column), value, Me.dtIMP_072.VarDimVal57Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal57Column), Me.dtIMP_072.VarDimVal57Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod58() As String
            Get
                ' Comparisons on codes follow Visual Basic string rules, where the = operator
                ' treats Nothing and "" as equal. If VarDimCod58 = "" Then is therefore True
                ' whether GetFieldString returns an empty string or Nothing.
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod58Column), Me.dtIMP_072.VarDimCod58Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod58Column), value, Me.dtIMP_072.VarDimCod58Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal58() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal58Column), Me.dtIMP_072.VarDimVal58Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal58Column), value, Me.dtIMP_072.VarDimVal58Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal58Column), Me.dtIMP_072.VarDimVal58Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod59() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod59Column), Me.dtIMP_072.VarDimCod59Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod59Column), value, Me.dtIMP_072.VarDimCod59Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal59() As Long
            Get
                ' The column object and its ColumnName are fetched from dtIMP_072 afresh on each
                ' read. If the column is renamed at run time, GetFieldlong gets the new name on
                ' the next call.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal59Column), Me.dtIMP_072.VarDimVal59Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal59Column), value, Me.dtIMP_072.VarDimVal59Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal59Column), Me.dtIMP_072.VarDimVal59Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod60() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod60Column), Me.dtIMP_072.VarDimCod60Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod60Column), value, Me.dtIMP_072.VarDimCod60Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal60() As Long
            Get
                ' A Single or Decimal assigned here converts the same way a Double does.
                ' VarDimVal60 = 4.5D stores 4, the even neighbour, and -0.5 stores 0.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal60Column), Me.dtIMP_072.VarDimVal60Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal60Column), value, Me.dtIMP_072.VarDimVal60Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal60Column), Me.dtIMP_072.VarDimVal60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod61() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod61Column), Me.dtIMP_072.VarDimCod61Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod61Column), value, Me.dtIMP_072.VarDimCod61Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal61() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal61Column), Me.dtIMP_072.VarDimVal61Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal61Column), value, Me.dtIMP_072.VarDimVal61Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal61(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal61Column), Me.dtIMP_072.VarDimVal61Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod62() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod62Column), Me.dtIMP_072.VarDimCod62Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod62Column), value, Me.dtIMP_072.VarDimCod62Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal62() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal62Column), Me.dtIMP_072.VarDimVal62Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal62Column), value, Me.dtIMP_072.VarDimVal62Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal62(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal62Column), Me.dtIMP_072.VarDimVal62Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod63() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod63Column), Me.dtIMP_072.VarDimCod63Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimCod63Column), value, Me.dtIMP_072.VarDimCod63Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal63() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal63Column), Me.dtIMP_072.VarDimVal63Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_072.VarDimVal63Column), value, Me.dtIMP_072.VarDimVal63Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal63(ByVal bolNegative As Boolean) As Long
            Get
                ' No property in this file reads two cells. Each value, including VarDimVal63,
                ' comes from its own column alone, so any figure that combines several amounts is
                ' computed outside these accessors.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal63Column), Me.dtIMP_072.VarDimVal63Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class

Imports System

Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class ds740_035
    Inherits DataSetBase

    Partial Public Class _740_035Row
        Inherits DataRowBase

#Region " Indexer "
        ''' <summary>
        ''' Only the sign-flag reader is declared for this column, with no setter beside it, so this
        ''' row type reads the value but does not write it.
        ''' </summary>
        Public Overloads ReadOnly Property S9_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The row indexer returns the cell as Object, which is DBNull when the cell is
                ' empty. That raw value goes to GetFieldlong together with the column name.
                Return GetFieldlong(Me(dt740_035.S9_3_IresColumn), dt740_035.S9_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each column gets a pair: this read-write property and a read-only overload that takes
        ''' bolNegative. Visual Basic requires Overloads on every overload once one of them carries
        ''' it, so dropping the keyword from one member of a pair stops compilation.
        ''' </summary>
        Public Overloads Property PerdIll_3_Ires() As Long
            Get
                ' The plain getter always passes False, so it returns the same value as the
                ' overload called with bolNegative = False. Callers that want the negative-sign
                ' reading must use the overload.
                Return GetFieldlong(Me(dt740_035.PerdIll_3_IresColumn), dt740_035.PerdIll_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter has no sign flag and passes the value to SetField as given. Any sign
                ' handling the overload applies on read has no counterpart on write.
                SetField(Me(dt740_035.PerdIll_3_IresColumn), value, dt740_035.PerdIll_3_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Declared ReadOnly, so the parameterless property above is the only way to write this
        ''' column.
        ''' </summary>
        Public Overloads ReadOnly Property PerdIll_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed to GetFieldlong unchanged, and that is the only difference
                ' from the parameterless getter, so PerdIll_3_Ires(False) makes exactly the same
                ' call as PerdIll_3_Ires and returns the same Long.
                Return GetFieldlong(Me(dt740_035.PerdIll_3_IresColumn), dt740_035.PerdIll_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S9Ill_3_Ires repeats the PerdIll_3_Ires layout over its own column. Overload resolution
        ''' goes by argument count: row.S9Ill_3_Ires binds to this read-write member, and
        ''' row.S9Ill_3_Ires(True) binds to the read-only one below.
        ''' </summary>
        Public Overloads Property S9Ill_3_Ires() As Long
            Get
                ' The cell and the ColumnName both come from the same S9Ill_3_IresColumn member,
                ' so a column renamed in the table still reaches GetFieldlong under its current
                ' name. When this accessor is copied for a new column, change all of its column
                ' references together, or one column's value is read under another column's name.
                Return GetFieldlong(Me(dt740_035.S9Ill_3_IresColumn), dt740_035.S9Ill_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Me(...) reads the cell's current content, which SetField receives ahead of the
                ' new Long and the column name. Every setter in this class uses that argument
                ' order, so keep it when adding columns.
                SetField(Me(dt740_035.S9Ill_3_IresColumn), value, dt740_035.S9Ill_3_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is ReadOnly, so an assignment such as row.S9Ill_3_Ires(True) = 5 does not
        ''' compile. Writes must go through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property S9Ill_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9Ill_3_IresColumn), dt740_035.S9Ill_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This total is stored as given. Nothing in this accessor derives it from the other
        ''' columns, so whoever writes those columns also keeps this one in step.
        ''' </summary>
        Public Overloads Property TotPerdite_3_Ires() As Long
            Get
                ' Like every parameterless getter in this class, this one passes False. Code that
                ' needs the bolNegative reading of the total must call TotPerdite_3_Ires(True)
                ' explicitly.
                Return GetFieldlong(Me(dt740_035.TotPerdite_3_IresColumn), dt740_035.TotPerdite_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The total is written on its own. For example, writing 100 to PerdIll_3_Ires and
                ' never calling this setter leaves this column at whatever value it held before.
                SetField(Me(dt740_035.TotPerdite_3_IresColumn), value, dt740_035.TotPerdite_3_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotPerdite_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.TotPerdite_3_IresColumn), dt740_035.TotPerdite_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _4 group starts here. Its columns use the same pairing as the _3 group: a read-write
        ''' Long property followed by a read-only bolNegative overload over the same DataColumn.
        ''' </summary>
        Public Overloads Property F_4_Ires() As Long
            Get
                ' The DataRow indexer that takes a DataColumn binds to the column object rather
                ' than to a name string, and it throws ArgumentException if that column does not
                ' belong to this row's table.
                Return GetFieldlong(Me(dt740_035.F_4_IresColumn), dt740_035.F_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Because the value is typed Long, an Integer argument widens implicitly. A
                ' Decimal or Double amount needs an explicit conversion when Option Strict is On,
                ' so any rounding is decided at the call site before SetField runs.
                SetField(Me(dt740_035.F_4_IresColumn), value, dt740_035.F_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Worked case: F_4_Ires and F_4_Ires(False) both end in GetFieldlong(cell, name,
                ' False), while F_4_Ires(True) changes only the third argument. How the flag
                ' alters the returned number is decided inside GetFieldlong.
                Return GetFieldlong(Me(dt740_035.F_4_IresColumn), dt740_035.F_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property G_4_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.G_4_IresColumn), dt740_035.G_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.G_4_IresColumn), value, dt740_035.G_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property G_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.G_4_IresColumn), dt740_035.G_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S284c8 and S284c9 accessors exist in both the _4 and _5 groups. The _5 group also has
        ''' S284c11_5_Ires, which has no _4 counterpart in this class.
        ''' </summary>
        Public Overloads Property S284c8_4_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c8_4_IresColumn), dt740_035.S284c8_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter stores the value for this column only. The matching _5 column has its
                ' own accessor and is not written from here.
                SetField(Me(dt740_035.S284c8_4_IresColumn), value, dt740_035.S284c8_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S284c8_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c8_4_IresColumn), dt740_035.S284c8_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property S284c9_4_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c9_4_IresColumn), dt740_035.S284c9_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S284c9_4_IresColumn), value, dt740_035.S284c9_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S284c9_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c9_4_IresColumn), dt740_035.S284c9_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' LM_4_Ires is declared like the other _4 columns, so the plain getter and
        ''' LM_4_Ires(False) return the same value.
        ''' </summary>
        Public Overloads Property LM_4_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.LM_4_IresColumn), dt740_035.LM_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.LM_4_IresColumn), value, dt740_035.LM_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property LM_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.LM_4_IresColumn), dt740_035.LM_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _4 and _5 suffixes select separate columns. Misura80_4_Ires and Misura80_5_Ires
        ''' never share a cell, so copying a figure from one group to the other takes a read and a
        ''' separate write.
        ''' </summary>
        Public Overloads Property Misura80_4_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_4_IresColumn), dt740_035.Misura80_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.Misura80_4_IresColumn), value, dt740_035.Misura80_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Misura80_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_4_IresColumn), dt740_035.Misura80_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S9_4_Ires has both forms. S9_3_Ires has only the read-only bolNegative reader and
        ''' S9_5_Ires only the read-write property, so code moved between groups cannot assume the
        ''' same accessors exist.
        ''' </summary>
        Public Overloads Property S9_4_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9_4_IresColumn), dt740_035.S9_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S9_4_IresColumn), value, dt740_035.S9_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S9_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9_4_IresColumn), dt740_035.S9_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdIll_4_Ires mirrors PerdIll_3_Ires column for column. Only the suffix and the
        ''' DataColumn change.
        ''' </summary>
        Public Overloads Property PerdIll_4_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.PerdIll_4_IresColumn), dt740_035.PerdIll_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.PerdIll_4_IresColumn), value, dt740_035.PerdIll_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PerdIll_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.PerdIll_4_IresColumn), dt740_035.PerdIll_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The read-write form of S9Ill_4_Ires sits beside its bolNegative reader, both addressing
        ''' S9Ill_4_IresColumn.
        ''' </summary>
        Public Overloads Property S9Ill_4_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9Ill_4_IresColumn), dt740_035.S9Ill_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S9Ill_4_IresColumn), value, dt740_035.S9Ill_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S9Ill_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S9Ill_4_IresColumn), dt740_035.S9Ill_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with the other total, writing the figures it covers does not update this column.
        ''' </summary>
        Public Overloads Property TotPerdite_4_Ires() As Long
            Get
                ' A plain read of the _4 total passes False. Use TotPerdite_4_Ires(True) for the
                ' flagged reading.
                Return GetFieldlong(Me(dt740_035.TotPerdite_4_IresColumn), dt740_035.TotPerdite_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This is the only write path for the _4 total. Setting any other _4 column does
                ' not reach this line.
                SetField(Me(dt740_035.TotPerdite_4_IresColumn), value, dt740_035.TotPerdite_4_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotPerdite_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.TotPerdite_4_IresColumn), dt740_035.TotPerdite_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _5 group starts here with F and G, as the _4 group does. It then lists
        ''' HContOrd_5_Ires and S284c11_5_Ires, which are not declared for the other groups in this
        ''' class.
        ''' </summary>
        Public Overloads Property F_5_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.F_5_IresColumn), dt740_035.F_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.F_5_IresColumn), value, dt740_035.F_5_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.F_5_IresColumn), dt740_035.F_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property G_5_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.G_5_IresColumn), dt740_035.G_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.G_5_IresColumn), value, dt740_035.G_5_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property G_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.G_5_IresColumn), dt740_035.G_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' HContOrd_5_Ires follows the same pattern: the parameterless getter passes False and the
        ''' setter hands the Long to SetField with the column name.
        ''' </summary>
        Public Overloads Property HContOrd_5_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.HContOrd_5_IresColumn), dt740_035.HContOrd_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.HContOrd_5_IresColumn), value, dt740_035.HContOrd_5_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property HContOrd_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.HContOrd_5_IresColumn), dt740_035.HContOrd_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property S284c8_5_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c8_5_IresColumn), dt740_035.S284c8_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S284c8_5_IresColumn), value, dt740_035.S284c8_5_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S284c8_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c8_5_IresColumn), dt740_035.S284c8_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property S284c9_5_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c9_5_IresColumn), dt740_035.S284c9_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S284c9_5_IresColumn), value, dt740_035.S284c9_5_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S284c9_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c9_5_IresColumn), dt740_035.S284c9_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S284c11_5_Ires is the only S284c11 accessor in this class, and it is declared like its
        ''' S284c8 and S284c9 neighbours.
        ''' </summary>
        Public Overloads Property S284c11_5_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c11_5_IresColumn), dt740_035.S284c11_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.S284c11_5_IresColumn), value, dt740_035.S284c11_5_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property S284c11_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.S284c11_5_IresColumn), dt740_035.S284c11_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' LM_5_Ires reads and writes LM_5_IresColumn only. The same LM figure in the _4 group is
        ''' kept in LM_4_IresColumn.
        ''' </summary>
        Public Overloads Property LM_5_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.LM_5_IresColumn), dt740_035.LM_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.LM_5_IresColumn), value, dt740_035.LM_5_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property LM_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.LM_5_IresColumn), dt740_035.LM_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property Misura80_5_Ires() As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_5_IresColumn), dt740_035.Misura80_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_035.Misura80_5_IresColumn), value, dt740_035.Misura80_5_IresColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Misura80_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_035.Misura80_5_IresColumn), dt740_035.Misura80_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This column has the read-write form only; no bolNegative reader is declared beside it.
        ''' </summary>
        Public Overloads Property S9_5_Ires() As Long
            Get
                ' With no bolNegative overload for this column, this getter and its fixed False
                ' argument are the only reading this class offers for S9_5_Ires.
                Return GetFieldlong(Me(dt740_035.S9_5_IresColumn), dt740_035.S9_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The last setter of the region uses the same SetField call as all the others, so
                ' the row writes the S9_5_Ires column the same way it writes any other.
                SetField(Me(dt740_035.S9_5_IresColumn), value, dt740_035.S9_5_IresColumn.ColumnName)
            End Set
        End Property
#End Region


    End Class  '_740_035Row

End Class

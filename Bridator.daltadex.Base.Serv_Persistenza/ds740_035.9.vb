' Exposes columns of the 740_035 table as typed Long properties on its row class, so callers read
' and write cells by name instead of indexing the row with column objects. Each field comes as a
' pair: a read/write property whose getter calls GetFieldlong with the flag False and whose setter
' hands the cell's current value, the new value and the column name to SetField, plus a read-only
' overload that passes the caller's bolNegative flag through unchanged. Every accessor resolves
' its column through the row's dt740_035 member at call time. Option Strict Off and Option
' Explicit On apply to this file only.
Option Strict Off
Option Explicit On

Partial Public Class ds740_035
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_035Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-only overload: the caller chooses the bolNegative flag that GetFieldlong receives,
        ''' whereas the parameterless getters in this class always pass False. It has no setter, so
        ''' it cannot change the row.
        ''' </summary>
        Public ReadOnly Property S284c8_4(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is fetched twice, once to index the row for the current cell
                ' value and once for its ColumnName. Both arguments therefore always name the same
                ' column, and a change to one reference must be made to the other as well.
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c8_4Column), Me.dt740_035.S284c8_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Parameterless read/write form; VB lets it share the name S284c9_4 with the flagged
        ''' overload below because the two have different parameter lists.
        ''' </summary>
        Public Property S284c9_4() As Long
            Get
                ' Passing False fixes the flag, so S284c9_4 and S284c9_4(False) hand GetFieldlong
                ' identical arguments for the same cell and return the same result.
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c9_4Column), Me.dt740_035.S284c9_4Column.ColumnName, False)
            End Get
            Set
                ' The current cell value goes first and the incoming [Value] second, together with
                ' the column name. Any comparison, conversion or change tracking is left to
                ' SetField, because the setter never assigns the cell directly.
                Me.SetField(Me(Me.dt740_035.S284c9_4Column), [Value], Me.dt740_035.S284c9_4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A call such as S284c9_4(True) reaches GetFieldlong with True and the same column and
        ''' ColumnName as the parameterless getter, so only the flag differs between the two reads.
        ''' </summary>
        Public ReadOnly Property S284c9_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c9_4Column), Me.dt740_035.S284c9_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM_4 repeats the same getter and setter shape. Renaming or replacing its column means
        ''' editing every LM_4Column reference in both members, since each accessor repeats the
        ''' lookup instead of sharing it.
        ''' </summary>
        Public Property LM_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.LM_4Column), Me.dt740_035.LM_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.LM_4Column), [Value], Me.dt740_035.LM_4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because this overload is ReadOnly, a statement like LM_4(True) = x does not compile;
        ''' assignments must go through the parameterless LM_4.
        ''' </summary>
        Public ReadOnly Property LM_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.LM_4Column), Me.dt740_035.LM_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Long return type means the value GetFieldlong produces for Misura80_4 is handed back
        ''' as a 64-bit integer. The property itself applies no rounding, scaling or sign change.
        ''' </summary>
        Public Property Misura80_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.Misura80_4Column), Me.dt740_035.Misura80_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.Misura80_4Column), [Value], Me.dt740_035.Misura80_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Misura80_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.Misura80_4Column), Me.dt740_035.Misura80_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S9_4 and the S9Ill_4 pair further down use separate column objects. Their accessors
        ''' share nothing but the row and its dt740_035 reference.
        ''' </summary>
        Public Property S9_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9_4Column), Me.dt740_035.S9_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.S9_4Column), [Value], Me.dt740_035.S9_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9_4Column), Me.dt740_035.S9_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The properties in a suffix group are independent. Setting PerdIll_4 does not recompute
        ''' TotPerdite_4 or any other column in this code.
        ''' </summary>
        Public Property PerdIll_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdIll_4Column), Me.dt740_035.PerdIll_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.PerdIll_4Column), [Value], Me.dt740_035.PerdIll_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdIll_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdIll_4Column), Me.dt740_035.PerdIll_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S9Ill_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9Ill_4Column), Me.dt740_035.S9Ill_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.S9Ill_4Column), [Value], Me.dt740_035.S9Ill_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9Ill_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9Ill_4Column), Me.dt740_035.S9Ill_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotPerdite_4 is stored and read like any other column here. These accessors do no
        ''' summing of the other _4 fields, so the caller must set any total it needs.
        ''' </summary>
        Public Property TotPerdite_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.TotPerdite_4Column), Me.dt740_035.TotPerdite_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.TotPerdite_4Column), [Value], Me.dt740_035.TotPerdite_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotPerdite_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.TotPerdite_4Column), Me.dt740_035.TotPerdite_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The _5 group starts here and repeats the read/write property and flagged overload for
        ''' each of its columns. The suffix only selects a different column object on dt740_035.
        ''' </summary>
        Public Property F_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.F_5Column), Me.dt740_035.F_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.F_5Column), [Value], Me.dt740_035.F_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.F_5Column), Me.dt740_035.F_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.G_5Column), Me.dt740_035.G_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.G_5Column), [Value], Me.dt740_035.G_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.G_5Column), Me.dt740_035.G_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' HContOrd_5 exists only with the _5 suffix among the columns this class exposes. Its
        ''' getter and setter behave exactly like the other pairs.
        ''' </summary>
        Public Property HContOrd_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.HContOrd_5Column), Me.dt740_035.HContOrd_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.HContOrd_5Column), [Value], Me.dt740_035.HContOrd_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property HContOrd_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.HContOrd_5Column), Me.dt740_035.HContOrd_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike S284c8_4 above, which has only its flagged overload in this class, S284c8_5 has
        ''' both the read/write property and the overload here.
        ''' </summary>
        Public Property S284c8_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c8_5Column), Me.dt740_035.S284c8_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.S284c8_5Column), [Value], Me.dt740_035.S284c8_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284c8_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c8_5Column), Me.dt740_035.S284c8_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S284c9_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c9_5Column), Me.dt740_035.S284c9_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.S284c9_5Column), [Value], Me.dt740_035.S284c9_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284c9_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c9_5Column), Me.dt740_035.S284c9_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' An S284c11 column is referenced only in the _5 group. Neither the _4 nor the _6
        ''' accessors shown use one.
        ''' </summary>
        Public Property S284c11_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c11_5Column), Me.dt740_035.S284c11_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.S284c11_5Column), [Value], Me.dt740_035.S284c11_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S284c11_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S284c11_5Column), Me.dt740_035.S284c11_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM_5 reads and writes its own column. Nothing here keeps it in step with LM_4 or LM_6.
        ''' </summary>
        Public Property LM_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.LM_5Column), Me.dt740_035.LM_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.LM_5Column), [Value], Me.dt740_035.LM_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.LM_5Column), Me.dt740_035.LM_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' With the flag False, Misura80_5 and Misura80_5(False) give the same result, so only
        ''' callers passing True see any difference.
        ''' </summary>
        Public Property Misura80_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.Misura80_5Column), Me.dt740_035.Misura80_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.Misura80_5Column), [Value], Me.dt740_035.Misura80_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Misura80_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.Misura80_5Column), Me.dt740_035.Misura80_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The setter passes the new value as received. Validation of ranges or signs for S9_5, if
        ''' any, can only come from SetField.
        ''' </summary>
        Public Property S9_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9_5Column), Me.dt740_035.S9_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.S9_5Column), [Value], Me.dt740_035.S9_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9_5Column), Me.dt740_035.S9_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdIll_5 repeats the triple of getter, setter and flagged read. Copying this block for
        ''' a new column requires changing all five column references in it.
        ''' </summary>
        Public Property PerdIll_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdIll_5Column), Me.dt740_035.PerdIll_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.PerdIll_5Column), [Value], Me.dt740_035.PerdIll_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdIll_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdIll_5Column), Me.dt740_035.PerdIll_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S9Ill_5 pairs with S9Ill_4 by name only. Each reads and writes its own column object.
        ''' </summary>
        Public Property S9Ill_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9Ill_5Column), Me.dt740_035.S9Ill_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.S9Ill_5Column), [Value], Me.dt740_035.S9Ill_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9Ill_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9Ill_5Column), Me.dt740_035.S9Ill_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotPerdite_5 is a plain stored column like TotPerdite_4. Writing the other _5 fields
        ''' leaves it unchanged.
        ''' </summary>
        Public Property TotPerdite_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.TotPerdite_5Column), Me.dt740_035.TotPerdite_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.TotPerdite_5Column), [Value], Me.dt740_035.TotPerdite_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotPerdite_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.TotPerdite_5Column), Me.dt740_035.TotPerdite_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The _6 group in this class has four columns: LM_6, Misura80_6, S9_6 and PerdIll_6, each
        ''' with the same pair of accessors.
        ''' </summary>
        Public Property LM_6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.LM_6Column), Me.dt740_035.LM_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.LM_6Column), [Value], Me.dt740_035.LM_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.LM_6Column), Me.dt740_035.LM_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The getter resolves Misura80_6Column on every call, so it always reflects the column
        ''' object dt740_035 currently exposes.
        ''' </summary>
        Public Property Misura80_6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.Misura80_6Column), Me.dt740_035.Misura80_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.Misura80_6Column), [Value], Me.dt740_035.Misura80_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Misura80_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.Misura80_6Column), Me.dt740_035.Misura80_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The S9_6 setter hands SetField the current cell value alongside the new one, so SetField
        ''' can compare the two before changing anything.
        ''' </summary>
        Public Property S9_6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9_6Column), Me.dt740_035.S9_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.S9_6Column), [Value], Me.dt740_035.S9_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.S9_6Column), Me.dt740_035.S9_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdIll_6 is the last read/write column of the row class. A new column needs both a
        ''' property pair like this one and a matching column member on dt740_035.
        ''' </summary>
        Public Property PerdIll_6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdIll_6Column), Me.dt740_035.PerdIll_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_035.PerdIll_6Column), [Value], Me.dt740_035.PerdIll_6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the final flagged overload. Like every other overload here, it reads the same
        ''' cell as its parameterless partner and only lets the caller choose the flag.
        ''' </summary>
        Public ReadOnly Property PerdIll_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_035.PerdIll_6Column), Me.dt740_035.PerdIll_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

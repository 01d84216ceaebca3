Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_035
  Inherits DataSetBase


  Partial Public Class _740_035Row
      Inherits DataRowBase

#Region " valore_con_segno() "
    ''' <summary>
    ''' This column has only the signed read-only form. No parameterless getter and no setter are
    ''' declared for it here, so it cannot be assigned through a property of this class.
    ''' </summary>
    Public ReadOnly Property [S9Ill_2_CP](ByVal bolNegative As Boolean) As Int64
      Get
        ' The caller's flag is passed straight through, the same way the signed overloads below
        ' pass theirs.
        Return GetFieldlong(Me(dt740_035.S9Ill_2_CPColumn), dt740_035.S9Ill_2_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' Int64 here and Long in the other part of this row class are the same VB type, so both
    ''' spellings give callers the same value type. TotPerdite_2_CP is group 2's own total column,
    ''' kept apart from TotPerdite_1_CP and TotPerdite_3_CP, each of which reads a different column.
    ''' </summary>
    Public Property [TotPerdite_2_CP]() As Int64
      Get
        ' This call differs from the signed overload's call only in the fixed False flag. If the
        ' column or name argument changes in one, it must change in the other, or the two views of
        ' the same amount will disagree.
        Return GetFieldlong(Me(dt740_035.TotPerdite_2_CPColumn), dt740_035.TotPerdite_2_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        ' The getter and setter of each pair must name the same column object and the same
        ' ColumnName. The pattern repeats for every field, so a slip in one pair would read one
        ' amount and write another.
        SetField(Me(dt740_035.TotPerdite_2_CPColumn), Value, dt740_035.TotPerdite_2_CPColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' VB picks the property by its argument list. TotPerdite_2_CP with no argument resolves to the
    ''' read/write form above, and TotPerdite_2_CP(True) resolves to this one. Both call
    ''' GetFieldlong on the same column, so this overload with False returns what the plain getter
    ''' returns.
    ''' </summary>
    Public ReadOnly Property [TotPerdite_2_CP](ByVal bolNegative As Boolean) As Int64
      Get
        ' This form is ReadOnly, so a statement such as TotPerdite_2_CP(True) = 5 does not
        ' compile. Every write to this column has to go through the parameterless form above.
        Return GetFieldlong(Me(dt740_035.TotPerdite_2_CPColumn), dt740_035.TotPerdite_2_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' The HContOrd, LM, Misura80, S9, PerdIll, S9Ill and TotPerdite names recur with different
    ''' numeric infixes. Each infix maps to its own column, so changing one group's mapping does not
    ''' carry over to the others.
    ''' </summary>
    Public Property [HContOrd_3_CP]() As Int64
      Get
        ' Group 3 holds HContOrd, S284c11, LM, Misura80, S9, PerdIll, S9Ill and TotPerdite. It has
        ' no F, G, S284c8 or S284c9 column, so a loop that expects group 1's full set will not
        ' find those four names here.
        Return GetFieldlong(Me(dt740_035.HContOrd_3_CPColumn), dt740_035.HContOrd_3_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        ' Value is declared Int64 to match the property type. Assigning a Decimal or Double is a
        ' narrowing conversion: under Option Strict On it will not compile, and otherwise it is
        ' converted at run time, which throws OverflowException when the value is outside the
        ' Int64 range.
        SetField(Me(dt740_035.HContOrd_3_CPColumn), Value, dt740_035.HContOrd_3_CPColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The property keeps no field of its own. Each read goes back to the column through dt740_035,
    ''' passing the column object and its name together with the caller's flag.
    ''' </summary>
    Public ReadOnly Property [HContOrd_3_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.HContOrd_3_CPColumn), dt740_035.HContOrd_3_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' In groups 2 and 3, S284c11 is the only column named with the S284c prefix. S284c8 and S284c9
    ''' appear only in groups 1 and 4, so code that pairs these columns across groups has to check
    ''' which group it is handling.
    ''' </summary>
    Public Property [S284c11_3_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S284c11_3_CPColumn), dt740_035.S284c11_3_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.S284c11_3_CPColumn), Value, dt740_035.S284c11_3_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [S284c11_3_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S284c11_3_CPColumn), dt740_035.S284c11_3_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' Across both parts of this class, LM, Misura80, S9, PerdIll and S9Ill each have a read/write
    ''' form and a signed form in every group from 1 to 4. Code that walks these five names over the
    ''' four groups therefore finds a matching member each time.
    ''' </summary>
    Public Property [LM_3_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.LM_3_CPColumn), dt740_035.LM_3_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.LM_3_CPColumn), Value, dt740_035.LM_3_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [LM_3_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.LM_3_CPColumn), dt740_035.LM_3_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' The setter passes Value to SetField unchanged. Only GetFieldlong receives a bolNegative
    ''' flag, so any sign handling happens when the value is read, never when it is written.
    ''' </summary>
    Public Property [Misura80_3_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.Misura80_3_CPColumn), dt740_035.Misura80_3_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.Misura80_3_CPColumn), Value, dt740_035.Misura80_3_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [Misura80_3_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.Misura80_3_CPColumn), dt740_035.Misura80_3_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' S9_3_CP and S9Ill_3_CP are separate columns despite the shared prefix. Setting one leaves
    ''' the other's stored value as it was, because no accessor here touches both.
    ''' </summary>
    Public Property [S9_3_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S9_3_CPColumn), dt740_035.S9_3_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.S9_3_CPColumn), Value, dt740_035.S9_3_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [S9_3_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S9_3_CPColumn), dt740_035.S9_3_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' Renaming this property changes only the name that callers bind to. The column is chosen
    ''' solely by dt740_035.PerdIll_3_CPColumn, so the property name and the column reference must
    ''' be edited together to stay aligned.
    ''' </summary>
    Public Property [PerdIll_3_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.PerdIll_3_CPColumn), dt740_035.PerdIll_3_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.PerdIll_3_CPColumn), Value, dt740_035.PerdIll_3_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [PerdIll_3_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.PerdIll_3_CPColumn), dt740_035.PerdIll_3_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' In group 3 both forms of S9Ill are declared side by side. In group 2 they sit in different
    ''' parts of this partial class. VB merges the parts, so overload resolution sees both forms
    ''' either way.
    ''' </summary>
    Public Property [S9Ill_3_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S9Ill_3_CPColumn), dt740_035.S9Ill_3_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.S9Ill_3_CPColumn), Value, dt740_035.S9Ill_3_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [S9Ill_3_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S9Ill_3_CPColumn), dt740_035.S9Ill_3_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' Group 3's total is a stored column as well. If PerdIll_3 is 100 and S9Ill_3 is 40,
    ''' TotPerdite_3_CP still returns its stored value until something assigns it, because no
    ''' accessor here adds the two.
    ''' </summary>
    Public Property [TotPerdite_3_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.TotPerdite_3_CPColumn), dt740_035.TotPerdite_3_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.TotPerdite_3_CPColumn), Value, dt740_035.TotPerdite_3_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [TotPerdite_3_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.TotPerdite_3_CPColumn), dt740_035.TotPerdite_3_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' Group 4 starts with F and G and has no HContOrd or S284c11 column, which is the reverse of
    ''' group 3. The two groups share only LM, Misura80, S9, PerdIll, S9Ill and TotPerdite.
    ''' </summary>
    Public Property [F_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.F_4_CPColumn), dt740_035.F_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.F_4_CPColumn), Value, dt740_035.F_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [F_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.F_4_CPColumn), dt740_035.F_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' Within each group the properties follow group 1's order: F, G, HContOrd, S284c8, S284c9,
    ''' S284c11, LM, Misura80, S9, PerdIll, S9Ill, TotPerdite, skipping names the group lacks.
    ''' Adding new columns in that order keeps the gaps between groups easy to compare.
    ''' </summary>
    Public Property [G_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.G_4_CPColumn), dt740_035.G_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.G_4_CPColumn), Value, dt740_035.G_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [G_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.G_4_CPColumn), dt740_035.G_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' The signed form is a separate property, not an optional parameter. Callers who need the flag
    ''' set must write S284c8_4_CP(True) explicitly, since the parameterless form offers no way to
    ''' pass it.
    ''' </summary>
    Public Property [S284c8_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S284c8_4_CPColumn), dt740_035.S284c8_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.S284c8_4_CPColumn), Value, dt740_035.S284c8_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [S284c8_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S284c8_4_CPColumn), dt740_035.S284c8_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    Public Property [S284c9_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S284c9_4_CPColumn), dt740_035.S284c9_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.S284c9_4_CPColumn), Value, dt740_035.S284c9_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [S284c9_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S284c9_4_CPColumn), dt740_035.S284c9_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' The read/write form and the signed form both index the row through Me with the same column
    ''' object. A column missing from the table would affect both forms alike, not just one of them.
    ''' </summary>
    Public Property [LM_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.LM_4_CPColumn), dt740_035.LM_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.LM_4_CPColumn), Value, dt740_035.LM_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [LM_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.LM_4_CPColumn), dt740_035.LM_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    Public Property [Misura80_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.Misura80_4_CPColumn), dt740_035.Misura80_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.Misura80_4_CPColumn), Value, dt740_035.Misura80_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [Misura80_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.Misura80_4_CPColumn), dt740_035.Misura80_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    Public Property [S9_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S9_4_CPColumn), dt740_035.S9_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.S9_4_CPColumn), Value, dt740_035.S9_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [S9_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S9_4_CPColumn), dt740_035.S9_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    Public Property [PerdIll_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.PerdIll_4_CPColumn), dt740_035.PerdIll_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.PerdIll_4_CPColumn), Value, dt740_035.PerdIll_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [PerdIll_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.PerdIll_4_CPColumn), dt740_035.PerdIll_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    Public Property [S9Ill_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S9Ill_4_CPColumn), dt740_035.S9Ill_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.S9Ill_4_CPColumn), Value, dt740_035.S9Ill_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [S9Ill_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.S9Ill_4_CPColumn), dt740_035.S9Ill_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' The group 4 total is independent of the other totals. After TotPerdite_4_CP = 500,
    ''' TotPerdite_3_CP and TotPerdite_2_CP still return whatever their own columns held before.
    ''' </summary>
    Public Property [TotPerdite_4_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.TotPerdite_4_CPColumn), dt740_035.TotPerdite_4_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.TotPerdite_4_CPColumn), Value, dt740_035.TotPerdite_4_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [TotPerdite_4_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.TotPerdite_4_CPColumn), dt740_035.TotPerdite_4_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' In this part, group 5 holds only F, G and HContOrd. F_5_CP and G_5_CP have both forms, while
    ''' HContOrd_5_CP has only the read/write one.
    ''' </summary>
    Public Property [F_5_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.F_5_CPColumn), dt740_035.F_5_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.F_5_CPColumn), Value, dt740_035.F_5_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [F_5_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.F_5_CPColumn), dt740_035.F_5_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    Public Property [G_5_CP]() As Int64
      Get
        Return GetFieldlong(Me(dt740_035.G_5_CPColumn), dt740_035.G_5_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        SetField(Me(dt740_035.G_5_CPColumn), Value, dt740_035.G_5_CPColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property [G_5_CP](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt740_035.G_5_CPColumn), dt740_035.G_5_CPColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

#Region " intero() "
    ''' <summary>
    ''' This is the only read/write field here without a signed read-only overload. As a result,
    ''' HContOrd_5_CP(True) does not resolve to any property declared here.
    ''' </summary>
    Public Property [HContOrd_5_CP]() As Int64
      Get
        ' The getter passes a literal False, so in this part the HContOrd_5 column is only ever
        ' read with the flag off.
        Return GetFieldlong(Me(dt740_035.HContOrd_5_CPColumn), dt740_035.HContOrd_5_CPColumn.ColumnName, False)
      End Get
      Set (ByVal Value As Int64)
        ' This setter is the one write path for HContOrd_5_CP in this part. Like the others, it
        ' stores Value through SetField with no sign adjustment.
        SetField(Me(dt740_035.HContOrd_5_CPColumn), Value, dt740_035.HContOrd_5_CPColumn.ColumnName)
      End Set
    End Property
#End Region

  End Class

End Class

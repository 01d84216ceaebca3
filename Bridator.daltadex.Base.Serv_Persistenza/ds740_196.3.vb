' Gives each column of the 740_196 table a typed property on the row class, so callers read and
' write the row through names rather than raw cells. Each getter fetches the current cell through
' Item and the column object from dt740_196, then passes the cell and the column name to a typed
' helper: GetFieldDec, GetFieldlong, GetFieldShort or GetFieldString. Each setter hands the
' current cell, the new value and the column name to SetField(Of T). Most numeric columns also
' have a read-only overload that forwards a caller-chosen bolNegative flag where the plain getter
' passes False. The row keeps no fields of its own, and CalcEC18 is the only setter that checks
' its value before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_196
    Inherits DataSetBase

    Partial Public Class _740_196Row
        Inherits DataRowBase

        ''' <summary>
        ''' Reading CostRK gives the same result as CostRK(False), because the getter hard-codes
        ''' False as the third argument to GetFieldDec.
        ''' </summary>
        Public Property CostRK As Decimal
            Get
                ' The conversion of the raw cell to Decimal happens inside GetFieldDec, which
                ' receives the cell value and the column name; any handling of an empty cell is
                ' done there, not in this property.
                Return GetFieldDec(MyBase.Item(dt740_196.CostRKColumn), dt740_196.CostRKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writes go through SetField(Of Decimal) rather than a direct Item assignment, so
                ' whatever SetField does with the old cell value and the column name applies to
                ' every write of this column.
                Me.SetField(Of Decimal)(Me.Item(dt740_196.CostRKColumn), value, dt740_196.CostRKColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows a property to be overloaded by its parameter list, so CostRK and CostRK(flag)
        ''' can share one name; this form has no setter, so every write uses the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property CostRK(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The only difference from the plain getter is that the caller's bolNegative goes
                ' to GetFieldDec in place of False.
                Return GetFieldDec(MyBase.Item(dt740_196.CostRKColumn), dt740_196.CostRKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Oneri41RK through Oneri27RK repeat the CostRK pattern for one column each. The column
        ''' object and the column name are passed separately and nothing checks that they match, so
        ''' when copying a block, point all references at the same column.
        ''' </summary>
        Public Property Oneri41RK As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri41RKColumn), dt740_196.Oneri41RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.Oneri41RKColumn), value, dt740_196.Oneri41RKColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every bolNegative overload here, this reads the same cell as the parameterless
        ''' property and only forwards a different flag.
        ''' </summary>
        Public ReadOnly Property Oneri41RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri41RKColumn), dt740_196.Oneri41RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri22RK As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri22RKColumn), dt740_196.Oneri22RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.Oneri22RKColumn), value, dt740_196.Oneri22RKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri22RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri22RKColumn), dt740_196.Oneri22RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Oneri columns are numbered 41, 22, 23, 24, 26 and 27, and there is no Oneri25RK
        ''' property. Each one is reached only by its own name, so gaps in the numbering affect
        ''' nothing.
        ''' </summary>
        Public Property Oneri23RK As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri23RKColumn), dt740_196.Oneri23RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.Oneri23RKColumn), value, dt740_196.Oneri23RKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri23RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri23RKColumn), dt740_196.Oneri23RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri24RK As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri24RKColumn), dt740_196.Oneri24RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.Oneri24RKColumn), value, dt740_196.Oneri24RKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri24RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri24RKColumn), dt740_196.Oneri24RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with the other Oneri properties, the value is Decimal, so the type argument of
        ''' SetField must stay Of Decimal.
        ''' </summary>
        Public Property Oneri26RK As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri26RKColumn), dt740_196.Oneri26RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.Oneri26RKColumn), value, dt740_196.Oneri26RKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri26RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri26RKColumn), dt740_196.Oneri26RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Oneri27RK As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri27RKColumn), dt740_196.Oneri27RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.Oneri27RKColumn), value, dt740_196.Oneri27RKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Oneri27RK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Oneri27RKColumn), dt740_196.Oneri27RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotaleSpet is a Long column. It reads through GetFieldlong and writes with SetField(Of
        ''' Long), and the helper and the type argument must change together if the property type
        ''' ever changes.
        ''' </summary>
        Public Property TotaleSpet As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpetColumn), dt740_196.TotaleSpetColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_196.TotaleSpetColumn), value, dt740_196.TotaleSpetColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This Long overload forwards bolNegative to GetFieldlong in the same way the Decimal
        ''' overloads forward it to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property TotaleSpet(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpetColumn), dt740_196.TotaleSpetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RettaFiglio holds a whole-number amount as Long, while PercRettaFiglio below is a
        ''' Decimal, so the two are read through different helpers.
        ''' </summary>
        Public Property RettaFiglio As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.RettaFiglioColumn), dt740_196.RettaFiglioColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_196.RettaFiglioColumn), value, dt740_196.RettaFiglioColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RettaFiglio(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.RettaFiglioColumn), dt740_196.RettaFiglioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PercRettaFiglio goes through GetFieldDec, so the Decimal scale of the cell is kept and
        ''' not rounded to a whole number.
        ''' </summary>
        Public Property PercRettaFiglio As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.PercRettaFiglioColumn), dt740_196.PercRettaFiglioColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.PercRettaFiglioColumn), value, dt740_196.PercRettaFiglioColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PercRettaFiglio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.PercRettaFiglioColumn), dt740_196.PercRettaFiglioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The String properties have no bolNegative overload, and GetFieldString takes only the
        ''' cell value and the column name.
        ''' </summary>
        Public Property CodFisFiglio As String
            Get
                Return GetFieldString(MyBase.Item(dt740_196.CodFisFiglioColumn), dt740_196.CodFisFiglioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_196.CodFisFiglioColumn), value, dt740_196.CodFisFiglioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatNasFiglio is stored and returned as text, not as a Date. No parsing or format check
        ''' is done here, so any string given to the setter goes straight to SetField.
        ''' </summary>
        Public Property DatNasFiglio As String
            Get
                Return GetFieldString(MyBase.Item(dt740_196.DatNasFiglioColumn), dt740_196.DatNasFiglioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_196.DatNasFiglioColumn), value, dt740_196.DatNasFiglioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CopyTipo follows the same plain string pattern, with no check of the value in the
        ''' setter.
        ''' </summary>
        Public Property CopyTipo As String
            Get
                Return GetFieldString(MyBase.Item(dt740_196.CopyTipoColumn), dt740_196.CopyTipoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_196.CopyTipoColumn), value, dt740_196.CopyTipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SpeseInt is the Long amount and AliSpeInt below is its Decimal rate; each has its own
        ''' bolNegative overload.
        ''' </summary>
        Public Property SpeseInt As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.SpeseIntColumn), dt740_196.SpeseIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_196.SpeseIntColumn), value, dt740_196.SpeseIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeseInt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.SpeseIntColumn), dt740_196.SpeseIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AliSpeInt As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.AliSpeIntColumn), dt740_196.AliSpeIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.AliSpeIntColumn), value, dt740_196.AliSpeIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliSpeInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.AliSpeIntColumn), dt740_196.AliSpeIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcEC18 is read through GetFieldShort with no flag, so it has no bolNegative overload.
        ''' </summary>
        Public Property CalcEC18 As Short
            Get
                Return GetFieldShort(MyBase.Item(dt740_196.CalcEC18Column), dt740_196.CalcEC18Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check tests whether the number's text appears as a substring of "0|1". For
                ' example, 0 gives "0" and 1 gives "1", and both are found. 2 gives "2" and -1
                ' gives "-1", and neither is found, so only 0 and 1 pass.
                If Not "0|1".Contains(value.ToString) Then
                    ' A rejected value shows a modal message box naming the value and the column,
                    ' and the setter then returns normally. The cell keeps its previous content
                    ' and nothing is thrown, so a caller can detect the rejection only by reading
                    ' the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcEC18 della tabella 740_196", value.ToString), MsgBoxStyle.OkOnly, Nothing)
                Else
                    ' Only values that passed the check reach SetField, which means CalcEC18 holds
                    ' either 0 or 1 whenever it was written through this property.
                    Me.SetField(Of Short)(Me.Item(dt740_196.CalcEC18Column), value, dt740_196.CalcEC18Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' TotaleSpesa and Aliquota form the first of four pairs; the later pairs use the suffixes
        ''' _2, _3 and _4. In each pair the total is Long and the rate is Decimal.
        ''' </summary>
        Public Property TotaleSpesa As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpesaColumn), dt740_196.TotaleSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_196.TotaleSpesaColumn), value, dt740_196.TotaleSpesaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotaleSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpesaColumn), dt740_196.TotaleSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Aliquota has the same Decimal read/write form and bolNegative overload as the other
        ''' rates.
        ''' </summary>
        Public Property Aliquota As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.AliquotaColumn), dt740_196.AliquotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.AliquotaColumn), value, dt740_196.AliquotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.AliquotaColumn), dt740_196.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The second pair keeps the same types as the first: Long for the total and Decimal for
        ''' the rate.
        ''' </summary>
        Public Property TotaleSpesa_2 As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpesa_2Column), dt740_196.TotaleSpesa_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_196.TotaleSpesa_2Column), value, dt740_196.TotaleSpesa_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotaleSpesa_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpesa_2Column), dt740_196.TotaleSpesa_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Aliquota_2 As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Aliquota_2Column), dt740_196.Aliquota_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.Aliquota_2Column), value, dt740_196.Aliquota_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Aliquota_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Aliquota_2Column), dt740_196.Aliquota_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The third total follows the same Long pattern, with its own column object and column
        ''' name.
        ''' </summary>
        Public Property TotaleSpesa_3 As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpesa_3Column), dt740_196.TotaleSpesa_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_196.TotaleSpesa_3Column), value, dt740_196.TotaleSpesa_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotaleSpesa_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpesa_3Column), dt740_196.TotaleSpesa_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Aliquota_3 As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Aliquota_3Column), dt740_196.Aliquota_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me.Item(dt740_196.Aliquota_3Column), value, dt740_196.Aliquota_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Aliquota_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Aliquota_3Column), dt740_196.Aliquota_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The fourth total has both the read/write property and the bolNegative overload, like the
        ''' earlier totals.
        ''' </summary>
        Public Property TotaleSpesa_4 As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpesa_4Column), dt740_196.TotaleSpesa_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_196.TotaleSpesa_4Column), value, dt740_196.TotaleSpesa_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotaleSpesa_4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(dt740_196.TotaleSpesa_4Column), dt740_196.TotaleSpesa_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Aliquota_4 reads with the fixed False flag, in the same way as the other parameterless
        ''' Decimal getters.
        ''' </summary>
        Public Property Aliquota_4 As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt740_196.Aliquota_4Column), dt740_196.Aliquota_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' This setter follows the same SetField(Of Decimal) path as every other Decimal
                ' column, with no range check on the rate.
                Me.SetField(Of Decimal)(Me.Item(dt740_196.Aliquota_4Column), value, dt740_196.Aliquota_4Column.ColumnName)
            End Set
        End Property
    End Class
End Class

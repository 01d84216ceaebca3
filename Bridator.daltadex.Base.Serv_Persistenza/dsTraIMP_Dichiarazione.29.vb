' Gives _IMP_072Row typed accessors over the columns of its dtIMP_072 table. Each Long column has
' a read-write property whose getter calls GetFieldlong with the flag False. It also has a
' read-only overload that passes the caller's bolNegative flag to the same helper. Each String
' column has a single read-write property built on GetFieldString. Every accessor hands the
' base-class helpers the cell value from the row's default indexer together with the column's
' ColumnName. Writes go through the generic SetField(Of T) with that same pair, and no state is
' kept beyond the row itself.
Partial Public Class dsTraIMP_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless form is what plain reads and assignments bind to, as in
        ''' row.QuotaPlusv_c3 = 5. Its getter fixes the flag to False, so ordinary reads never take
        ''' the caller-chosen bolNegative path.
        ''' </summary>
        Public Property QuotaPlusv_c3 As Long
            Get
                ' The cell is fetched through the row's default indexer using the column object
                ' from dtIMP_072, and the column's name travels alongside it. Any conversion or
                ' null handling is left to GetFieldlong; the getter adds none of its own.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.QuotaPlusv_c3Column), Me.dtIMP_072.QuotaPlusv_c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' All writes for this column go through this property because the bolNegative
                ' overload has no setter. SetField(Of Long) receives the current cell content, the
                ' new value and the column name, so any comparison or change tracking is decided
                ' in the base class.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.QuotaPlusv_c3Column), value, Me.dtIMP_072.QuotaPlusv_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB chooses between the two same-named properties by argument count.
        ''' row.QuotaPlusv_c3(True) lands here and forwards True, while row.QuotaPlusv_c3 lands on
        ''' the property above with False; both read the same column.
        ''' </summary>
        Public ReadOnly Property QuotaPlusv_c3(bolNegative As Boolean) As Long
            Get
                ' Apart from the third argument this line matches the getter above. A change to
                ' how the column is read must be made in both places, or the two forms will
                ' disagree.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.QuotaPlusv_c3Column), Me.dtIMP_072.QuotaPlusv_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler01 is mapped like any data column: it goes through GetFieldlong and SetField and
        ''' also gets the bolNegative overload.
        ''' </summary>
        Public Property Filler01 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.Filler01Column), Me.dtIMP_072.Filler01Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.Filler01Column), value, Me.dtIMP_072.Filler01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler01(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.Filler01Column), Me.dtIMP_072.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler02 follows the same Long pattern as Filler01. The column object and its ColumnName
        ''' are taken from the same Column property in each call.
        ''' </summary>
        Public Property Filler02 As Long
            Get
                ' Value and name must come from the same Column property. Copying a line and
                ' renaming only one of them would hand GetFieldlong one column's value under
                ' another column's name.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.Filler02Column), Me.dtIMP_072.Filler02Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.Filler02Column), value, Me.dtIMP_072.Filler02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler02(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.Filler02Column), Me.dtIMP_072.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here on, each Long column repeats the same three accessors: Get, Set and the
        ''' flagged overload. Retargeting a property to another column means editing all three of
        ''' them.
        ''' </summary>
        Public Property AmmNoDedBeniMat As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.AmmNoDedBeniMatColumn), Me.dtIMP_072.AmmNoDedBeniMatColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter accepts any Long, including negative values. This property does no
                ' range checking, so any limits for the column have to be enforced by SetField or
                ' by the caller.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.AmmNoDedBeniMatColumn), value, Me.dtIMP_072.AmmNoDedBeniMatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmNoDedBeniMat(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.AmmNoDedBeniMatColumn), Me.dtIMP_072.AmmNoDedBeniMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AmmNoDedBeniNoMat As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.AmmNoDedBeniNoMatColumn), Me.dtIMP_072.AmmNoDedBeniNoMatColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.AmmNoDedBeniNoMatColumn), value, Me.dtIMP_072.AmmNoDedBeniNoMatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmNoDedBeniNoMat(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.AmmNoDedBeniNoMatColumn), Me.dtIMP_072.AmmNoDedBeniNoMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BeniInf516Euro is stored as a plain Long like its neighbours. This property itself
        ''' applies no threshold or bound to the amount it holds.
        ''' </summary>
        Public Property BeniInf516Euro As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.BeniInf516EuroColumn), Me.dtIMP_072.BeniInf516EuroColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.BeniInf516EuroColumn), value, Me.dtIMP_072.BeniInf516EuroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniInf516Euro(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.BeniInf516EuroColumn), Me.dtIMP_072.BeniInf516EuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeRappInded, SpeRappDed100 and the SpeDed columns below are independent cells. Setting
        ''' one does not update the others, so any relation between them is kept by the calling
        ''' code.
        ''' </summary>
        Public Property SpeRappInded As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeRappIndedColumn), Me.dtIMP_072.SpeRappIndedColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.SpeRappIndedColumn), value, Me.dtIMP_072.SpeRappIndedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeRappInded(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeRappIndedColumn), Me.dtIMP_072.SpeRappIndedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeRappDed100 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeRappDed100Column), Me.dtIMP_072.SpeRappDed100Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.SpeRappDed100Column), value, Me.dtIMP_072.SpeRappDed100Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative overloads stay read-only throughout. Code that wants to store a value
        ''' with a particular sign must write it through the parameterless setter.
        ''' </summary>
        Public ReadOnly Property SpeRappDed100(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeRappDed100Column), Me.dtIMP_072.SpeRappDed100Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeDedParziale As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeDedParzialeColumn), Me.dtIMP_072.SpeDedParzialeColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.SpeDedParzialeColumn), value, Me.dtIMP_072.SpeDedParzialeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeDedParzialeColumn), Me.dtIMP_072.SpeDedParzialeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeDedParziale75 is a separate column from SpeDedParziale. Nothing here derives one from
        ''' the other; each is read and written on its own.
        ''' </summary>
        Public Property SpeDedParziale75 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeDedParziale75Column), Me.dtIMP_072.SpeDedParziale75Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.SpeDedParziale75Column), value, Me.dtIMP_072.SpeDedParziale75Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeDedParziale75(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeDedParziale75Column), Me.dtIMP_072.SpeDedParziale75Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RicGestCaratt As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RicGestCarattColumn), Me.dtIMP_072.RicGestCarattColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.RicGestCarattColumn), value, Me.dtIMP_072.RicGestCarattColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RicGestCaratt(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RicGestCarattColumn), Me.dtIMP_072.RicGestCarattColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoDedSpRappr As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.QuoDedSpRapprColumn), Me.dtIMP_072.QuoDedSpRapprColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.QuoDedSpRapprColumn), value, Me.dtIMP_072.QuoDedSpRapprColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoDedSpRappr(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.QuoDedSpRapprColumn), Me.dtIMP_072.QuoDedSpRapprColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeAlb and SpeAlbDed75 are likewise separate columns. Assigning SpeAlb leaves
        ''' SpeAlbDed75 unchanged unless the caller sets it too.
        ''' </summary>
        Public Property SpeAlb As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeAlbColumn), Me.dtIMP_072.SpeAlbColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.SpeAlbColumn), value, Me.dtIMP_072.SpeAlbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAlb(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeAlbColumn), Me.dtIMP_072.SpeAlbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeAlbDed75 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeAlbDed75Column), Me.dtIMP_072.SpeAlbDed75Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.SpeAlbDed75Column), value, Me.dtIMP_072.SpeAlbDed75Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeAlbDed75(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeAlbDed75Column), Me.dtIMP_072.SpeAlbDed75Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseNewCost As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeseNewCostColumn), Me.dtIMP_072.SpeseNewCostColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.SpeseNewCostColumn), value, Me.dtIMP_072.SpeseNewCostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseNewCost(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.SpeseNewCostColumn), Me.dtIMP_072.SpeseNewCostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CostiInd is the last of the plain Long columns before the first string field. It repeats
        ''' the GetFieldlong/SetField pattern unchanged.
        ''' </summary>
        Public Property CostiInd As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.CostiIndColumn), Me.dtIMP_072.CostiIndColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.CostiIndColumn), value, Me.dtIMP_072.CostiIndColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiInd(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.CostiIndColumn), Me.dtIMP_072.CostiIndColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns are read through GetFieldString, which takes no flag, so they have no
        ''' bolNegative overload. RegForfSucc and the Cod properties below are all of this kind.
        ''' </summary>
        Public Property RegForfSucc As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.RegForfSuccColumn), Me.dtIMP_072.RegForfSuccColumn.ColumnName)
            End Get
            Set(value As String)
                ' SetField is instantiated with String here, so one generic helper serves both
                ' column types. The column name is passed just as it is for the Long columns.
                Me.SetField(Of String)(Me(Me.dtIMP_072.RegForfSuccColumn), value, Me.dtIMP_072.RegForfSuccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VarAumCod65 and VarAumVal65 form a code/value pair over two separate columns. Nothing
        ''' here links them, so a caller that changes the code must set the value itself.
        ''' </summary>
        Public Property VarAumCod65 As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarAumCod65Column), Me.dtIMP_072.VarAumCod65Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIMP_072.VarAumCod65Column), value, Me.dtIMP_072.VarAumCod65Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Long partner of VarAumCod65 has the usual plain accessor plus a flagged overload.
        ''' The flag applies only to the amount, not to the code string.
        ''' </summary>
        Public Property VarAumVal65 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarAumVal65Column), Me.dtIMP_072.VarAumVal65Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dtIMP_072.VarAumVal65Column), value, Me.dtIMP_072.VarAumVal65Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal65(bolNegative As Boolean) As Long
            Get
                ' Reading VarAumVal65(True) leaves VarAumCod65 untouched. Pairing a code with its
                ' amount is left to whoever reads both properties.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarAumVal65Column), Me.dtIMP_072.VarAumVal65Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VarAumCod66 repeats the 65 layout in its own columns. Mixing up the 65 and 66 Column
        ''' properties would silently read or write the wrong pair.
        ''' </summary>
        Public Property VarAumCod66 As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarAumCod66Column), Me.dtIMP_072.VarAumCod66Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIMP_072.VarAumCod66Column), value, Me.dtIMP_072.VarAumCod66Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal66 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarAumVal66Column), Me.dtIMP_072.VarAumVal66Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Like every setter here, this writes a single column. VarAumCod66 is not cleared
                ' or checked when the amount changes.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.VarAumVal66Column), value, Me.dtIMP_072.VarAumVal66Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal66(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarAumVal66Column), Me.dtIMP_072.VarAumVal66Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The VarDim pairs use the same code-plus-amount layout as the VarAum pairs. They read
        ''' from their own dtIMP_072 columns.
        ''' </summary>
        Public Property VarDimCod79 As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod79Column), Me.dtIMP_072.VarDimCod79Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(Me.dtIMP_072.VarDimCod79Column), value, Me.dtIMP_072.VarDimCod79Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal79 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal79Column), Me.dtIMP_072.VarDimVal79Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writing VarDimVal79 goes through SetField(Of Long) with the VarDimVal79Column
                ' name. It leaves the VarDimCod79 string as it was.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.VarDimVal79Column), value, Me.dtIMP_072.VarDimVal79Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal79(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal79Column), Me.dtIMP_072.VarDimVal79Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod80 As String
            Get
                ' VarDimCod80 is read with GetFieldString like the other code columns. It exposes
                ' no flagged overload.
                Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod80Column), Me.dtIMP_072.VarDimCod80Column.ColumnName)
            End Get
            Set(value As String)
                ' Setting VarDimCod80 passes the current cell content, the new string and the
                ' column name to SetField(Of String). That is the same order every setter in this
                ' class uses.
                Me.SetField(Of String)(Me(Me.dtIMP_072.VarDimCod80Column), value, Me.dtIMP_072.VarDimCod80Column.ColumnName)
            End Set
        End Property

    End Class
End Class

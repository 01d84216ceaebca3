' Exposes typed properties over one row of this dataset, each tied to a single column object and
' column name taken from dt740_072. Every read goes through GetFieldString or GetFieldlong and
' every write through SetField, all inherited from DataRowBase. Each call passes both the value
' the row's default indexer returns for that column and the column's name. Each Long field comes
' as a read-write property that always passes False as GetFieldlong's last argument, plus a
' read-only overload of the same name whose bolNegative argument is forwarded unchanged. String
' fields have no such overload.
Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Code-style String field: there is no bolNegative overload, and any handling of null or
        ''' DBNull cells is left entirely to GetFieldString.
        ''' </summary>
        Public Property VarAumCod66() As String
            Get
                ' The raw cell is fetched by indexing the row with the column object, and the name
                ' is sent separately, so GetFieldString receives both the value to convert and the
                ' field it belongs to.
                Return Me.GetFieldString(Me(dt740_072.VarAumCod66Column), dt740_072.VarAumCod66Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell and the new value both reach SetField; how they are combined
                ' and stored is decided there, not in this accessor.
                Me.SetField(Me(dt740_072.VarAumCod66Column), value, dt740_072.VarAumCod66Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Default Long read: the third argument is hard-coded to False, so this getter returns the
        ''' same as VarAumVal66(False).
        ''' </summary>
        Public Property VarAumVal66() As Long
            Get
                ' If the column or its name changes in dt740_072, both arguments change together,
                ' because each is read from the same column object.
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal66Column), dt740_072.VarAumVal66Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' value is typed Long here, so overload resolution may select a different SetField
                ' than the String setter above uses.
                Me.SetField(Me(dt740_072.VarAumVal66Column), value, dt740_072.VarAumVal66Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells the two VarAumVal66 properties apart by argument list. VarAumVal66 with no
        ''' arguments binds to the read-write form, and VarAumVal66(True) binds to this read-only
        ''' one. Assignments must therefore use the parameterless form.
        ''' </summary>
        Public ReadOnly Property VarAumVal66(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the flag differs from the parameterless getter; the cell and column name
                ' passed are identical.
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal66Column), dt740_072.VarAumVal66Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same String pattern as VarAumCod66, against its own column.
        ''' </summary>
        Public Property VarAumCod67() As String
            Get
                Return Me.GetFieldString(Me(dt740_072.VarAumCod67Column), dt740_072.VarAumCod67Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_072.VarAumCod67Column), value, dt740_072.VarAumCod67Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-write Long for suffix 67; the getter pins the flag to False in the same way.
        ''' </summary>
        Public Property VarAumVal67() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal67Column), dt740_072.VarAumVal67Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.VarAumVal67Column), value, dt740_072.VarAumVal67Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for suffix 67; it cannot be assigned to.
        ''' </summary>
        Public ReadOnly Property VarAumVal67(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal67Column), dt740_072.VarAumVal67Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String accessor for suffix 68, reading and writing only VarAumCod68Column.
        ''' </summary>
        Public Property VarAumCod68() As String
            Get
                Return Me.GetFieldString(Me(dt740_072.VarAumCod68Column), dt740_072.VarAumCod68Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_072.VarAumCod68Column), value, dt740_072.VarAumCod68Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor for suffix 68. Setting it does not touch the matching Cod68 string or any
        ''' total column through these accessors.
        ''' </summary>
        Public Property VarAumVal68() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal68Column), dt740_072.VarAumVal68Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.VarAumVal68Column), value, dt740_072.VarAumVal68Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for suffix 68, forwarding bolNegative to GetFieldlong as passed.
        ''' </summary>
        Public ReadOnly Property VarAumVal68(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal68Column), dt740_072.VarAumVal68Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String accessor for suffix 69, built the same way as the other code fields.
        ''' </summary>
        Public Property VarAumCod69() As String
            Get
                Return Me.GetFieldString(Me(dt740_072.VarAumCod69Column), dt740_072.VarAumCod69Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_072.VarAumCod69Column), value, dt740_072.VarAumCod69Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor for suffix 69 with the False default.
        ''' </summary>
        Public Property VarAumVal69() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal69Column), dt740_072.VarAumVal69Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.VarAumVal69Column), value, dt740_072.VarAumVal69Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for suffix 69.
        ''' </summary>
        Public ReadOnly Property VarAumVal69(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal69Column), dt740_072.VarAumVal69Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String accessor for suffix 70.
        ''' </summary>
        Public Property VarAumCod70() As String
            Get
                Return Me.GetFieldString(Me(dt740_072.VarAumCod70Column), dt740_072.VarAumCod70Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_072.VarAumCod70Column), value, dt740_072.VarAumCod70Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor for suffix 70. Each numbered pair keeps its own columns, so copying the
        ''' pattern for a new suffix needs matching column members on dt740_072.
        ''' </summary>
        Public Property VarAumVal70() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal70Column), dt740_072.VarAumVal70Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.VarAumVal70Column), value, dt740_072.VarAumVal70Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for suffix 70.
        ''' </summary>
        Public ReadOnly Property VarAumVal70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal70Column), dt740_072.VarAumVal70Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String accessor for suffix 71, the last of the consecutive numbered code fields.
        ''' </summary>
        Public Property VarAumCod71() As String
            Get
                Return Me.GetFieldString(Me(dt740_072.VarAumCod71Column), dt740_072.VarAumCod71Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_072.VarAumCod71Column), value, dt740_072.VarAumCod71Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor for suffix 71.
        ''' </summary>
        Public Property VarAumVal71() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal71Column), dt740_072.VarAumVal71Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.VarAumVal71Column), value, dt740_072.VarAumVal71Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for suffix 71.
        ''' </summary>
        Public ReadOnly Property VarAumVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal71Column), dt740_072.VarAumVal71Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The suffix jumps from 71 to 99 here, so code that steps through consecutive suffix
        ''' numbers would not reach this pair unless it handles 99 separately.
        ''' </summary>
        Public Property VarAumCod99() As String
            Get
                Return Me.GetFieldString(Me(dt740_072.VarAumCod99Column), dt740_072.VarAumCod99Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_072.VarAumCod99Column), value, dt740_072.VarAumCod99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor for suffix 99, built like the numbered ones.
        ''' </summary>
        Public Property VarAumVal99() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal99Column), dt740_072.VarAumVal99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.VarAumVal99Column), value, dt740_072.VarAumVal99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for suffix 99.
        ''' </summary>
        Public ReadOnly Property VarAumVal99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumVal99Column), dt740_072.VarAumVal99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Total stored in its own column. These accessors only read and write it and never derive
        ''' it from the individual VarAumVal properties, so a caller changing those values must keep
        ''' this total consistent itself.
        ''' </summary>
        Public Property AltreVarAumTOT() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.AltreVarAumTOTColumn), dt740_072.AltreVarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.AltreVarAumTOTColumn), value, dt740_072.AltreVarAumTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for AltreVarAumTOT, built like the numbered Long fields.
        ''' </summary>
        Public ReadOnly Property AltreVarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.AltreVarAumTOTColumn), dt740_072.AltreVarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another independently stored total. Its setter does not update AltreVarAumTOT, and
        ''' setting AltreVarAumTOT does not update it.
        ''' </summary>
        Public Property VarAumTOT() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumTOTColumn), dt740_072.VarAumTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.VarAumTOTColumn), value, dt740_072.VarAumTOTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for VarAumTOT.
        ''' </summary>
        Public ReadOnly Property VarAumTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.VarAumTOTColumn), dt740_072.VarAumTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PlusvDim_c1 and PlusvDim below map to separate columns. Writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property PlusvDim_c1() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.PlusvDim_c1Column), dt740_072.PlusvDim_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.PlusvDim_c1Column), value, dt740_072.PlusvDim_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for PlusvDim_c1.
        ''' </summary>
        Public ReadOnly Property PlusvDim_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.PlusvDim_c1Column), dt740_072.PlusvDim_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long accessor over PlusvDimColumn, independent of PlusvDim_c1Column.
        ''' </summary>
        Public Property PlusvDim() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.PlusvDimColumn), dt740_072.PlusvDimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.PlusvDimColumn), value, dt740_072.PlusvDimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for PlusvDim.
        ''' </summary>
        Public ReadOnly Property PlusvDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.PlusvDimColumn), dt740_072.PlusvDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long accessor for UtiPar, with the same False default on read.
        ''' </summary>
        Public Property UtiPar() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.UtiParColumn), dt740_072.UtiParColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.UtiParColumn), value, dt740_072.UtiParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for UtiPar.
        ''' </summary>
        Public ReadOnly Property UtiPar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.UtiParColumn), dt740_072.UtiParColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long accessor for UtiTraspUnico; stored values pass through SetField unchanged by this
        ''' code.
        ''' </summary>
        Public Property UtiTraspUnico() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.UtiTraspUnicoColumn), dt740_072.UtiTraspUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.UtiTraspUnicoColumn), value, dt740_072.UtiTraspUnicoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for UtiTraspUnico.
        ''' </summary>
        Public ReadOnly Property UtiTraspUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.UtiTraspUnicoColumn), dt740_072.UtiTraspUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long accessor for ProvImmNoStrum.
        ''' </summary>
        Public Property ProvImmNoStrum() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.ProvImmNoStrumColumn), dt740_072.ProvImmNoStrumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.ProvImmNoStrumColumn), value, dt740_072.ProvImmNoStrumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for ProvImmNoStrum.
        ''' </summary>
        Public ReadOnly Property ProvImmNoStrum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.ProvImmNoStrumColumn), dt740_072.ProvImmNoStrumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long accessor for Util95c6; the digits are part of the column name and are not parsed
        ''' anywhere here.
        ''' </summary>
        Public Property Util95c6() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.Util95c6Column), dt740_072.Util95c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.Util95c6Column), value, dt740_072.Util95c6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for Util95c6.
        ''' </summary>
        Public ReadOnly Property Util95c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.Util95c6Column), dt740_072.Util95c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long accessor for QuoDedSpRappr.
        ''' </summary>
        Public Property QuoDedSpRappr() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.QuoDedSpRapprColumn), dt740_072.QuoDedSpRapprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.QuoDedSpRapprColumn), value, dt740_072.QuoDedSpRapprColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for QuoDedSpRappr.
        ''' </summary>
        Public ReadOnly Property QuoDedSpRappr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.QuoDedSpRapprColumn), dt740_072.QuoDedSpRapprColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long accessor for SpeNewCostDed.
        ''' </summary>
        Public Property SpeNewCostDed() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.SpeNewCostDedColumn), dt740_072.SpeNewCostDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.SpeNewCostDedColumn), value, dt740_072.SpeNewCostDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for SpeNewCostDed.
        ''' </summary>
        Public ReadOnly Property SpeNewCostDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.SpeNewCostDedColumn), dt740_072.SpeNewCostDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long accessor for SpeAlbDed75. The trailing 75 is only part of the name; no value of 75
        ''' is used by the code.
        ''' </summary>
        Public Property SpeAlbDed75() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.SpeAlbDed75Column), dt740_072.SpeAlbDed75Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt740_072.SpeAlbDed75Column), value, dt740_072.SpeAlbDed75Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for SpeAlbDed75, the last accessor in the row class. Any column added
        ''' later needs both forms if callers expect the bolNegative variant.
        ''' </summary>
        Public ReadOnly Property SpeAlbDed75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_072.SpeAlbDed75Column), dt740_072.SpeAlbDed75Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

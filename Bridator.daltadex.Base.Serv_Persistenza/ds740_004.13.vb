' Exposes the fields of one 740_004 record as typed properties on a row nested in the ds740_004
' data set, so callers never index columns or convert values themselves. Each accessor looks up
' its column object through dt740_004, reads the current cell with the row's default indexer, and
' hands both that value and the column name to an inherited helper: GetFieldlong, GetFieldString
' or GetFieldShort for reads, SetField for writes. Most numeric columns come in pairs: a
' read/write property that passes false to GetFieldlong, and a read-only overload that forwards a
' caller-chosen bolNegative flag. The properties keep no state of their own; every value lives in
' the underlying row, and only G41_Art167 checks a value before storing it.
Partial Public Class ds740_004
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_004Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Reading AV_ImpEstereC2 here requires an explicit bolNegative. The flag is forwarded
        ''' unchanged as the third argument of GetFieldlong, and that helper alone decides how the
        ''' stored cell becomes an Int64.
        ''' </summary>
        Public ReadOnly Property AV_ImpEstereC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].AV_ImpEstereC2Column), Me.[dt740_004].AV_ImpEstereC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The parameterless getter fixes bolNegative to false, so for the same row AltreSpPiuEsDed
        ''' and AltreSpPiuEsDed(False) return the same Int64. A caller wanting the other treatment
        ''' must use the indexed overload.
        ''' </summary>
        Public Property AltreSpPiuEsDed() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].AltreSpPiuEsDedColumn), Me.[dt740_004].AltreSpPiuEsDedColumn.ColumnName, false)
            End Get
            Set
                ' SetField receives the cell's current content, the new value and the column name.
                ' No range or sign check happens here, so any Int64, including zero and negatives,
                ' is handed on as it comes.
                Me.SetField(Me(Me.[dt740_004].AltreSpPiuEsDedColumn), value, Me.[dt740_004].AltreSpPiuEsDedColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB lets this parameterized ReadOnly property share its name with the parameterless
        ''' read/write one. Overload resolution picks this form only when an argument is supplied,
        ''' so it can be read but never assigned.
        ''' </summary>
        Public ReadOnly Property AltreSpPiuEsDed(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].AltreSpPiuEsDedColumn), Me.[dt740_004].AltreSpPiuEsDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreSpDedRicavi() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].AltreSpDedRicaviColumn), Me.[dt740_004].AltreSpDedRicaviColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].AltreSpDedRicaviColumn), value, Me.[dt740_004].AltreSpDedRicaviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreSpDedRicavi(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].AltreSpDedRicaviColumn), Me.[dt740_004].AltreSpDedRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DeduzioneCarburanti() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].DeduzioneCarburantiColumn), Me.[dt740_004].DeduzioneCarburantiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].DeduzioneCarburantiColumn), value, Me.[dt740_004].DeduzioneCarburantiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DeduzioneCarburanti(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].DeduzioneCarburantiColumn), Me.[dt740_004].DeduzioneCarburantiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' G41_Art167 is a Short column and has no bolNegative overload. Its getter passes only the
        ''' cell and the column name to GetFieldShort.
        ''' </summary>
        Public Property G41_Art167() As Short
            Get
                Return Me.GetFieldShort(Me(Me.[dt740_004].G41_Art167Column), Me.[dt740_004].G41_Art167Column.ColumnName)
            End Get
            Set
                ' Membership is tested by substring search on the decimal text of value. For
                ' example, 1 gives "1", which is found in "0|1|2", so it is stored. 3 gives "3"
                ' and -1 gives "-1", both absent, so they are rejected. 12 gives "12", also absent
                ' because the pipes separate the digits. The net effect is that only 0, 1 and 2
                ' pass.
                If Not("0|1|2").Contains(value.ToString) Then
                    ' A rejected value raises a modal message box, and the setter then returns
                    ' normally without throwing. The row keeps its previous G41_Art167, and the
                    ' caller gets no exception or return value showing that the assignment was
                    ' ignored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G41_Art167 della tabella 740_004", value.ToString))
                Else
                    ' SetField is reached only after the check above succeeds, so this is the
                    ' single path by which G41_Art167 changes through this property.
                    Me.SetField(Me(Me.[dt740_004].G41_Art167Column), value, Me.[dt740_004].G41_Art167Column.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' String columns go through GetFieldString and take no bolNegative argument. The setter
        ''' stores the text without any length or content check, so an empty string or Nothing is
        ''' passed to SetField unchanged.
        ''' </summary>
        Public Property G41_CodIdEst() As String
            Get
                Return Me.GetFieldString(Me(Me.[dt740_004].G41_CodIdEstColumn), Me.[dt740_004].G41_CodIdEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_CodIdEstColumn), value, Me.[dt740_004].G41_CodIdEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property G41_CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.[dt740_004].G41_CodEstColumn), Me.[dt740_004].G41_CodEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_CodEstColumn), value, Me.[dt740_004].G41_CodEstColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' G41_Periodo5 down to G41_Periodo1 are five independent Int64 columns with the same
        ''' read/write plus flagged read-only pattern. Nothing in these properties sums them or ties
        ''' them to G41_PerdNetta or G41_ReddImp, so any consistency between them is not enforced
        ''' here.
        ''' </summary>
        Public Property G41_Periodo5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo5Column), Me.[dt740_004].G41_Periodo5Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_Periodo5Column), value, Me.[dt740_004].G41_Periodo5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged overload reads the very same cell as the read/write property above. The two
        ''' never hold separate values; they differ only in the flag given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property G41_Periodo5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo5Column), Me.[dt740_004].G41_Periodo5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo4() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo4Column), Me.[dt740_004].G41_Periodo4Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_Periodo4Column), value, Me.[dt740_004].G41_Periodo4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo4Column), Me.[dt740_004].G41_Periodo4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo3Column), Me.[dt740_004].G41_Periodo3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_Periodo3Column), value, Me.[dt740_004].G41_Periodo3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo3Column), Me.[dt740_004].G41_Periodo3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo2Column), Me.[dt740_004].G41_Periodo2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_Periodo2Column), value, Me.[dt740_004].G41_Periodo2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo2Column), Me.[dt740_004].G41_Periodo2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo1Column), Me.[dt740_004].G41_Periodo1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_Periodo1Column), value, Me.[dt740_004].G41_Periodo1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_Periodo1Column), Me.[dt740_004].G41_Periodo1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' G41_PerdNetta and G41_PerdNettaRes are separate columns. Assigning one leaves the other
        ''' untouched, and neither is computed from the other by these accessors.
        ''' </summary>
        Public Property G41_PerdNetta() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_PerdNettaColumn), Me.[dt740_004].G41_PerdNettaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_PerdNettaColumn), value, Me.[dt740_004].G41_PerdNettaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_PerdNetta(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_PerdNettaColumn), Me.[dt740_004].G41_PerdNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_ReddImp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_ReddImpColumn), Me.[dt740_004].G41_ReddImpColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_ReddImpColumn), value, Me.[dt740_004].G41_ReddImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_ReddImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_ReddImpColumn), Me.[dt740_004].G41_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_PerdNettaRes() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_PerdNettaResColumn), Me.[dt740_004].G41_PerdNettaResColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].G41_PerdNettaResColumn), value, Me.[dt740_004].G41_PerdNettaResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_PerdNettaRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].G41_PerdNettaResColumn), Me.[dt740_004].G41_PerdNettaResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' As with every pair here, writes go only through the parameterless form. An assignment
        ''' such as SpManutComp(True) = x does not compile, because the overload is ReadOnly.
        ''' </summary>
        Public Property SpManutComp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].SpManutCompColumn), Me.[dt740_004].SpManutCompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].SpManutCompColumn), value, Me.[dt740_004].SpManutCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpManutComp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].SpManutCompColumn), Me.[dt740_004].SpManutCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpManutDedEs() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].SpManutDedEsColumn), Me.[dt740_004].SpManutDedEsColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].SpManutDedEsColumn), value, Me.[dt740_004].SpManutDedEsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpManutDedEs(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].SpManutDedEsColumn), Me.[dt740_004].SpManutDedEsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each getter re-reads the cell on every call, with no caching. A change made through
        ''' SetField or directly on the row therefore shows on the next read of PatentBox_c2.
        ''' </summary>
        Public Property PatentBox_c2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].PatentBox_c2Column), Me.[dt740_004].PatentBox_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].PatentBox_c2Column), value, Me.[dt740_004].PatentBox_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PatentBox_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].PatentBox_c2Column), Me.[dt740_004].PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Documentazione() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].DocumentazioneColumn), Me.[dt740_004].DocumentazioneColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].DocumentazioneColumn), value, Me.[dt740_004].DocumentazioneColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Documentazione(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].DocumentazioneColumn), Me.[dt740_004].DocumentazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The column object is fetched through dt740_004 on every access, twice per getter or
        ''' setter: once for the indexer and once for ColumnName. The name given to the helpers
        ''' therefore always matches the table's current column definition.
        ''' </summary>
        Public Property VarDimVal28_29_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].VarDimVal28_29_IresColumn), Me.[dt740_004].VarDimVal28_29_IresColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].VarDimVal28_29_IresColumn), value, Me.[dt740_004].VarDimVal28_29_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal28_29_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].VarDimVal28_29_IresColumn), Me.[dt740_004].VarDimVal28_29_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsNaviPescaC3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].EsNaviPescaC3Column), Me.[dt740_004].EsNaviPescaC3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].EsNaviPescaC3Column), value, Me.[dt740_004].EsNaviPescaC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsNaviPescaC3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].EsNaviPescaC3Column), Me.[dt740_004].EsNaviPescaC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NaviRegrInt() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].NaviRegrIntColumn), Me.[dt740_004].NaviRegrIntColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].NaviRegrIntColumn), value, Me.[dt740_004].NaviRegrIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NaviRegrInt(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].NaviRegrIntColumn), Me.[dt740_004].NaviRegrIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEstero() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].ReddEsteroColumn), Me.[dt740_004].ReddEsteroColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.[dt740_004].ReddEsteroColumn), value, Me.[dt740_004].ReddEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEstero(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].ReddEsteroColumn), Me.[dt740_004].ReddEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike its neighbours, this property is declared Overloads. In a derived VB class, that
        ''' hides any inherited ReddEstero_Ires with the same signature, while base members of that
        ''' name with other signatures stay visible. Reads through this property always pass false
        ''' to GetFieldlong.
        ''' </summary>
        Public Overloads Property ReddEstero_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.[dt740_004].ReddEstero_IresColumn), Me.[dt740_004].ReddEstero_IresColumn.ColumnName, false)
            End Get
            Set
                ' This writes the ReddEstero_Ires column only. ReddEstero is a separate column and
                ' is neither updated here nor used to derive this value.
                Me.SetField(Me(Me.[dt740_004].ReddEstero_IresColumn), value, Me.[dt740_004].ReddEstero_IresColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

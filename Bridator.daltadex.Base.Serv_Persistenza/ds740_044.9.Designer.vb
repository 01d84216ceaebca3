Option Strict Off
Option Explicit On

Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property AV_ImpEstereC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_ImpEstereC1Column), Me.dt740_044.AV_ImpEstereC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.AV_ImpEstereC1Column), value, Me.dt740_044.AV_ImpEstereC1Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.AV_ImpEstereC1Column" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property AV_ImpEstereC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_ImpEstereC1Column), Me.dt740_044.AV_ImpEstereC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_ImpEstereC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_ImpEstereC2Column), Me.dt740_044.AV_ImpEstereC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.AV_ImpEstereC2Column), value, Me.dt740_044.AV_ImpEstereC2Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.AV_ImpEstereC2Column" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property AV_ImpEstereC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.AV_ImpEstereC2Column), Me.dt740_044.AV_ImpEstereC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property InsusRimanenze() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_044.InsusRimanenzeColumn), Me.dt740_044.InsusRimanenzeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.InsusRimanenzeColumn), value, Me.dt740_044.InsusRimanenzeColumn.ColumnName)
            End Set
        End Property
        
        Public Property RimFinaliArt92() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RimFinaliArt92Column), Me.dt740_044.RimFinaliArt92Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.RimFinaliArt92Column), value, Me.dt740_044.RimFinaliArt92Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.RimFinaliArt92Column" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property RimFinaliArt92(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RimFinaliArt92Column), Me.dt740_044.RimFinaliArt92Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RimFinaliArt93() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RimFinaliArt93Column), Me.dt740_044.RimFinaliArt93Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.RimFinaliArt93Column), value, Me.dt740_044.RimFinaliArt93Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.RimFinaliArt93Column" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property RimFinaliArt93(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RimFinaliArt93Column), Me.dt740_044.RimFinaliArt93Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RimFinaliArt94() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RimFinaliArt94Column), Me.dt740_044.RimFinaliArt94Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.RimFinaliArt94Column), value, Me.dt740_044.RimFinaliArt94Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.RimFinaliArt94Column" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property RimFinaliArt94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RimFinaliArt94Column), Me.dt740_044.RimFinaliArt94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RimFinAggi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RimFinAggiColumn), Me.dt740_044.RimFinAggiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.RimFinAggiColumn), value, Me.dt740_044.RimFinAggiColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.RimFinAggiColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property RimFinAggi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.RimFinAggiColumn), Me.dt740_044.RimFinAggiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DifferenzaIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DifferenzaIresColumn), Me.dt740_044.DifferenzaIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.DifferenzaIresColumn), value, Me.dt740_044.DifferenzaIresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.DifferenzaIresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property DifferenzaIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DifferenzaIresColumn), Me.dt740_044.DifferenzaIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedCarbIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DedCarbIresColumn), Me.dt740_044.DedCarbIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.DedCarbIresColumn), value, Me.dt740_044.DedCarbIresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.DedCarbIresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property DedCarbIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DedCarbIresColumn), Me.dt740_044.DedCarbIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MaggCostoIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.MaggCostoIresColumn), Me.dt740_044.MaggCostoIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.MaggCostoIresColumn), value, Me.dt740_044.MaggCostoIresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.MaggCostoIresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property MaggCostoIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.MaggCostoIresColumn), Me.dt740_044.MaggCostoIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DifferenzaRid_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DifferenzaRid_IresColumn), Me.dt740_044.DifferenzaRid_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.DifferenzaRid_IresColumn), value, Me.dt740_044.DifferenzaRid_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.DifferenzaRid_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property DifferenzaRid_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.DifferenzaRid_IresColumn), Me.dt740_044.DifferenzaRid_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c1_IresColumn), Me.dt740_044.ReddPart_c1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddPart_c1_IresColumn), value, Me.dt740_044.ReddPart_c1_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.ReddPart_c1_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property ReddPart_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c1_IresColumn), Me.dt740_044.ReddPart_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c2_IresColumn), Me.dt740_044.ReddPart_c2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddPart_c2_IresColumn), value, Me.dt740_044.ReddPart_c2_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.ReddPart_c2_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property ReddPart_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c2_IresColumn), Me.dt740_044.ReddPart_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3_IresColumn), Me.dt740_044.ReddPart_c3_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddPart_c3_IresColumn), value, Me.dt740_044.ReddPart_c3_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.ReddPart_c3_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property ReddPart_c3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3_IresColumn), Me.dt740_044.ReddPart_c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3a_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3a_IresColumn), Me.dt740_044.ReddPart_c3a_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddPart_c3a_IresColumn), value, Me.dt740_044.ReddPart_c3a_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.ReddPart_c3a_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property ReddPart_c3a_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3a_IresColumn), Me.dt740_044.ReddPart_c3a_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3b_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3b_IresColumn), Me.dt740_044.ReddPart_c3b_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddPart_c3b_IresColumn), value, Me.dt740_044.ReddPart_c3b_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.ReddPart_c3b_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property ReddPart_c3b_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3b_IresColumn), Me.dt740_044.ReddPart_c3b_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c3c_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3c_IresColumn), Me.dt740_044.ReddPart_c3c_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddPart_c3c_IresColumn), value, Me.dt740_044.ReddPart_c3c_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.ReddPart_c3c_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property ReddPart_c3c_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3c_IresColumn), Me.dt740_044.ReddPart_c3c_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_TOT_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_TOT_IresColumn), Me.dt740_044.ReddPart_TOT_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.ReddPart_TOT_IresColumn), value, Me.dt740_044.ReddPart_TOT_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.ReddPart_TOT_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property ReddPart_TOT_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_TOT_IresColumn), Me.dt740_044.ReddPart_TOT_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c1_IresColumn), Me.dt740_044.PerdPart_c1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.PerdPart_c1_IresColumn), value, Me.dt740_044.PerdPart_c1_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.PerdPart_c1_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property PerdPart_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c1_IresColumn), Me.dt740_044.PerdPart_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c2_IresColumn), Me.dt740_044.PerdPart_c2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.PerdPart_c2_IresColumn), value, Me.dt740_044.PerdPart_c2_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.PerdPart_c2_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property PerdPart_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c2_IresColumn), Me.dt740_044.PerdPart_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c2a_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c2a_IresColumn), Me.dt740_044.PerdPart_c2a_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.PerdPart_c2a_IresColumn), value, Me.dt740_044.PerdPart_c2a_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.PerdPart_c2a_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property PerdPart_c2a_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c2a_IresColumn), Me.dt740_044.PerdPart_c2a_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_TOT_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_TOT_IresColumn), Me.dt740_044.PerdPart_TOT_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_044.PerdPart_TOT_IresColumn), value, Me.dt740_044.PerdPart_TOT_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        ''' Recupera il valore, eventualmente invertito di segno, della colonna <see cref= "_740_044DataTable.PerdPart_TOT_IresColumn" /> 
        ''' </summary>
        '''<param name="bolNegative">Se <c>True</c> inverte di segno il contenuto della colonna</param>
        Public ReadOnly Property PerdPart_TOT_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_TOT_IresColumn), Me.dt740_044.PerdPart_TOT_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Amount fields come in pairs. The parameterless getter passes False for bolNegative, and
        ''' the overload with bolNegative lets the caller choose. Sign handling is a read-time
        ''' choice only, because the setters take no sign flag.
        ''' </summary>
        Public Overloads ReadOnly Property ReddPart_c3a(bolNegative As Boolean) As Global.System.Int64
            Get
                ' The read-write ReddPart_c3a is declared in the other Partial block of this row
                ' class. VB merges both blocks into one class, so ReddPart_c3a and
                ' ReddPart_c3a(True) still resolve as overloads by argument count.
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3aColumn),Me.dt740_044.ReddPart_c3aColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This getter is the same read as ReddPart_c3b(False). If the column or the read helper
        ''' changes, keep the two getters in step.
        ''' </summary>
        Public Overloads Property ReddPart_c3b() As Global.System.Int64
            Get
                ' False is written out here rather than left to a default. This getter and the
                ' flagged overload below make the same GetFieldlong call and differ only in that
                ' last argument.
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3bColumn),Me.dt740_044.ReddPart_c3bColumn.ColumnName,False)
            End Get
            Set
                ' The column object and its name are passed together, so both must name the same
                ' column. When copying this block for another field, change both.
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ReddPart_c3bColumn), value, Me.dt740_044.ReddPart_c3bColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This form is declared ReadOnly, so an assignment such as row.ReddPart_c3b(True) = 5 does
        ''' not compile; writes must go through the parameterless property above.
        ''' </summary>
        Public Overloads ReadOnly Property ReddPart_c3b(bolNegative As Boolean) As Global.System.Int64
            Get
                ' bolNegative is forwarded exactly as received. The row neither inspects nor
                ' stores the flag, so whatever effect it has comes from GetFieldlong alone.
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3bColumn),Me.dt740_044.ReddPart_c3bColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ReddPart_c3c has the full read-write and flagged pair as Int64. ReddPart_c3d below is
        ''' different: it has a single Int16 form with a value check on write.
        ''' </summary>
        Public Overloads Property ReddPart_c3c() As Global.System.Int64
            Get
                ' The cell is selected by the DataColumn object rather than by its name string, so
                ' the lookup does not depend on ColumnName. The name is handed to GetFieldlong as
                ' its own argument.
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3cColumn),Me.dt740_044.ReddPart_c3cColumn.ColumnName,False)
            End Get
            Set
                ' value is the implicit parameter of a Set block with no parameter list and has
                ' the property's type, Int64. The explicit (Of Int64) fixes SetField's type
                ' argument to match, whereas the calls in the other Partial block leave it to be
                ' inferred from a Long, which is the same type in VB.
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ReddPart_c3cColumn), value, Me.dt740_044.ReddPart_c3cColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overload resolution picks this getter only when an argument is supplied. For example,
        ''' row.ReddPart_c3c(False) and row.ReddPart_c3c end in the same GetFieldlong call with the
        ''' same three arguments.
        ''' </summary>
        Public Overloads ReadOnly Property ReddPart_c3c(bolNegative As Boolean) As Global.System.Int64
            Get
                ' There is no Set block for this overload, so nothing in this accessor writes
                ' ReddPart_c3cColumn.
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_c3cColumn),Me.dt740_044.ReddPart_c3cColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This property has a single form, so it is declared without Overloads. It takes its
        ''' setter argument explicitly as Int16, the same type the getter returns.
        ''' </summary>
        Public Property ReddPart_c3d() As Global.System.Int16
            Get
                ' This field is read as a 16-bit value through GetFieldShort with no sign flag,
                ' unlike the 64-bit amounts in this row. It has no bolNegative overload.
                Return Me.GetFieldShort(Me(Me.dt740_044.ReddPart_c3dColumn),Me.dt740_044.ReddPart_c3dColumn.ColumnName)
            End Get
            Set(value As Global.System.Int16)
                ' The check is a substring match on the value's text, not a list lookup. The
                ' digits are separated by "|", so only 0, 1, 2 and 3 pass. For example, 12 gives
                ' "12" and -1 gives "-1", and neither appears in the string. Changing the
                ' separator or adding two-digit codes would change which values pass.
                If "0|1|2|3".Contains(value.ToString) Then
                    ' Reached only for 0 to 3, so a value written through this property is always
                    ' one of those four codes.
                    Me.SetField(Of Global.System.Int16)(Me(Me.dt740_044.ReddPart_c3dColumn), value, Me.dt740_044.ReddPart_c3dColumn.ColumnName)
                Else 
                    ' A rejected value leaves the column unchanged and throws nothing. MsgBox
                    ' blocks until it is closed, and the caller gets no return value or exception,
                    ' so it cannot tell that the write was skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ReddPart_c3d della tabella 740_044",value.ToString))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The total is stored like any other amount. Nothing in these accessors derives it from
        ''' ReddPart_c3a, c3b or c3c, so a caller that changes a part must set the total as well.
        ''' </summary>
        Public Overloads Property ReddPart_TOT() As Global.System.Int64
            Get
                ' This getter reads the stored total. For example, if c3a is set to 100, c3b to 50
                ' and c3c to 0 and nothing is written here, this getter still reads the earlier
                ' stored total, not 150.
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_TOTColumn),Me.dt740_044.ReddPart_TOTColumn.ColumnName,False)
            End Get
            Set
                ' Assigning here writes only ReddPart_TOTColumn and leaves the part columns
                ' unchanged. As far as these accessors are concerned, the total may be set before
                ' or after the parts.
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ReddPart_TOTColumn), value, Me.dt740_044.ReddPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The total has the same flagged read as its parts, so code that reads a part with
        ''' bolNegative can read the total the same way and get it through the same GetFieldlong
        ''' path.
        ''' </summary>
        Public Overloads ReadOnly Property ReddPart_TOT(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPart_TOTColumn),Me.dt740_044.ReddPart_TOTColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdPart_c1 begins a second group with the same structure as the ReddPart amounts:
        ''' separate Int64 part columns plus a stored PerdPart_TOT.
        ''' </summary>
        Public Overloads Property PerdPart_c1() As Global.System.Int64
            Get
                ' PerdPart_c1Column supplies both arguments here, and the flagged overload below
                ' reads that same column.
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c1Column),Me.dt740_044.PerdPart_c1Column.ColumnName,False)
            End Get
            Set
                ' value goes to SetField with no range or sign check here, unlike the 0 to 3 check
                ' on ReddPart_c3d.
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.PerdPart_c1Column), value, Me.dt740_044.PerdPart_c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing False gives the same result as the parameterless PerdPart_c1.
        ''' </summary>
        Public Overloads ReadOnly Property PerdPart_c1(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c1Column),Me.dt740_044.PerdPart_c1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdPart_c2 and PerdPart_c2a are separate columns. Writing one leaves the other as it
        ''' was.
        ''' </summary>
        Public Overloads Property PerdPart_c2() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c2Column),Me.dt740_044.PerdPart_c2Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.PerdPart_c2Column), value, Me.dt740_044.PerdPart_c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerdPart_c2(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c2Column),Me.dt740_044.PerdPart_c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdPart_c2a is its own Int64 column. The shared prefix does not link it to PerdPart_c2
        ''' in code, and neither accessor reads the other's column.
        ''' </summary>
        Public Overloads Property PerdPart_c2a() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c2aColumn),Me.dt740_044.PerdPart_c2aColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.PerdPart_c2aColumn), value, Me.dt740_044.PerdPart_c2aColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' row.PerdPart_c2a(True) selects this getter because of its extra argument, while
        ''' row.PerdPart_c2a with no argument selects the read-write property above.
        ''' </summary>
        Public Overloads ReadOnly Property PerdPart_c2a(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_c2aColumn),Me.dt740_044.PerdPart_c2aColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing here derives this total from PerdPart_c1, PerdPart_c2 or PerdPart_c2a. It holds
        ''' whatever was last written.
        ''' </summary>
        Public Overloads Property PerdPart_TOT() As Global.System.Int64
            Get
                ' Reads the stored total. For example, with c1 = 10, c2 = 20 and c2a = 5 written
                ' and the total never set, this getter reads whatever the total column already
                ' held, not 35.
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_TOTColumn),Me.dt740_044.PerdPart_TOTColumn.ColumnName,False)
            End Get
            Set
                ' Writing the total never feeds back into the part columns. Setting 35 here leaves
                ' PerdPart_c1, PerdPart_c2 and PerdPart_c2a exactly as they were.
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.PerdPart_TOTColumn), value, Me.dt740_044.PerdPart_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerdPart_TOT(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdPart_TOTColumn),Me.dt740_044.PerdPart_TOTColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerditeNoComp, PerdNoCompIll, ConPerdNoComp and ConPerdNoCompIll are four distinct
        ''' columns, and none of their accessors reads another's column. Each one therefore needs
        ''' its own write.
        ''' </summary>
        Public Overloads Property PerditeNoComp() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerditeNoCompColumn),Me.dt740_044.PerditeNoCompColumn.ColumnName,False)
            End Get
            Set
                ' Any Int64 is passed on, zero and negative numbers included. Sign is not checked
                ' on write; only the read side offers bolNegative.
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.PerditeNoCompColumn), value, Me.dt740_044.PerditeNoCompColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerditeNoComp(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerditeNoCompColumn),Me.dt740_044.PerditeNoCompColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads ReddLordo_c2Column with bolNegative fixed at False, so the result is the same as
        ''' ReddLordo_c2(False) below.
        ''' </summary>
        Public Overloads Property ReddLordo_c2() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddLordo_c2Column),Me.dt740_044.ReddLordo_c2Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ReddLordo_c2Column), value, Me.dt740_044.ReddLordo_c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ReddLordo_c2(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddLordo_c2Column),Me.dt740_044.ReddLordo_c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdNoCompIll differs from PerditeNoComp by only a few letters. When editing, check that
        ''' both arguments of each call name PerdNoCompIllColumn and not the other column.
        ''' </summary>
        Public Overloads Property PerdNoCompIll() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdNoCompIllColumn),Me.dt740_044.PerdNoCompIllColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.PerdNoCompIllColumn), value, Me.dt740_044.PerdNoCompIllColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerdNoCompIll(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.PerdNoCompIllColumn),Me.dt740_044.PerdNoCompIllColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ErogLib_c1 and ErogLib_c2 each have their own column and a full overload pair, and no
        ''' accessor of one touches the other's column.
        ''' </summary>
        Public Overloads Property ErogLib_c1() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ErogLib_c1Column),Me.dt740_044.ErogLib_c1Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ErogLib_c1Column), value, Me.dt740_044.ErogLib_c1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ErogLib_c1(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ErogLib_c1Column),Me.dt740_044.ErogLib_c1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property ErogLib_c2() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ErogLib_c2Column),Me.dt740_044.ErogLib_c2Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ErogLib_c2Column), value, Me.dt740_044.ErogLib_c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ErogLib_c2(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ErogLib_c2Column),Me.dt740_044.ErogLib_c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ProvEse_c1 and ProvEse_c2 run identical GetFieldlong and SetField calls apart from the
        ''' column. Which column a caller reaches is decided only by the property name it uses.
        ''' </summary>
        Public Overloads Property ProvEse_c1() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ProvEse_c1Column),Me.dt740_044.ProvEse_c1Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ProvEse_c1Column), value, Me.dt740_044.ProvEse_c1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ProvEse_c1(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ProvEse_c1Column),Me.dt740_044.ProvEse_c1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property ProvEse_c2() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ProvEse_c2Column),Me.dt740_044.ProvEse_c2Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ProvEse_c2Column), value, Me.dt740_044.ProvEse_c2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ProvEse_c2(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ProvEse_c2Column),Me.dt740_044.ProvEse_c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ReddPerd_EncSpPf is a single Int64 column like the rest. A flagged reading is requested
        ''' through the bolNegative overload, not through a second column.
        ''' </summary>
        Public Overloads Property ReddPerd_EncSpPf() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPerd_EncSpPfColumn),Me.dt740_044.ReddPerd_EncSpPfColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ReddPerd_EncSpPfColumn), value, Me.dt740_044.ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ReddPerd_EncSpPf(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddPerd_EncSpPfColumn),Me.dt740_044.ReddPerd_EncSpPfColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ConReddMin is read and written independently of SogliaMin and ReddEffCPB. The row does
        ''' not compare these values or limit one by another.
        ''' </summary>
        Public Overloads Property ConReddMin() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConReddMinColumn),Me.dt740_044.ConReddMinColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ConReddMinColumn), value, Me.dt740_044.ConReddMinColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ConReddMin(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConReddMinColumn),Me.dt740_044.ConReddMinColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ConPerdNoComp keeps its own column apart from PerditeNoComp. A caller that needs the two
        ''' to agree must set both.
        ''' </summary>
        Public Overloads Property ConPerdNoComp() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConPerdNoCompColumn),Me.dt740_044.ConPerdNoCompColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ConPerdNoCompColumn), value, Me.dt740_044.ConPerdNoCompColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ConPerdNoComp(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConPerdNoCompColumn),Me.dt740_044.ConPerdNoCompColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Overloads Property ConPerdNoCompIll() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConPerdNoCompIllColumn),Me.dt740_044.ConPerdNoCompIllColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ConPerdNoCompIllColumn), value, Me.dt740_044.ConPerdNoCompIllColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of ConPerdNoCompIll. Like every flagged overload in this block, it has no
        ''' Set, so the stored value changes only through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property ConPerdNoCompIll(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConPerdNoCompIllColumn),Me.dt740_044.ConPerdNoCompIllColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ReddEffCPB is a stored amount. No accessor here computes it from ConReddMin,
        ''' ConPerdNoComp or ConPerdNoCompIll.
        ''' </summary>
        Public Overloads Property ReddEffCPB() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEffCPBColumn),Me.dt740_044.ReddEffCPBColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ReddEffCPBColumn), value, Me.dt740_044.ReddEffCPBColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ReddEffCPB(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ReddEffCPBColumn),Me.dt740_044.ReddEffCPBColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The setter does not clamp SogliaMin. A value of 0 or a negative number, for example, is
        ''' passed to SetField as given.
        ''' </summary>
        Public Overloads Property SogliaMin() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.SogliaMinColumn),Me.dt740_044.SogliaMinColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.SogliaMinColumn), value, Me.dt740_044.SogliaMinColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property SogliaMin(bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.SogliaMinColumn),Me.dt740_044.SogliaMinColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ConiugaleCPBc1 is the last accessor in this block. Adding another amount needs a
        ''' matching Column member on dt740_044, a read-write property and a ReadOnly bolNegative
        ''' overload, in the same shape as here.
        ''' </summary>
        Public Overloads Property ConiugaleCPBc1() As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc1Column),Me.dt740_044.ConiugaleCPBc1Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Of Global.System.Int64)(Me(Me.dt740_044.ConiugaleCPBc1Column), value, Me.dt740_044.ConiugaleCPBc1Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ConiugaleCPBc1(bolNegative As Boolean) As Global.System.Int64
            Get
                ' As in every getter in this block, a single DataColumn member supplies both the
                ' cell and the name passed to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_044.ConiugaleCPBc1Column),Me.dt740_044.ConiugaleCPBc1Column.ColumnName,bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

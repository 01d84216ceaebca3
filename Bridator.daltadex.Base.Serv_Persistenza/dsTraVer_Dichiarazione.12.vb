' Typed accessors for one row kind of the dsTraVer_Dichiarazione data set, each mapping a property
' onto a column of the table reached through dtF24_003. Every getter reads the row's current cell
' with Me.Item and hands it, with the column name, to a base-class helper chosen by the declared
' type: GetFieldDec for Decimal, GetFieldString for String, GetFieldShort for Short. Every setter
' hands the current cell, the new value and the column name to SetField, so conversion and storage
' rules live in DataRowBase. Decimal columns also get a read-only overload whose Boolean is
' forwarded to GetFieldDec. No accessor here depends on another having run first, and Option
' Strict Off lets implicit narrowing between helper results and declared types compile, with the
' checks done at run time.
Option Strict Off
Option Explicit On

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Only the Boolean-taking, read-only form of E_AltCont is declared in this file, so it
        ''' offers no way to assign this column; E_AltPag below shows the usual pairing of a
        ''' writable parameterless form with a flagged read-only form.
        ''' </summary>
        Public ReadOnly Property E_AltCont(bolNegative As Boolean) As Decimal
            Get
                ' The flag is not interpreted here; it goes unchanged as the third argument of
                ' GetFieldDec, so whatever it selects is decided in the base class and behaves the
                ' same for every flagged Decimal accessor in this class.
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_AltContColumn), Me.dtF24_003.E_AltContColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The two E_AltPag members differ only in their parameter list, so VB resolves
        ''' row.E_AltPag with no argument to this writable form and row.E_AltPag(True) to the
        ''' read-only overload further down.
        ''' </summary>
        Public Property E_AltPag() As Decimal
            Get
                ' The cell is looked up by its DataColumn object rather than by name, and the name
                ' is then passed separately, so the helper gets both the raw value and a label for
                ' the column.
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_AltPagColumn), Me.dtF24_003.E_AltPagColumn.ColumnName)
            End Get
            Set(value As Decimal)
                ' SetField receives the current cell value as its first argument together with the
                ' new value, so it sees old and new side by side; assignment must go through this
                ' parameterless form because the flagged overload has no setter.
                Me.SetField(Me.Item(Me.dtF24_003.E_AltPagColumn), value, Me.dtF24_003.E_AltPagColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_AltPag(bolNegative As Boolean) As Decimal
            Get
                ' Both E_AltPag(False) and E_AltPag(True) read the same cell; any difference
                ' between the two results comes only from how GetFieldDec handles its third
                ' argument.
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_AltPagColumn), Me.dtF24_003.E_AltPagColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as E_AltPag: a writable parameterless Decimal accessor paired with a
        ''' read-only flagged overload over the same column.
        ''' </summary>
        Public Property E_AltPro() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_AltProColumn), Me.dtF24_003.E_AltProColumn.ColumnName)
            End Get
            Set(value As Decimal)
                ' Writing here changes the value that both E_AltPro overloads return, since they
                ' share one column.
                Me.SetField(Me.Item(Me.dtF24_003.E_AltProColumn), value, Me.dtF24_003.E_AltProColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only counterpart of E_AltPro; the flag is forwarded exactly as in the other Decimal
        ''' overloads.
        ''' </summary>
        Public ReadOnly Property E_AltPro(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_AltProColumn), Me.dtF24_003.E_AltProColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal accessor pair over one column, following the same read and write routing as the
        ''' accessors above.
        ''' </summary>
        Public Property E_AltNoUti() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_AltNoUtiColumn), Me.dtF24_003.E_AltNoUtiColumn.ColumnName)
            End Get
            Set(value As Decimal)
                Me.SetField(Me.Item(Me.dtF24_003.E_AltNoUtiColumn), value, Me.dtF24_003.E_AltNoUtiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read goes through the same cell as the parameterless getter, so the two stay
        ''' consistent without any extra synchronisation.
        ''' </summary>
        Public ReadOnly Property E_AltNoUti(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_AltNoUtiColumn), Me.dtF24_003.E_AltNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns have no flagged overload; reads use GetFieldString and writes use
        ''' SetField with a String, and how an empty or null cell becomes a String is decided by the
        ''' base helper, not here.
        ''' </summary>
        Public Property IvaFino10() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.IvaFino10Column), Me.dtF24_003.IvaFino10Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.IvaFino10Column), value, Me.dtF24_003.IvaFino10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same String routing as IvaFino10, over its own column.
        ''' </summary>
        Public Property IvaEcc10() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.IvaEcc10Column), Me.dtF24_003.IvaEcc10Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.IvaEcc10Column), value, Me.dtF24_003.IvaEcc10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short column read through GetFieldShort; if that helper returns a wider type, Option
        ''' Strict Off converts it implicitly, so a value outside -32768 to 32767 fails with an
        ''' OverflowException at run time rather than at compile time.
        ''' </summary>
        Public Property CalcCrePreUtiMan() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dtF24_003.CalcCrePreUtiManColumn), Me.dtF24_003.CalcCrePreUtiManColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Because the property is typed Short, a caller assigning an Integer is narrowed
                ' at the call site under Option Strict Off; assigning 40000, for example,
                ' overflows there before SetField is ever reached.
                Me.SetField(Me.Item(Me.dtF24_003.CalcCrePreUtiManColumn), value, Me.dtF24_003.CalcCrePreUtiManColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Kept as a String rather than a number, so comparisons and sorting on it are textual and
        ''' the value keeps whatever text form it was set with.
        ''' </summary>
        Public Property AnnoConsCre() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.AnnoConsCreColumn), Me.dtF24_003.AnnoConsCreColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.AnnoConsCreColumn), value, Me.dtF24_003.AnnoConsCreColumn.ColumnName)
            End Set
        End Property
        Public Property PANumCer() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.PANumCerColumn), Me.dtF24_003.PANumCerColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.PANumCerColumn), value, Me.dtF24_003.PANumCerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal pair: writable parameterless form here, read-only flagged form just below, both
        ''' bound to the same column.
        ''' </summary>
        Public Property E_CreDisVer() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_CreDisVerColumn), Me.dtF24_003.E_CreDisVerColumn.ColumnName)
            End Get
            Set(value As Decimal)
                Me.SetField(Me.Item(Me.dtF24_003.E_CreDisVerColumn), value, Me.dtF24_003.E_CreDisVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwarding the flag unchanged keeps this overload's behaviour identical to the other
        ''' flagged Decimal reads in this class.
        ''' </summary>
        Public ReadOnly Property E_CreDisVer(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_CreDisVerColumn), Me.dtF24_003.E_CreDisVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Writable Decimal accessor; its flagged overload follows and shares the column.
        ''' </summary>
        Public Property E_CreUtiVerNo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_CreUtiVerNoColumn), Me.dtF24_003.E_CreUtiVerNoColumn.ColumnName)
            End Get
            Set(value As Decimal)
                Me.SetField(Me.Item(Me.dtF24_003.E_CreUtiVerNoColumn), value, Me.dtF24_003.E_CreUtiVerNoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flagged form of E_CreUtiVerNo, resolved when the caller supplies a Boolean
        ''' argument.
        ''' </summary>
        Public ReadOnly Property E_CreUtiVerNo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_CreUtiVerNoColumn), Me.dtF24_003.E_CreUtiVerNoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal pair over its own column, separate from E_CreUtiVerNo even though the names are
        ''' close; writing one does not touch the other.
        ''' </summary>
        Public Property E_CreUtiVer() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_CreUtiVerColumn), Me.dtF24_003.E_CreUtiVerColumn.ColumnName)
            End Get
            Set(value As Decimal)
                Me.SetField(Me.Item(Me.dtF24_003.E_CreUtiVerColumn), value, Me.dtF24_003.E_CreUtiVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of E_CreUtiVer, routed through GetFieldDec with the flag as third argument.
        ''' </summary>
        Public ReadOnly Property E_CreUtiVer(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.E_CreUtiVerColumn), Me.dtF24_003.E_CreUtiVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Second Short column; the same run-time narrowing notes as CalcCrePreUtiMan apply to
        ''' reads and writes.
        ''' </summary>
        Public Property TrimConsCre() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dtF24_003.TrimConsCreColumn), Me.dtF24_003.TrimConsCreColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me.Item(Me.dtF24_003.TrimConsCreColumn), value, Me.dtF24_003.TrimConsCreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column, read and written through the shared String helpers.
        ''' </summary>
        Public Property CodFisCoob() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.CodFisCoobColumn), Me.dtF24_003.CodFisCoobColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.CodFisCoobColumn), value, Me.dtF24_003.CodFisCoobColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Third Short column; values given as Integer are narrowed implicitly when assigned, so
        ''' out-of-range input fails at the call site.
        ''' </summary>
        Public Property CodIdCood() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dtF24_003.CodIdCoodColumn), Me.dtF24_003.CodIdCoodColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me.Item(Me.dtF24_003.CodIdCoodColumn), value, Me.dtF24_003.CodIdCoodColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' From here through QuadroZFUIrap each property is a plain String accessor over its own
        ''' column, with no flagged overload.
        ''' </summary>
        Public Property CodiceZFU() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.CodiceZFUColumn), Me.dtF24_003.CodiceZFUColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.CodiceZFUColumn), value, Me.dtF24_003.CodiceZFUColumn.ColumnName)
            End Set
        End Property
        Public Property NumPerZFU() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.NumPerZFUColumn), Me.dtF24_003.NumPerZFUColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.NumPerZFUColumn), value, Me.dtF24_003.NumPerZFUColumn.ColumnName)
            End Set
        End Property
        Public Property CodFisZFU() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.CodFisZFUColumn), Me.dtF24_003.CodFisZFUColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.CodFisZFUColumn), value, Me.dtF24_003.CodFisZFUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Separate String column from QuadroZFUIrap below; each property owns its own cell.
        ''' </summary>
        Public Property QuadroZFUIrpef() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.QuadroZFUIrpefColumn), Me.dtF24_003.QuadroZFUIrpefColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.QuadroZFUIrpefColumn), value, Me.dtF24_003.QuadroZFUIrpefColumn.ColumnName)
            End Set
        End Property
        Public Property QuadroZFUIrap() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.QuadroZFUIrapColumn), Me.dtF24_003.QuadroZFUIrapColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.QuadroZFUIrapColumn), value, Me.dtF24_003.QuadroZFUIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor following the same read and write routing as the others.
        ''' </summary>
        Public Property IvaVY5() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.IvaVY5Column), Me.dtF24_003.IvaVY5Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.IvaVY5Column), value, Me.dtF24_003.IvaVY5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column read through GetFieldString; values written go through SetField with the
        ''' column name.
        ''' </summary>
        Public Property TrasIntFav() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.TrasIntFavColumn), Me.dtF24_003.TrasIntFavColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.TrasIntFavColumn), value, Me.dtF24_003.TrasIntFavColumn.ColumnName)
            End Set
        End Property
        Public Property TrasDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.TrasDicColumn), Me.dtF24_003.TrasDicColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.TrasDicColumn), value, Me.dtF24_003.TrasDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Another year-like field held as a String, so it compares and sorts as text rather than
        ''' as a number.
        ''' </summary>
        Public Property AnnoRicCre() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.AnnoRicCreColumn), Me.dtF24_003.AnnoRicCreColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.AnnoRicCreColumn), value, Me.dtF24_003.AnnoRicCreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal pair again: parameterless form is the only writable path, and the flagged form
        ''' below reads the same cell.
        ''' </summary>
        Public Property TotCreIvaDic() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.TotCreIvaDicColumn), Me.dtF24_003.TotCreIvaDicColumn.ColumnName)
            End Get
            Set(value As Decimal)
                Me.SetField(Me.Item(Me.dtF24_003.TotCreIvaDicColumn), value, Me.dtF24_003.TotCreIvaDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag forwarded to GetFieldDec unchanged, matching every other flagged Decimal read in
        ''' this class.
        ''' </summary>
        Public ReadOnly Property TotCreIvaDic(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtF24_003.TotCreIvaDicColumn), Me.dtF24_003.TotCreIvaDicColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here to the end of the class every property is a plain String accessor over its own
        ''' column.
        ''' </summary>
        Public Property CreIvaNoCTB() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.CreIvaNoCTBColumn), Me.dtF24_003.CreIvaNoCTBColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.CreIvaNoCTBColumn), value, Me.dtF24_003.CreIvaNoCTBColumn.ColumnName)
            End Set
        End Property
        Public Property StartUp() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.StartUpColumn), Me.dtF24_003.StartUpColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.StartUpColumn), value, Me.dtF24_003.StartUpColumn.ColumnName)
            End Set
        End Property
        Public Property Sospeso() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.SospesoColumn), Me.dtF24_003.SospesoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.SospesoColumn), value, Me.dtF24_003.SospesoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Held as a String, so any value stored here is not parsed or range-checked in this class.
        ''' </summary>
        Public Property SospesoFinoA() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.SospesoFinoAColumn), Me.dtF24_003.SospesoFinoAColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.SospesoFinoAColumn), value, Me.dtF24_003.SospesoFinoAColumn.ColumnName)
            End Set
        End Property
        Public Property Accolto() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.AccoltoColumn), Me.dtF24_003.AccoltoColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.AccoltoColumn), value, Me.dtF24_003.AccoltoColumn.ColumnName)
            End Set
        End Property
        Public Property RXsezII() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.RXsezIIColumn), Me.dtF24_003.RXsezIIColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.RXsezIIColumn), value, Me.dtF24_003.RXsezIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last accessor of the row class; it follows the same String routing as the others.
        ''' </summary>
        Public Property CreNo770() As String
            Get
                Return GetFieldString(Me.Item(Me.dtF24_003.CreNo770Column), Me.dtF24_003.CreNo770Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dtF24_003.CreNo770Column), value, Me.dtF24_003.CreNo770Column.ColumnName)
            End Set
        End Property
    End Class

End Class

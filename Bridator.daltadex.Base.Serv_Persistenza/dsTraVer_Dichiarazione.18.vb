Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _F24_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The cell is read through the DataRow indexer with a DataColumn object instead of a name.
        ''' A column that belongs to a different table therefore raises ArgumentException from the
        ''' indexer before GetFieldDec runs. Because the property is ReadOnly and takes an argument,
        ''' a call such as Filler012(True) can only read.
        ''' </summary>
        Public ReadOnly Property Filler012(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This read-only accessor passes the caller's sign option straight through and
                ' cannot write the column.
                Return Me.GetFieldDec(Me(Me.dtF24_005.Filler012Column), Me.dtF24_005.Filler012Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property filler013() As Short
            Get
                ' For an unset cell the indexer returns DBNull.Value. That raw object goes to
                ' GetFieldShort together with the column name, and GetFieldShort alone decides
                ' what Short comes back. This getter adds no conversion or default of its own.
                Return Me.GetFieldShort(Me(Me.dtF24_005.filler013Column), Me.dtF24_005.filler013Column.ColumnName)
            End Get
            Set
                ' Setters read the current cell through Me(column) before passing in the new
                ' value. A write on a row in Deleted state therefore fails just as a read does,
                ' with DeletedRowInaccessibleException from the DataRow indexer.
                Me.SetField(Of Short)(Me(Me.dtF24_005.filler013Column), value, Me.dtF24_005.filler013Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' An assignment such as row.ImpComDiv = 150.75D goes through this property. A Double like
        ''' 150.75 needs CDec first under Option Strict On, because Double to Decimal is a narrowing
        ''' conversion in VB.
        ''' </summary>
        Public Property ImpComDiv() As Decimal
            Get
                ' This parameterless getter is the same read as the overload below with the sign
                ' option fixed to False. Keep the two in step if the column changes.
                Return Me.GetFieldDec(Me(Me.dtF24_005.ImpComDivColumn), Me.dtF24_005.ImpComDivColumn.ColumnName, False)
            End Get
            Set
                ' The Of Decimal type argument, the property type and the column type go together.
                ' Changing the column's type means changing all three at once.
                Me.SetField(Of Decimal)(Me(Me.dtF24_005.ImpComDivColumn), value, Me.dtF24_005.ImpComDivColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ImpComDiv reads and writes, while ImpComDiv(flag) only reads. Assignments always go
        ''' through the parameterless form, and the flag only changes how the value is read back.
        ''' </summary>
        Public ReadOnly Property ImpComDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                ' ImpComDiv(True) and ImpComDiv(False) read the same cell and differ only in the
                ' third argument. Any difference in the returned Decimal therefore comes from
                ' GetFieldDec and not from this property.
                Return Me.GetFieldDec(Me(Me.dtF24_005.ImpComDivColumn), Me.dtF24_005.ImpComDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Month values are strings, so a leading zero is kept exactly as given, and "05" and "5"
        ''' are different values when compared.
        ''' </summary>
        Public Property MMIntDiv() As String
            Get
                ' GetFieldString chooses what an unset cell turns into. DataRow.IsNull(column)
                ' tests the cell itself and does not depend on that conversion.
                Return Me.GetFieldString(Me(Me.dtF24_005.MMIntDivColumn), Me.dtF24_005.MMIntDivColumn.ColumnName)
            End Get
            Set
                ' This setter neither pads nor range-checks the value. "5", "05" and "13" all
                ' reach SetField exactly as typed, so any month rule is enforced there or nowhere.
                Me.SetField(Of String)(Me(Me.dtF24_005.MMIntDivColumn), value, Me.dtF24_005.MMIntDivColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This property follows the same pattern as MMIntDiv but reads and writes its own column.
        ''' Copying one value into the other is a plain string assignment with no conversion.
        ''' </summary>
        Public Property MMSanDiv() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.MMSanDivColumn), Me.dtF24_005.MMSanDivColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.MMSanDivColumn), value, Me.dtF24_005.MMSanDivColumn.ColumnName)
            End Set
        End Property
        
        Public Property RavSanInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.RavSanIntColumn), Me.dtF24_005.RavSanIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.RavSanIntColumn), value, Me.dtF24_005.RavSanIntColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The column name passed along is read from ColumnName at run time. Renaming the
        ''' underlying DataColumn changes what is passed without editing this code. Only renaming
        ''' the ImpVersatoColumn member of dtF24_005 needs edits in the getter, the setter and the
        ''' flagged overload.
        ''' </summary>
        Public Property ImpVersato() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.ImpVersatoColumn), Me.dtF24_005.ImpVersatoColumn.ColumnName, False)
            End Get
            Set
                ' SetField receives three things: the cell's current value, read through the
                ' indexer, then the new Decimal, then the column name. The old value is read
                ' before anything is written, so SetField sees old and new side by side.
                Me.SetField(Of Decimal)(Me(Me.dtF24_005.ImpVersatoColumn), value, Me.dtF24_005.ImpVersatoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB tells the two ImpVersato forms apart only by their argument lists. row.ImpVersato
        ''' with no argument uses the read-write form with the flag fixed to False, while
        ''' row.ImpVersato(x) uses this read-only form.
        ''' </summary>
        Public ReadOnly Property ImpVersato(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.ImpVersatoColumn), Me.dtF24_005.ImpVersatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SanzF23() As String
            Get
                ' Text columns have no sign-option overload. The raw cell and the name are the
                ' only inputs GetFieldString gets here.
                Return Me.GetFieldString(Me(Me.dtF24_005.SanzF23Column), Me.dtF24_005.SanzF23Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.SanzF23Column), value, Me.dtF24_005.SanzF23Column.ColumnName)
            End Set
        End Property
        
        Public Property DebNoVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.DebNoVersColumn), Me.dtF24_005.DebNoVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.DebNoVersColumn), value, Me.dtF24_005.DebNoVersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This property pairs with FILLER019(flag) exactly as ImpComDiv pairs with its overload.
        ''' The unflagged getter is the flagged read with False.
        ''' </summary>
        Public Property FILLER019() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.FILLER019Column), Me.dtF24_005.FILLER019Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_005.FILLER019Column), value, Me.dtF24_005.FILLER019Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FILLER019(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.FILLER019Column), Me.dtF24_005.FILLER019Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' In this class only the Decimal properties take a bolNegative overload. Short properties
        ''' like this one have a single read-write form and no sign option.
        ''' </summary>
        Public Property FILLER020() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.FILLER020Column), Me.dtF24_005.FILLER020Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtF24_005.FILLER020Column), value, Me.dtF24_005.FILLER020Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' TrasProc is Short while TrasProcAnno and the other Tras properties are String. A number
        ''' meant for one of the text columns must be converted first; for example, 7.ToString()
        ''' stores "7".
        ''' </summary>
        Public Property TrasProc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.TrasProcColumn), Me.dtF24_005.TrasProcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtF24_005.TrasProcColumn), value, Me.dtF24_005.TrasProcColumn.ColumnName)
            End Set
        End Property
        
        Public Property TrasArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TrasArcColumn), Me.dtF24_005.TrasArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.TrasArcColumn), value, Me.dtF24_005.TrasArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property TrasDicOld() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TrasDicOldColumn), Me.dtF24_005.TrasDicOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.TrasDicOldColumn), value, Me.dtF24_005.TrasDicOldColumn.ColumnName)
            End Set
        End Property
        
        Public Property TrasProcAnno() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TrasProcAnnoColumn), Me.dtF24_005.TrasProcAnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.TrasProcAnnoColumn), value, Me.dtF24_005.TrasProcAnnoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This location column and the ones after it are plain strings, with no length or format
        ''' check in these accessors. Any limit comes from SetField or from the column definition.
        ''' </summary>
        Public Property SedeTAAEnp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.SedeTAAEnpColumn), Me.dtF24_005.SedeTAAEnpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.SedeTAAEnpColumn), value, Me.dtF24_005.SedeTAAEnpColumn.ColumnName)
            End Set
        End Property
        
        Public Property Regione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.RegioneColumn), Me.dtF24_005.RegioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.RegioneColumn), value, Me.dtF24_005.RegioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property SedeInps() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.SedeInpsColumn), Me.dtF24_005.SedeInpsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.SedeInpsColumn), value, Me.dtF24_005.SedeInpsColumn.ColumnName)
            End Set
        End Property
        
        Public Property SedeInail() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.SedeInailColumn), Me.dtF24_005.SedeInailColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.SedeInailColumn), value, Me.dtF24_005.SedeInailColumn.ColumnName)
            End Set
        End Property
        
        Public Property RavvNoComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.RavvNoCompColumn), Me.dtF24_005.RavvNoCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.RavvNoCompColumn), value, Me.dtF24_005.RavvNoCompColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Filler021 and Filler021(flag) both read Filler021Column. Only the parameterless form can
        ''' be assigned.
        ''' </summary>
        Public Property Filler021() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.Filler021Column), Me.dtF24_005.Filler021Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_005.Filler021Column), value, Me.dtF24_005.Filler021Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler021(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.Filler021Column), Me.dtF24_005.Filler021Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning an Integer variable here needs CShort under Option Strict On, since Integer to
        ''' Short is a narrowing conversion.
        ''' </summary>
        Public Property Filler022() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.Filler022Column), Me.dtF24_005.Filler022Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtF24_005.Filler022Column), value, Me.dtF24_005.Filler022Column.ColumnName)
            End Set
        End Property
        
        Public Property TrasCI() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TrasCIColumn), Me.dtF24_005.TrasCIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.TrasCIColumn), value, Me.dtF24_005.TrasCIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal setter writes whatever value it is given. Any sign handling is applied only
        ''' when reading through the flagged overload.
        ''' </summary>
        Public Property Filler024() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.Filler024Column), Me.dtF24_005.Filler024Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_005.Filler024Column), value, Me.dtF24_005.Filler024Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler024(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.Filler024Column), Me.dtF24_005.Filler024Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler025() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_005.Filler025Column), Me.dtF24_005.Filler025Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtF24_005.Filler025Column), value, Me.dtF24_005.Filler025Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The instalment counters NumRataAcc and TotRateAcc are String, unlike TotRateDiv, which
        ''' is Short. Compared as text, "10" sorts before "9", so parse them before any numeric
        ''' comparison.
        ''' </summary>
        Public Property NumRataAcc() As String
            Get
                ' Integer.Parse("03") returns 3, so a value stored with a leading zero still
                ' equals 3 once parsed. Integer.Parse("") throws FormatException, while
                ' Integer.TryParse returns False instead of throwing.
                Return Me.GetFieldString(Me(Me.dtF24_005.NumRataAccColumn), Me.dtF24_005.NumRataAccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.NumRataAccColumn), value, Me.dtF24_005.NumRataAccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A check such as NumRataAcc &lt;= TotRateAcc done on the raw strings goes wrong under
        ''' Option Compare Binary. "2" &lt;= "12" is False there because "2" sorts after "1".
        ''' Parsing both values first gives 2 &lt;= 12, which is True.
        ''' </summary>
        Public Property TotRateAcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TotRateAccColumn), Me.dtF24_005.TotRateAccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.TotRateAccColumn), value, Me.dtF24_005.TotRateAccColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Comparing this value with = follows the file's Option Compare setting. Under Option
        ''' Compare Text, "ab" = "AB" is True, under Binary it is False. String.Equals with no
        ''' comparison argument is always ordinal and case-sensitive.
        ''' </summary>
        Public Property IdOperazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.IdOperazioneColumn), Me.dtF24_005.IdOperazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.IdOperazioneColumn), value, Me.dtF24_005.IdOperazioneColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds -32768 to 32767. An Integer such as 40000 converted to Short for this
        ''' property throws OverflowException when integer overflow checks are on, which is the VB
        ''' default.
        ''' </summary>
        Public Property TotRateDiv() As Short
            Get
                ' Comparing TotRateDiv with a parsed TotRateAcc needs no cast. In
                ' CInt(row.TotRateAcc) >= row.TotRateDiv, the Short widens to Integer implicitly.
                Return Me.GetFieldShort(Me(Me.dtF24_005.TotRateDivColumn), Me.dtF24_005.TotRateDivColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dtF24_005.TotRateDivColumn), value, Me.dtF24_005.TotRateDivColumn.ColumnName)
            End Set
        End Property
        
        Public Property TrasIIAccRid() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.TrasIIAccRidColumn), Me.dtF24_005.TrasIIAccRidColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.TrasIIAccRidColumn), value, Me.dtF24_005.TrasIIAccRidColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The FILLER prefix says nothing about type. FILLER016 is String, FILLER019 is Decimal and
        ''' FILLER020 is Short, so check the declared type before assigning.
        ''' </summary>
        Public Property FILLER016() As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_005.FILLER016Column), Me.dtF24_005.FILLER016Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtF24_005.FILLER016Column), value, Me.dtF24_005.FILLER016Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' IntDiv2014 is a Decimal amount and GiorniDiv2014 is a Short count. They are separate
        ''' columns, and neither property reads or updates the other.
        ''' </summary>
        Public Property IntDiv2014() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2014Column), Me.dtF24_005.IntDiv2014Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dtF24_005.IntDiv2014Column), value, Me.dtF24_005.IntDiv2014Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' IntDiv2014(flag) reads the same column as IntDiv2014. The flag changes only what
        ''' GetFieldDec returns and never what is stored.
        ''' </summary>
        Public ReadOnly Property IntDiv2014(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_005.IntDiv2014Column), Me.dtF24_005.IntDiv2014Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The same Short range bounds this day count, so 32767 is the largest value it can carry
        ''' through this property.
        ''' </summary>
        Public Property GiorniDiv2014() As Short
            Get
                ' row.GiorniDiv2014 += 1S reads through this getter, adds in Short arithmetic and
                ' writes through the setter below. At 32767 the addition raises OverflowException
                ' when integer overflow checks are on. Writing += 1 instead produces an Integer
                ' result, which Option Strict On rejects on assignment back to Short.
                Return Me.GetFieldShort(Me(Me.dtF24_005.GiorniDiv2014Column), Me.dtF24_005.GiorniDiv2014Column.ColumnName)
            End Get
            Set
                ' Each property in this row class ends its setter the same way. It hands the
                ' current cell, the new value and the column name to SetField, typed to match the
                ' property.
                Me.SetField(Of Short)(Me(Me.dtF24_005.GiorniDiv2014Column), value, Me.dtF24_005.GiorniDiv2014Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' This amount has only the flagged, read-only accessor. The row offers no setter and no
        ''' unflagged getter for it, so it cannot be written through this type.
        ''' </summary>
        Public ReadOnly Property ReddAgevDaCTRLT(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column object supplies both the cell and the name passed to
                ' GetFieldlong, so the name always matches the cell being read.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddAgevDaCTRLTColumn), Me.dtIMP_072.ReddAgevDaCTRLTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each Long amount comes as a pair: this read/write property and a read-only overload
        ''' taking bolNegative. A call without an argument resolves to this one.
        ''' </summary>
        Public Property ReddEsenteAltro() As Long
            Get
                ' The plain getter always passes False, so it returns the same value as
                ' ReddEsenteAltro(False). Code that needs the other handling of negatives must
                ' call the overload with True.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddEsenteAltroColumn), Me.dtIMP_072.ReddEsenteAltroColumn.ColumnName, False)
            End Get
            Set
                ' The type argument matches the property type, so the value reaches SetField as
                ' Long with no conversion in between.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.ReddEsenteAltroColumn), value, Me.dtIMP_072.ReddEsenteAltroColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flagged overload has no setter, so every write goes through the parameterless
        ''' property whatever flag is used when reading.
        ''' </summary>
        Public ReadOnly Property ReddEsenteAltro(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong unchanged, and both overloads read the same cell.
                ' Any difference between a True and a False read therefore comes from GetFieldlong
                ' alone, not from anything in this row.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddEsenteAltroColumn), Me.dtIMP_072.ReddEsenteAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each Long amount from here on repeats one pattern and names its column six times across
        ''' the getter, the setter and the flagged overload. When a pair is copied for a new column,
        ''' all six references must change together. Missing one makes that accessor read or write
        ''' another column, or pass a name that does not match the cell.
        ''' </summary>
        Public Property BonusCapEsente() As Long
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn and yields the stored
                ' cell as Object. GetFieldlong receives that Object with the column name and
                ' returns the Long that this getter hands back.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.BonusCapEsenteColumn), Me.dtIMP_072.BonusCapEsenteColumn.ColumnName, False)
            End Get
            Set
                ' SetField takes the current cell value, then the new value, then the name.
                ' GetFieldlong takes the cell, then the name, then the flag. The argument order
                ' differs between the two calls and must be kept when editing either one.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.BonusCapEsenteColumn), value, Me.dtIMP_072.BonusCapEsenteColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Any Boolean argument, as in BonusCapEsente(True), selects this overload. Because it is
        ''' ReadOnly, an assignment written with an argument does not compile, which keeps all
        ''' writes on the parameterless property.
        ''' </summary>
        Public ReadOnly Property BonusCapEsente(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.BonusCapEsenteColumn), Me.dtIMP_072.BonusCapEsenteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PatentBox_c2() As Long
            Get
                ' The column object is fetched from dtIMP_072 on every access, and no column
                ' reference is kept in a field of this row. Each read therefore uses whatever
                ' column that member returns at the moment of the call.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PatentBox_c2Column), Me.dtIMP_072.PatentBox_c2Column.ColumnName, False)
            End Get
            Set
                ' Writing PatentBox_c2 touches only its own column. No other property in this row
                ' is recalculated or cleared as a result of this call.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.PatentBox_c2Column), value, Me.dtIMP_072.PatentBox_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.PatentBox_c2Column), Me.dtIMP_072.PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsenteImpSocC3() As Long
            Get
                ' EsenteImpSocC3 and EsenteImpSocC4 map to two separate columns. A value written
                ' to one is never visible through the other, even though the names differ by a
                ' single digit.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.EsenteImpSocC3Column), Me.dtIMP_072.EsenteImpSocC3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.EsenteImpSocC3Column), value, Me.dtIMP_072.EsenteImpSocC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsenteImpSocC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.EsenteImpSocC3Column), Me.dtIMP_072.EsenteImpSocC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsenteImpSocC4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.EsenteImpSocC4Column), Me.dtIMP_072.EsenteImpSocC4Column.ColumnName, False)
            End Get
            Set
                ' Copying this setter from EsenteImpSocC3 and forgetting to change one of the two
                ' column references still compiles. It would then store the C4 value against the
                ' C3 cell or name.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.EsenteImpSocC4Column), value, Me.dtIMP_072.EsenteImpSocC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsenteImpSocC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.EsenteImpSocC4Column), Me.dtIMP_072.EsenteImpSocC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsNaviPescaC5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.EsNaviPescaC5Column), Me.dtIMP_072.EsNaviPescaC5Column.ColumnName, False)
            End Get
            Set
                ' With Option Strict Off, a caller may assign a Double to this Long property.
                ' Visual Basic rounds it to the nearest integer, sending halves to the even
                ' neighbour, before SetField is reached: 12.6 becomes 13, 12.5 becomes 12 and 13.5
                ' becomes 14.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.EsNaviPescaC5Column), value, Me.dtIMP_072.EsNaviPescaC5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsNaviPescaC5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.EsNaviPescaC5Column), Me.dtIMP_072.EsNaviPescaC5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FinEticaDet() As Long
            Get
                ' The getter passes the cell straight through without inspecting it. Whatever
                ' value a DBNull or empty cell turns into is decided inside GetFieldlong, not by
                ' this row.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.FinEticaDetColumn), Me.dtIMP_072.FinEticaDetColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.FinEticaDetColumn), value, Me.dtIMP_072.FinEticaDetColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FinEticaDet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.FinEticaDetColumn), Me.dtIMP_072.FinEticaDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The total is read from its own column and is not summed here from the exempt-income
        ''' amounts above. It holds whatever was last written to it, so changing a component does
        ''' not change this value.
        ''' </summary>
        Public Property ReddEsenteTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddEsenteTOTColumn), Me.dtIMP_072.ReddEsenteTOTColumn.ColumnName, False)
            End Get
            Set
                ' The setter stores the value exactly as given. A caller that totals components
                ' of, say, 100 and 250 must assign 350 here itself, because nothing in this row
                ' compares the total against its parts.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.ReddEsenteTOTColumn), value, Me.dtIMP_072.ReddEsenteTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsenteTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddEsenteTOTColumn), Me.dtIMP_072.ReddEsenteTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompNegSC_SP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.CompNegSC_SPColumn), Me.dtIMP_072.CompNegSC_SPColumn.ColumnName, False)
            End Get
            Set
                ' CompNegSC_SP, RimanenzaSC_SP and IFRS9 are each written independently. Changing
                ' one of them after CompNegTOT has been set leaves the stored total as it was.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.CompNegSC_SPColumn), value, Me.dtIMP_072.CompNegSC_SPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompNegSC_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.CompNegSC_SPColumn), Me.dtIMP_072.CompNegSC_SPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RimanenzaSC_SP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RimanenzaSC_SPColumn), Me.dtIMP_072.RimanenzaSC_SPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.RimanenzaSC_SPColumn), value, Me.dtIMP_072.RimanenzaSC_SPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RimanenzaSC_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RimanenzaSC_SPColumn), Me.dtIMP_072.RimanenzaSC_SPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IFRS9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.IFRS9Column), Me.dtIMP_072.IFRS9Column.ColumnName, False)
            End Get
            Set
                ' IFRS9 uses the same Long path as every other amount. It is read with False by
                ' default, and only the overload below lets a caller pass True.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.IFRS9Column), value, Me.dtIMP_072.IFRS9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IFRS9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.IFRS9Column), Me.dtIMP_072.IFRS9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' As with ReddEsenteTOT, this row keeps no link between this total and CompNegSC_SP,
        ''' RimanenzaSC_SP or IFRS9. Callers must write the total themselves.
        ''' </summary>
        Public Property CompNegTOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.CompNegTOTColumn), Me.dtIMP_072.CompNegTOTColumn.ColumnName, False)
            End Get
            Set
                ' CompNegTOT has both a setter and a flagged overload, so it can be written and
                ' read just like its components. Nothing in the row marks it as a derived value.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.CompNegTOTColumn), value, Me.dtIMP_072.CompNegTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompNegTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.CompNegTOTColumn), Me.dtIMP_072.CompNegTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RimanOp_SP_ENC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RimanOp_SP_ENCColumn), Me.dtIMP_072.RimanOp_SP_ENCColumn.ColumnName, False)
            End Get
            Set
                ' RimanOp_SP_ENC follows the standard pair. It is not read by any total in this
                ' row, so writing it affects no other property.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.RimanOp_SP_ENCColumn), value, Me.dtIMP_072.RimanOp_SP_ENCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RimanOp_SP_ENC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.RimanOp_SP_ENCColumn), Me.dtIMP_072.RimanOp_SP_ENCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Day counts are Short and have no bolNegative overload, because GetFieldShort takes no
        ''' flag. Callers get no choice of negative handling for these two values.
        ''' </summary>
        Public Property NumGGIta() As Short
            Get
                ' The result is Short, so callers summing NumGGIta and NumGGEst should widen to
                ' Integer first. Two values of 20000 give 40000, which exceeds Short's maximum of
                ' 32767.
                Return Me.GetFieldShort(Me(Me.dtIMP_072.NumGGItaColumn), Me.dtIMP_072.NumGGItaColumn.ColumnName)
            End Get
            Set
                ' With Option Strict Off a caller may assign a Long or Integer here. The implicit
                ' narrowing to Short throws OverflowException outside -32768 to 32767; assigning
                ' 40000, for example, fails at this point.
                Me.SetField(Of Short)(Me(Me.dtIMP_072.NumGGItaColumn), value, Me.dtIMP_072.NumGGItaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumGGEst follows the same rules as NumGGIta: Short range and no flagged getter.
        ''' </summary>
        Public Property NumGGEst() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_072.NumGGEstColumn), Me.dtIMP_072.NumGGEstColumn.ColumnName)
            End Get
            Set
                ' This is one of only two setters whose SetField type argument is Short rather
                ' than Long. Code that stores through a shared Long helper must treat NumGGIta and
                ' NumGGEst separately.
                Me.SetField(Of Short)(Me(Me.dtIMP_072.NumGGEstColumn), value, Me.dtIMP_072.NumGGEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property C06SpeseMan() As Long
            Get
                ' The C06, C07 and C08 prefixed amounts below keep the same getter, setter and
                ' flagged overload. Only the column each one names differs, so their read and
                ' write behaviour is identical.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.C06SpeseManColumn), Me.dtIMP_072.C06SpeseManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.C06SpeseManColumn), value, Me.dtIMP_072.C06SpeseManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C06SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.C06SpeseManColumn), Me.dtIMP_072.C06SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C07AbPrinc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.C07AbPrincColumn), Me.dtIMP_072.C07AbPrincColumn.ColumnName, False)
            End Get
            Set
                ' As with the other setters, assigning C07AbPrinc writes one cell only. Any amount
                ' that depends on it elsewhere must be updated by the caller.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.C07AbPrincColumn), value, Me.dtIMP_072.C07AbPrincColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C07AbPrinc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.C07AbPrincColumn), Me.dtIMP_072.C07AbPrincColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C08C1093() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.C08C1093Column), Me.dtIMP_072.C08C1093Column.ColumnName, False)
            End Get
            Set
                ' C08C1093 and C08C1094 share a prefix but write different columns. Swapping one
                ' column reference for the other still compiles and quietly moves the data to the
                ' wrong cell.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.C08C1093Column), value, Me.dtIMP_072.C08C1093Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C08C1093(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.C08C1093Column), Me.dtIMP_072.C08C1093Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C08C1094() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.C08C1094Column), Me.dtIMP_072.C08C1094Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.C08C1094Column), value, Me.dtIMP_072.C08C1094Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C08C1094(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.C08C1094Column), Me.dtIMP_072.C08C1094Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BILANCI_Ric85() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.BILANCI_Ric85Column), Me.dtIMP_072.BILANCI_Ric85Column.ColumnName, False)
            End Get
            Set
                ' BILANCI_Ric85 is stored as Long like the other amounts. A Double assigned here
                ' is rounded the same way as described for EsNaviPescaC5.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.BILANCI_Ric85Column), value, Me.dtIMP_072.BILANCI_Ric85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_Ric85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.BILANCI_Ric85Column), Me.dtIMP_072.BILANCI_Ric85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedCarb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.DedCarbColumn), Me.dtIMP_072.DedCarbColumn.ColumnName, False)
            End Get
            Set
                ' DedCarb writes only its own column. The flagged overload below reads that same
                ' cell back without changing it.
                Me.SetField(Of Long)(Me(Me.dtIMP_072.DedCarbColumn), value, Me.dtIMP_072.DedCarbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedCarb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.DedCarbColumn), Me.dtIMP_072.DedCarbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDivSucc99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDivSucc99Column), Me.dtIMP_072.VarDivSucc99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtIMP_072.VarDivSucc99Column), value, Me.dtIMP_072.VarDivSucc99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDivSucc99(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last pair in the class. A Long column added after it needs both a
                ' settable parameterless property and a flagged read-only overload, because
                ' callers may use either form.
                Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDivSucc99Column), Me.dtIMP_072.VarDivSucc99Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

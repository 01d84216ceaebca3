' Exposes, through read-only properties of the nested typed table _740_072DataTable, the
' DataColumn objects kept in its dc-prefixed fields, so callers can address a row's cells by
' column object instead of by name string. Each getter returns its field directly, with no lookup,
' creation or check, so repeated calls yield the same column instance and a field that was never
' assigned comes back as Nothing. The table is declared as IEnumerable, so an instance can be the
' source of a For Each. No accessor reads or writes row data, keeps extra state or needs any call
' order.
Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_072DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every accessor in this table has the same shape: a ReadOnly property with only a Get
        ''' that returns one dc-prefixed field as it is, so a read costs one field load and no
        ''' caller can replace the column through the property.
        ''' </summary>
        Public ReadOnly Property VarDimVal25Column() As DataColumn
            Get
                ' Returning the field instead of looking up Me.Columns by name means this accessor
                ' keeps returning the same object even if the column's ColumnName is later
                ' changed, whereas a name-based lookup would then need the new name.
                Return Me.dcVarDimVal25
            End Get
        End Property
        
        ''' <summary>
        ''' From here the numbered accessors come in Cod/Val order, ascending by suffix with gaps:
        ''' 28, 29, 31, 32, 33, 34, 40, 41, 43 and so on up to 99.
        ''' </summary>
        Public ReadOnly Property VarDimCod28Column() As DataColumn
            Get
                ' The stored reference itself is handed back, not a copy, so setting Caption,
                ' DefaultValue or another DataColumn property on the result changes the column
                ' inside this table for every other caller too.
                Return Me.dcVarDimCod28
            End Get
        End Property
        
        ''' <summary>
        ''' To read or write a cell, pass the result to the DataRow indexer, as in
        ''' row(table.VarDimVal28Column); the overload that takes a DataColumn skips resolving a
        ''' name string on each access.
        ''' </summary>
        Public ReadOnly Property VarDimVal28Column() As DataColumn
            Get
                Return Me.dcVarDimVal28
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 29 keeps the pattern: the Cod accessor comes first and the Val accessor with the
        ''' same number follows right after it.
        ''' </summary>
        Public ReadOnly Property VarDimCod29Column() As DataColumn
            Get
                Return Me.dcVarDimCod29
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal29Column() As DataColumn
            Get
                Return Me.dcVarDimVal29
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 29 is followed directly by 31 in this sequence, so code that walks the accessors
        ''' by counting up from 28 would have to skip numbers that have no accessor here.
        ''' </summary>
        Public ReadOnly Property VarDimCod31Column() As DataColumn
            Get
                Return Me.dcVarDimCod31
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal31Column() As DataColumn
            Get
                Return Me.dcVarDimVal31
            End Get
        End Property
        
        ''' <summary>
        ''' Each Cod and Val accessor returns its own field, so even when two share a suffix, as
        ''' with 32, they are two distinct columns and a change to one leaves the other as it was.
        ''' </summary>
        Public ReadOnly Property VarDimCod32Column() As DataColumn
            Get
                Return Me.dcVarDimCod32
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal32Column() As DataColumn
            Get
                Return Me.dcVarDimVal32
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 33 is one of the two numbers in this series with three accessors: VarDimCod33,
        ''' then FlagIrapCod33, then VarDimVal33, in that order.
        ''' </summary>
        Public ReadOnly Property VarDimCod33Column() As DataColumn
            Get
                Return Me.dcVarDimCod33
            End Get
        End Property
        
        ''' <summary>
        ''' FlagIrapCod33Column returns its own field dcFlagIrapCod33; the 33 in its name does not
        ''' tie it to the Cod or Val columns of 33, so reading those tells nothing about this
        ''' column's value.
        ''' </summary>
        Public ReadOnly Property FlagIrapCod33Column() As DataColumn
            Get
                Return Me.dcFlagIrapCod33
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal33Column() As DataColumn
            Get
                Return Me.dcVarDimVal33
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 34 returns to the plain two-accessor form, the Cod column and then the Val
        ''' column.
        ''' </summary>
        Public ReadOnly Property VarDimCod34Column() As DataColumn
            Get
                Return Me.dcVarDimCod34
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal34Column() As DataColumn
            Get
                Return Me.dcVarDimVal34
            End Get
        End Property
        
        ''' <summary>
        ''' The series jumps from 34 to 40; the order of accessors in this list is the only grouping
        ''' the code gives, and nothing here links a Cod column to its Val column beyond the shared
        ''' number.
        ''' </summary>
        Public ReadOnly Property VarDimCod40Column() As DataColumn
            Get
                Return Me.dcVarDimCod40
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal40Column() As DataColumn
            Get
                Return Me.dcVarDimVal40
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 41 is the second three-accessor group: VarDimCod41, then FlagVarDimVal41, then
        ''' VarDimVal41.
        ''' </summary>
        Public ReadOnly Property VarDimCod41Column() As DataColumn
            Get
                Return Me.dcVarDimCod41
            End Get
        End Property
        
        ''' <summary>
        ''' FlagVarDimVal41Column is, with FlagIrapCod33Column, one of the only two flag accessors
        ''' inside the numbered series; like the other, it maps to a separate field and a separate
        ''' column.
        ''' </summary>
        Public ReadOnly Property FlagVarDimVal41Column() As DataColumn
            Get
                Return Me.dcFlagVarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal41Column() As DataColumn
            Get
                Return Me.dcVarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod43Column() As DataColumn
            Get
                Return Me.dcVarDimCod43
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal43Column() As DataColumn
            Get
                Return Me.dcVarDimVal43
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod44Column() As DataColumn
            Get
                Return Me.dcVarDimCod44
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal44Column() As DataColumn
            Get
                Return Me.dcVarDimVal44
            End Get
        End Property
        
        ''' <summary>
        ''' From 43 onward every numbered group through 80 is again a plain Cod/Val pair with no
        ''' flag column in between.
        ''' </summary>
        Public ReadOnly Property VarDimCod47Column() As DataColumn
            Get
                Return Me.dcVarDimCod47
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal47Column() As DataColumn
            Get
                Return Me.dcVarDimVal47
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod50Column() As DataColumn
            Get
                Return Me.dcVarDimCod50
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal50Column() As DataColumn
            Get
                Return Me.dcVarDimVal50
            End Get
        End Property
        
        ''' <summary>
        ''' Numbers used here are not contiguous (50, then 53, then 55), so an index loop over the
        ''' suffixes cannot reach these accessors; each one has to be named in code.
        ''' </summary>
        Public ReadOnly Property VarDimCod53Column() As DataColumn
            Get
                Return Me.dcVarDimCod53
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal53Column() As DataColumn
            Get
                Return Me.dcVarDimVal53
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod55Column() As DataColumn
            Get
                Return Me.dcVarDimCod55
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal55Column() As DataColumn
            Get
                Return Me.dcVarDimVal55
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod56Column() As DataColumn
            Get
                Return Me.dcVarDimCod56
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal56Column() As DataColumn
            Get
                Return Me.dcVarDimVal56
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod57Column() As DataColumn
            Get
                Return Me.dcVarDimCod57
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal57Column() As DataColumn
            Get
                Return Me.dcVarDimVal57
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod58Column() As DataColumn
            Get
                Return Me.dcVarDimCod58
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal58Column() As DataColumn
            Get
                Return Me.dcVarDimVal58
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod59Column() As DataColumn
            Get
                Return Me.dcVarDimCod59
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal59Column() As DataColumn
            Get
                Return Me.dcVarDimVal59
            End Get
        End Property
        
        ''' <summary>
        ''' The run from 55 to 63 has no gaps, one Cod/Val pair per number, the longest unbroken
        ''' stretch in this series.
        ''' </summary>
        Public ReadOnly Property VarDimCod60Column() As DataColumn
            Get
                Return Me.dcVarDimCod60
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal60Column() As DataColumn
            Get
                Return Me.dcVarDimVal60
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod61Column() As DataColumn
            Get
                Return Me.dcVarDimCod61
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal61Column() As DataColumn
            Get
                Return Me.dcVarDimVal61
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod62Column() As DataColumn
            Get
                Return Me.dcVarDimCod62
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal62Column() As DataColumn
            Get
                Return Me.dcVarDimVal62
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod63Column() As DataColumn
            Get
                Return Me.dcVarDimCod63
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal63Column() As DataColumn
            Get
                Return Me.dcVarDimVal63
            End Get
        End Property
        
        ''' <summary>
        ''' After 63 the series continues at 66; the two accessors per number stay in Cod then Val
        ''' order.
        ''' </summary>
        Public ReadOnly Property VarDimCod66Column() As DataColumn
            Get
                Return Me.dcVarDimCod66
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal66Column() As DataColumn
            Get
                Return Me.dcVarDimVal66
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod67Column() As DataColumn
            Get
                Return Me.dcVarDimCod67
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal67Column() As DataColumn
            Get
                Return Me.dcVarDimVal67
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod68Column() As DataColumn
            Get
                Return Me.dcVarDimCod68
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal68Column() As DataColumn
            Get
                Return Me.dcVarDimVal68
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod69Column() As DataColumn
            Get
                Return Me.dcVarDimCod69
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal69Column() As DataColumn
            Get
                Return Me.dcVarDimVal69
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 71 is followed by 75; only the shared suffix in the names links these two
        ''' accessors.
        ''' </summary>
        Public ReadOnly Property VarDimCod71Column() As DataColumn
            Get
                Return Me.dcVarDimCod71
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal71Column() As DataColumn
            Get
                Return Me.dcVarDimVal71
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod75Column() As DataColumn
            Get
                Return Me.dcVarDimCod75
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal75Column() As DataColumn
            Get
                Return Me.dcVarDimVal75
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod76Column() As DataColumn
            Get
                Return Me.dcVarDimCod76
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal76Column() As DataColumn
            Get
                Return Me.dcVarDimVal76
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod77Column() As DataColumn
            Get
                Return Me.dcVarDimCod77
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal77Column() As DataColumn
            Get
                Return Me.dcVarDimVal77
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod79Column() As DataColumn
            Get
                Return Me.dcVarDimCod79
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal79Column() As DataColumn
            Get
                Return Me.dcVarDimVal79
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 80 is the last pair before VarDimVal81Column breaks the Cod/Val alternation.
        ''' </summary>
        Public ReadOnly Property VarDimCod80Column() As DataColumn
            Get
                Return Me.dcVarDimCod80
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal80Column() As DataColumn
            Get
                Return Me.dcVarDimVal80
            End Get
        End Property
        
        ''' <summary>
        ''' VarDimVal81Column, like VarDimVal25Column at the top, is a Val accessor that is not
        ''' preceded by a Cod accessor of the same number in this list, so code that pairs accessors
        ''' by position cannot assume strict Cod/Val alternation.
        ''' </summary>
        Public ReadOnly Property VarDimVal81Column() As DataColumn
            Get
                Return Me.dcVarDimVal81
            End Get
        End Property
        
        ''' <summary>
        ''' Normal Cod/Val pairing resumes at 82 and holds through 99.
        ''' </summary>
        Public ReadOnly Property VarDimCod82Column() As DataColumn
            Get
                Return Me.dcVarDimCod82
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal82Column() As DataColumn
            Get
                Return Me.dcVarDimVal82
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod83Column() As DataColumn
            Get
                Return Me.dcVarDimCod83
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal83Column() As DataColumn
            Get
                Return Me.dcVarDimVal83
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod85Column() As DataColumn
            Get
                Return Me.dcVarDimCod85
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal85Column() As DataColumn
            Get
                Return Me.dcVarDimVal85
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod86Column() As DataColumn
            Get
                Return Me.dcVarDimCod86
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal86Column() As DataColumn
            Get
                Return Me.dcVarDimVal86
            End Get
        End Property
        
        ''' <summary>
        ''' The pairs from 89 onward keep the same ascending order, with gaps after 86 and after 89.
        ''' </summary>
        Public ReadOnly Property VarDimCod89Column() As DataColumn
            Get
                Return Me.dcVarDimCod89
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal89Column() As DataColumn
            Get
                Return Me.dcVarDimVal89
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod91Column() As DataColumn
            Get
                Return Me.dcVarDimCod91
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal91Column() As DataColumn
            Get
                Return Me.dcVarDimVal91
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod92Column() As DataColumn
            Get
                Return Me.dcVarDimCod92
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal92Column() As DataColumn
            Get
                Return Me.dcVarDimVal92
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod93Column() As DataColumn
            Get
                Return Me.dcVarDimCod93
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal93Column() As DataColumn
            Get
                Return Me.dcVarDimVal93
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod94Column() As DataColumn
            Get
                Return Me.dcVarDimCod94
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal94Column() As DataColumn
            Get
                Return Me.dcVarDimVal94
            End Get
        End Property
        
        ''' <summary>
        ''' Suffixes 98 and 99 are the last pairs of the numbered series before the total accessors.
        ''' </summary>
        Public ReadOnly Property VarDimCod98Column() As DataColumn
            Get
                Return Me.dcVarDimCod98
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal98Column() As DataColumn
            Get
                Return Me.dcVarDimVal98
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod99Column() As DataColumn
            Get
                Return Me.dcVarDimCod99
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal99Column() As DataColumn
            Get
                Return Me.dcVarDimVal99
            End Get
        End Property
        
        ''' <summary>
        ''' AltreVarDimTOTColumn and VarDimTOTColumn follow the numbered series; their getters only
        ''' return the columns, so any total they hold is set by other code and is not computed
        ''' here.
        ''' </summary>
        Public ReadOnly Property AltreVarDimTOTColumn() As DataColumn
            Get
                Return Me.dcAltreVarDimTOT
            End Get
        End Property
        
        Public ReadOnly Property VarDimTOTColumn() As DataColumn
            Get
                Return Me.dcVarDimTOT
            End Get
        End Property
        
        ''' <summary>
        ''' SommaAlgColumn, SommaAlg_RidColumn and SommaAlgIresColumn further down each return their
        ''' own field, so they are three separate columns even though their names share a stem.
        ''' </summary>
        Public ReadOnly Property SommaAlgColumn() As DataColumn
            Get
                Return Me.dcSommaAlg
            End Get
        End Property
        
        ''' <summary>
        ''' Every ReddPart and PerdPart accessor except ReddPartCPBColumn has an Ires-suffixed twin
        ''' further down; each twin maps to a separate dc field, so changing one column's settings
        ''' leaves its twin untouched.
        ''' </summary>
        Public ReadOnly Property ReddPart_c1Column() As DataColumn
            Get
                Return Me.dcReddPart_c1
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c2Column() As DataColumn
            Get
                Return Me.dcReddPart_c2
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3Column() As DataColumn
            Get
                Return Me.dcReddPart_c3
            End Get
        End Property
        
        ''' <summary>
        ''' The c3A, c3B and c3C accessors come between c3 and the CPB and TOT accessors, and the
        ''' Ires twins later keep the same c3, c3A, c3B, c3C order.
        ''' </summary>
        Public ReadOnly Property ReddPart_c3AColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3A
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3BColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3B
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3CColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3C
            End Get
        End Property
        
        ''' <summary>
        ''' ReddPartCPBColumn is the one ReddPart accessor with no Ires-suffixed counterpart in this
        ''' list, so code that loops over the ReddPart columns of both variants has one more column
        ''' on the base side.
        ''' </summary>
        Public ReadOnly Property ReddPartCPBColumn() As DataColumn
            Get
                Return Me.dcReddPartCPB
            End Get
        End Property
        
        ''' <summary>
        ''' ReddPart_TOTColumn returns a stored column like any other; nothing in this table keeps
        ''' it in step with the c1 to c3C columns.
        ''' </summary>
        Public ReadOnly Property ReddPart_TOTColumn() As DataColumn
            Get
                Return Me.dcReddPart_TOT
            End Get
        End Property
        
        ''' <summary>
        ''' The PerdPart group has c1, c2, c2A and TOT, one member fewer than ReddPart's
        ''' sub-columns, and its Ires twins appear later in the same order.
        ''' </summary>
        Public ReadOnly Property PerdPart_c1Column() As DataColumn
            Get
                Return Me.dcPerdPart_c1
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c2Column() As DataColumn
            Get
                Return Me.dcPerdPart_c2
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c2AColumn() As DataColumn
            Get
                Return Me.dcPerdPart_c2A
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_TOTColumn() As DataColumn
            Get
                Return Me.dcPerdPart_TOT
            End Get
        End Property
        
        ''' <summary>
        ''' PerditeNoComp and PerditeNoCompIlli sit on either side of ReddLordo_c2 in this list, so
        ''' their order in the code does not group them by name stem.
        ''' </summary>
        Public ReadOnly Property PerditeNoCompColumn() As DataColumn
            Get
                Return Me.dcPerditeNoComp
            End Get
        End Property
        
        Public ReadOnly Property ReddLordo_c2Column() As DataColumn
            Get
                Return Me.dcReddLordo_c2
            End Get
        End Property
        
        Public ReadOnly Property PerditeNoCompIlliColumn() As DataColumn
            Get
                Return Me.dcPerditeNoCompIlli
            End Get
        End Property
        
        ''' <summary>
        ''' ErogLib_c1 and ErogLib_c2 are two separate columns; only the c2 one has an Ires twin
        ''' later (ErogLib_c2IresColumn), and the same holds for ProvEse_c1 and ProvEse_c2.
        ''' </summary>
        Public ReadOnly Property ErogLib_c1Column() As DataColumn
            Get
                Return Me.dcErogLib_c1
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c2Column() As DataColumn
            Get
                Return Me.dcErogLib_c2
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c1Column() As DataColumn
            Get
                Return Me.dcProvEse_c1
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c2Column() As DataColumn
            Get
                Return Me.dcProvEse_c2
            End Get
        End Property
        
        ''' <summary>
        ''' ImpatriatiColumn and ReddImpatriatiColumn further down return different fields, so
        ''' despite the shared stem they are two columns.
        ''' </summary>
        Public ReadOnly Property ImpatriatiColumn() As DataColumn
            Get
                Return Me.dcImpatriati
            End Get
        End Property
        
        ''' <summary>
        ''' ReddPerd_EncSpPfColumn has a twin ReddPerd_EncSpPfIresColumn built by appending Ires to
        ''' the name, the usual pattern for the Ires variants.
        ''' </summary>
        Public ReadOnly Property ReddPerd_EncSpPfColumn() As DataColumn
            Get
                Return Me.dcReddPerd_EncSpPf
            End Get
        End Property
        
        ''' <summary>
        ''' The Con group here (ConReddMin, ConPerdNoComp, ConPerdNoComp_Ill) has Ires-side
        ''' accessors whose names do not always add Ires to the base name, for example
        ''' ConPNoComp_I_IresColumn, so code that builds names by appending a suffix would not find
        ''' all of them.
        ''' </summary>
        Public ReadOnly Property ConReddMinColumn() As DataColumn
            Get
                Return Me.dcConReddMin
            End Get
        End Property
        
        Public ReadOnly Property ConPerdNoCompColumn() As DataColumn
            Get
                Return Me.dcConPerdNoComp
            End Get
        End Property
        
        Public ReadOnly Property ConPerdNoComp_IllColumn() As DataColumn
            Get
                Return Me.dcConPerdNoComp_Ill
            End Get
        End Property
        
        ''' <summary>
        ''' RedEffettCPBColumn and SogliaMinCPBColumn are adjacent; on the Ires side the matching
        ''' name is ConRedEffettCPBIresColumn, with a Con prefix this side lacks.
        ''' </summary>
        Public ReadOnly Property RedEffettCPBColumn() As DataColumn
            Get
                Return Me.dcRedEffettCPB
            End Get
        End Property
        
        Public ReadOnly Property SogliaMinCPBColumn() As DataColumn
            Get
                Return Me.dcSogliaMinCPB
            End Get
        End Property
        
        ''' <summary>
        ''' The four Coniugale accessors (ReddEff, SoglCPB, PerdCPB, PF) each have an Ires twin
        ''' later in the same order, named by appending Ires.
        ''' </summary>
        Public ReadOnly Property ConiugaleReddEffColumn() As DataColumn
            Get
                Return Me.dcConiugaleReddEff
            End Get
        End Property
        
        Public ReadOnly Property ConiugaleSoglCPBColumn() As DataColumn
            Get
                Return Me.dcConiugaleSoglCPB
            End Get
        End Property
        
        Public ReadOnly Property ConiugalePerdCPBColumn() As DataColumn
            Get
                Return Me.dcConiugalePerdCPB
            End Get
        End Property
        
        Public ReadOnly Property ConiugalePFColumn() As DataColumn
            Get
                Return Me.dcConiugalePF
            End Get
        End Property
        
        ''' <summary>
        ''' PlusvAziendaTitColumn's Ires-side name is the shorter PlusvAzTit_IresColumn, so searches
        ''' for the exact name with a suffix added would miss it.
        ''' </summary>
        Public ReadOnly Property PlusvAziendaTitColumn() As DataColumn
            Get
                Return Me.dcPlusvAziendaTit
            End Get
        End Property
        
        ''' <summary>
        ''' F49BarColumn and F49DiCuiColumn return two separate fields; nothing here relates their
        ''' values to each other.
        ''' </summary>
        Public ReadOnly Property F49BarColumn() As DataColumn
            Get
                Return Me.dcF49Bar
            End Get
        End Property
        
        Public ReadOnly Property F49DiCuiColumn() As DataColumn
            Get
                Return Me.dcF49DiCui
            End Get
        End Property
        
        ''' <summary>
        ''' ImprReddMin, ImpPerdNoComp and ImpPerdNoComp_Ill sit together here; on the Ires side
        ''' they appear as ImprReddMinIres, ImpPerdNoCompIres and ImpPNoCom_I_Ires, the last with a
        ''' shortened stem.
        ''' </summary>
        Public ReadOnly Property ImprReddMinColumn() As DataColumn
            Get
                Return Me.dcImprReddMin
            End Get
        End Property
        
        Public ReadOnly Property ImpPerdNoCompColumn() As DataColumn
            Get
                Return Me.dcImpPerdNoComp
            End Get
        End Property
        
        Public ReadOnly Property ImpPerdNoComp_IllColumn() As DataColumn
            Get
                Return Me.dcImpPerdNoComp_Ill
            End Get
        End Property
        
        ''' <summary>
        ''' ReddEstero, ReddImpatriati, ReddImprPF, PerditeAnno, the three PerditeComp columns and
        ''' Reddito_ENC_PF all have Ires twins later in the same order, though ReddEstero's twin
        ''' puts an underscore before Ires.
        ''' </summary>
        Public ReadOnly Property ReddEsteroColumn() As DataColumn
            Get
                Return Me.dcReddEstero
            End Get
        End Property
        
        Public ReadOnly Property ReddImpatriatiColumn() As DataColumn
            Get
                Return Me.dcReddImpatriati
            End Get
        End Property
        
        Public ReadOnly Property ReddImprPFColumn() As DataColumn
            Get
                Return Me.dcReddImprPF
            End Get
        End Property
        
        Public ReadOnly Property PerditeAnnoColumn() As DataColumn
            Get
                Return Me.dcPerditeAnno
            End Get
        End Property
        
        ''' <summary>
        ''' PerditeComp starts at c2 and runs to c4; these three accessors are separate columns,
        ''' each with its own Ires twin.
        ''' </summary>
        Public ReadOnly Property PerditeComp_c2Column() As DataColumn
            Get
                Return Me.dcPerditeComp_c2
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c3Column() As DataColumn
            Get
                Return Me.dcPerditeComp_c3
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c4Column() As DataColumn
            Get
                Return Me.dcPerditeComp_c4
            End Get
        End Property
        
        Public ReadOnly Property Reddito_ENC_PFColumn() As DataColumn
            Get
                Return Me.dcReddito_ENC_PF
            End Get
        End Property
        
        ''' <summary>
        ''' RitNoUtil_FlagColumn and RitNonUtilColumn differ in spelling (NoUtil against NonUtil) as
        ''' well as in the _Flag suffix, so exact names are needed when calling them.
        ''' </summary>
        Public ReadOnly Property RitNoUtil_FlagColumn() As DataColumn
            Get
                Return Me.dcRitNoUtil_Flag
            End Get
        End Property
        
        Public ReadOnly Property RitNonUtilColumn() As DataColumn
            Get
                Return Me.dcRitNonUtil
            End Get
        End Property
        
        ''' <summary>
        ''' Filler01Column and Filler02Column are written like every other accessor and return their
        ''' fields the same way.
        ''' </summary>
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        ''' <summary>
        ''' FlagCredACEInn, CredACEInn and CredACEInnDiCui form a run of three accessors, flag
        ''' first, then the column, then its DiCui column, each with its own field.
        ''' </summary>
        Public ReadOnly Property FlagCredACEInnColumn() As DataColumn
            Get
                Return Me.dcFlagCredACEInn
            End Get
        End Property
        
        Public ReadOnly Property CredACEInnColumn() As DataColumn
            Get
                Return Me.dcCredACEInn
            End Get
        End Property
        
        Public ReadOnly Property CredACEInnDiCuiColumn() As DataColumn
            Get
                Return Me.dcCredACEInnDiCui
            End Get
        End Property
        
        ''' <summary>
        ''' RecuperoZES, ImpSostCPB and ReddAgeZES each come with a DiCui accessor directly after
        ''' them, giving three consecutive base and DiCui pairs.
        ''' </summary>
        Public ReadOnly Property RecuperoZESColumn() As DataColumn
            Get
                Return Me.dcRecuperoZES
            End Get
        End Property
        
        Public ReadOnly Property RecuperoZESDiCuiColumn() As DataColumn
            Get
                Return Me.dcRecuperoZESDiCui
            End Get
        End Property
        
        Public ReadOnly Property ImpSostCPBColumn() As DataColumn
            Get
                Return Me.dcImpSostCPB
            End Get
        End Property
        
        Public ReadOnly Property ImpSostCPBDiCuiColumn() As DataColumn
            Get
                Return Me.dcImpSostCPBDiCui
            End Get
        End Property
        
        Public ReadOnly Property ReddAgeZESColumn() As DataColumn
            Get
                Return Me.dcReddAgeZES
            End Get
        End Property
        
        Public ReadOnly Property ReddAgeZESDiCuiColumn() As DataColumn
            Get
                Return Me.dcReddAgeZESDiCui
            End Get
        End Property
        
        ''' <summary>
        ''' ReddZFUDicuiColl writes Dicui with a lower-case c, unlike the DiCui names above; Visual
        ''' Basic identifiers are case-insensitive, so callers in this language can use either
        ''' casing.
        ''' </summary>
        Public ReadOnly Property ReddEsenteZFUColumn() As DataColumn
            Get
                Return Me.dcReddEsenteZFU
            End Get
        End Property
        
        Public ReadOnly Property ReddZFUDicuiCollColumn() As DataColumn
            Get
                Return Me.dcReddZFUDicuiColl
            End Get
        End Property
        
        ''' <summary>
        ''' SituazioneColumn stands alone between the ZFU accessors and the AV_ pairs, with no
        ''' partner column in this list.
        ''' </summary>
        Public ReadOnly Property SituazioneColumn() As DataColumn
            Get
                Return Me.dcSituazione
            End Get
        End Property
        
        ''' <summary>
        ''' The AV_ accessors come in C1/C2 pairs (CreFond, CreEstero, CreAltri, then Rit, EccTras,
        ''' AccTras, ImpEstere), each side returning its own field.
        ''' </summary>
        Public ReadOnly Property AV_CreFondC1Column() As DataColumn
            Get
                Return Me.dcAV_CreFondC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreFondC2Column() As DataColumn
            Get
                Return Me.dcAV_CreFondC2
            End Get
        End Property
        
        Public ReadOnly Property AV_CreEsteroC1Column() As DataColumn
            Get
                Return Me.dcAV_CreEsteroC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreEsteroC2Column() As DataColumn
            Get
                Return Me.dcAV_CreEsteroC2
            End Get
        End Property
        
        Public ReadOnly Property AV_CreAltriC1Column() As DataColumn
            Get
                Return Me.dcAV_CreAltriC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreAltriC2Column() As DataColumn
            Get
                Return Me.dcAV_CreAltriC2
            End Get
        End Property
        
        ''' <summary>
        ''' F52c5ManColumn and F52c5Column break into the middle of the AV_ pairs; they are separate
        ''' columns from the AV_ ones around them.
        ''' </summary>
        Public ReadOnly Property F52c5ManColumn() As DataColumn
            Get
                Return Me.dcF52c5Man
            End Get
        End Property
        
        Public ReadOnly Property F52c5Column() As DataColumn
            Get
                Return Me.dcF52c5
            End Get
        End Property
        
        ''' <summary>
        ''' The AV_Rit pair resumes the C1 then C2 order, which holds for every remaining AV_ group.
        ''' </summary>
        Public ReadOnly Property AV_RitC1Column() As DataColumn
            Get
                Return Me.dcAV_RitC1
            End Get
        End Property
        
        Public ReadOnly Property AV_RitC2Column() As DataColumn
            Get
                Return Me.dcAV_RitC2
            End Get
        End Property
        
        Public ReadOnly Property AV_EccTrasC1Column() As DataColumn
            Get
                Return Me.dcAV_EccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property AV_EccTrasC2Column() As DataColumn
            Get
                Return Me.dcAV_EccTrasC2
            End Get
        End Property
        
        Public ReadOnly Property AV_AccTrasC1Column() As DataColumn
            Get
                Return Me.dcAV_AccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property AV_AccTrasC2Column() As DataColumn
            Get
                Return Me.dcAV_AccTrasC2
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpEstereC1Column() As DataColumn
            Get
                Return Me.dcAV_ImpEstereC1
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpEstereC2Column() As DataColumn
            Get
                Return Me.dcAV_ImpEstereC2
            End Get
        End Property
        
        ''' <summary>
        ''' SommaAlg_RidColumn is distinct from SommaAlgColumn above and SommaAlgIresColumn below;
        ''' each is its own field and column.
        ''' </summary>
        Public ReadOnly Property SommaAlg_RidColumn() As DataColumn
            Get
                Return Me.dcSommaAlg_Rid
            End Get
        End Property
        
        ''' <summary>
        ''' VarDim28_Ires, VarAumVal29_Ires, ProvNoComp_Ires and VarDimValDeduzNewAss are four
        ''' separate columns ahead of the main Ires block, and their names do not follow the
        ''' VarDimCod/VarDimVal pattern of the numbered series.
        ''' </summary>
        Public ReadOnly Property VarDim28_IresColumn() As DataColumn
            Get
                Return Me.dcVarDim28_Ires
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal29_IresColumn() As DataColumn
            Get
                Return Me.dcVarAumVal29_Ires
            End Get
        End Property
        
        Public ReadOnly Property ProvNoComp_IresColumn() As DataColumn
            Get
                Return Me.dcProvNoComp_Ires
            End Get
        End Property
        
        Public ReadOnly Property VarDimValDeduzNewAssColumn() As DataColumn
            Get
                Return Me.dcVarDimValDeduzNewAss
            End Get
        End Property
        
        ''' <summary>
        ''' From SommaAlgIresColumn onward the accessors largely mirror the earlier base block in
        ''' the same order, each twin backed by a field whose name also ends in Ires.
        ''' </summary>
        Public ReadOnly Property SommaAlgIresColumn() As DataColumn
            Get
                Return Me.dcSommaAlgIres
            End Get
        End Property
        
        ''' <summary>
        ''' The ReddPart Ires twins run c1, c2, c3, c3A, c3B, c3C, TOT, the base order minus the CPB
        ''' entry.
        ''' </summary>
        Public ReadOnly Property ReddPart_c1IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c1Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c2IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3IresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3AIresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3AIres
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3BIresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3BIres
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3CIresColumn() As DataColumn
            Get
                Return Me.dcReddPart_c3CIres
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_TOTIresColumn() As DataColumn
            Get
                Return Me.dcReddPart_TOTIres
            End Get
        End Property
        
        ''' <summary>
        ''' PerdPart Ires twins follow with c1, c2, c2A and TOT, the same order as the base PerdPart
        ''' group.
        ''' </summary>
        Public ReadOnly Property PerdPart_c1IresColumn() As DataColumn
            Get
                Return Me.dcPerdPart_c1Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c2IresColumn() As DataColumn
            Get
                Return Me.dcPerdPart_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_c2AIresColumn() As DataColumn
            Get
                Return Me.dcPerdPart_c2AIres
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_TOTIresColumn() As DataColumn
            Get
                Return Me.dcPerdPart_TOTIres
            End Get
        End Property
        
        Public ReadOnly Property PerditeNoCompIresColumn() As DataColumn
            Get
                Return Me.dcPerditeNoCompIres
            End Get
        End Property
        
        ''' <summary>
        ''' PerdNoCompIlliIresColumn shortens the stem of PerditeNoCompIlli, so its name cannot be
        ''' built by adding Ires to the base accessor's name.
        ''' </summary>
        Public ReadOnly Property PerdNoCompIlliIresColumn() As DataColumn
            Get
                Return Me.dcPerdNoCompIlliIres
            End Get
        End Property
        
        Public ReadOnly Property ReddLordo_c2IresColumn() As DataColumn
            Get
                Return Me.dcReddLordo_c2Ires
            End Get
        End Property
        
        ''' <summary>
        ''' Only the c2 variants of ErogLib and ProvEse appear on the Ires side; there is no Ires
        ''' accessor for the c1 columns.
        ''' </summary>
        Public ReadOnly Property ErogLib_c2IresColumn() As DataColumn
            Get
                Return Me.dcErogLib_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c2IresColumn() As DataColumn
            Get
                Return Me.dcProvEse_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPerd_EncSpPfIresColumn() As DataColumn
            Get
                Return Me.dcReddPerd_EncSpPfIres
            End Get
        End Property
        
        Public ReadOnly Property PlusvAzTit_IresColumn() As DataColumn
            Get
                Return Me.dcPlusvAzTit_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' ConReddMinIres, ConPerdNoCompIres and ConPNoComp_I_Ires sit in the same order as their
        ''' base counterparts above, followed by ConRedEffettCPBIres.
        ''' </summary>
        Public ReadOnly Property ConReddMinIresColumn() As DataColumn
            Get
                Return Me.dcConReddMinIres
            End Get
        End Property
        
        Public ReadOnly Property ConPerdNoCompIresColumn() As DataColumn
            Get
                Return Me.dcConPerdNoCompIres
            End Get
        End Property
        
        Public ReadOnly Property ConPNoComp_I_IresColumn() As DataColumn
            Get
                Return Me.dcConPNoComp_I_Ires
            End Get
        End Property
        
        Public ReadOnly Property ConRedEffettCPBIresColumn() As DataColumn
            Get
                Return Me.dcConRedEffettCPBIres
            End Get
        End Property
        
        ''' <summary>
        ''' The four Coniugale Ires accessors repeat the base order ReddEff, SoglCPB, PerdCPB, PF.
        ''' </summary>
        Public ReadOnly Property ConiugaleReddEffIresColumn() As DataColumn
            Get
                Return Me.dcConiugaleReddEffIres
            End Get
        End Property
        
        Public ReadOnly Property ConiugaleSoglCPBIresColumn() As DataColumn
            Get
                Return Me.dcConiugaleSoglCPBIres
            End Get
        End Property
        
        Public ReadOnly Property ConiugalePerdCPBIresColumn() As DataColumn
            Get
                Return Me.dcConiugalePerdCPBIres
            End Get
        End Property
        
        Public ReadOnly Property ConiugalePFIresColumn() As DataColumn
            Get
                Return Me.dcConiugalePFIres
            End Get
        End Property
        
        Public ReadOnly Property ImprReddMinIresColumn() As DataColumn
            Get
                Return Me.dcImprReddMinIres
            End Get
        End Property
        
        Public ReadOnly Property ImpPerdNoCompIresColumn() As DataColumn
            Get
                Return Me.dcImpPerdNoCompIres
            End Get
        End Property
        
        ''' <summary>
        ''' PerdNoCompIlliImprColumn sits inside the Ires block but has no Ires suffix, between
        ''' ImpPerdNoCompIres and ImpPNoCom_I_Ires, so code that scans this block for names ending
        ''' in Ires would pass over it.
        ''' </summary>
        Public ReadOnly Property PerdNoCompIlliImprColumn() As DataColumn
            Get
                Return Me.dcPerdNoCompIlliImpr
            End Get
        End Property
        
        Public ReadOnly Property ImpPNoCom_I_IresColumn() As DataColumn
            Get
                Return Me.dcImpPNoCom_I_Ires
            End Get
        End Property
        
        ''' <summary>
        ''' ReddEstero_IresColumn puts an underscore before Ires, while its neighbours
        ''' ReddImpatriatiIres and ReddImprPFIres do not.
        ''' </summary>
        Public ReadOnly Property ReddEstero_IresColumn() As DataColumn
            Get
                Return Me.dcReddEstero_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddImpatriatiIresColumn() As DataColumn
            Get
                Return Me.dcReddImpatriatiIres
            End Get
        End Property
        
        Public ReadOnly Property ReddImprPFIresColumn() As DataColumn
            Get
                Return Me.dcReddImprPFIres
            End Get
        End Property
        
        Public ReadOnly Property PerditeAnnoIresColumn() As DataColumn
            Get
                Return Me.dcPerditeAnnoIres
            End Get
        End Property
        
        ''' <summary>
        ''' The PerditeComp Ires twins run c2 to c4, matching the base range, and Reddito_ENC_PFIres
        ''' closes the Ires block.
        ''' </summary>
        Public ReadOnly Property PerditeComp_c2IresColumn() As DataColumn
            Get
                Return Me.dcPerditeComp_c2Ires
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c3IresColumn() As DataColumn
            Get
                Return Me.dcPerditeComp_c3Ires
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c4IresColumn() As DataColumn
            Get
                Return Me.dcPerditeComp_c4Ires
            End Get
        End Property
        
        Public ReadOnly Property Reddito_ENC_PFIresColumn() As DataColumn
            Get
                Return Me.dcReddito_ENC_PFIres
            End Get
        End Property
        
        ''' <summary>
        ''' PlusvRat and QuotaPlusv each come as a c1/c2 pair with lower-case c, unlike the
        ''' upper-case C1/C2 pairs of the AV_ and CR_ groups; each side has its own field.
        ''' </summary>
        Public ReadOnly Property PlusvRat_c1Column() As DataColumn
            Get
                Return Me.dcPlusvRat_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvRat_c2Column() As DataColumn
            Get
                Return Me.dcPlusvRat_c2
            End Get
        End Property
        
        Public ReadOnly Property QuotaPlusv_c1Column() As DataColumn
            Get
                Return Me.dcQuotaPlusv_c1
            End Get
        End Property
        
        Public ReadOnly Property QuotaPlusv_c2Column() As DataColumn
            Get
                Return Me.dcQuotaPlusv_c2
            End Get
        End Property
        
        ''' <summary>
        ''' The Num and Tot accessors here (NumModUtiliEst, TotUtiliDistribuiti, TotCredRedditi,
        ''' TotCredUtiliDist, NumModAccCeduto, TotAccontoCeduto) return stored columns; no count or
        ''' total is worked out in this table.
        ''' </summary>
        Public ReadOnly Property NumModUtiliEstColumn() As DataColumn
            Get
                Return Me.dcNumModUtiliEst
            End Get
        End Property
        
        Public ReadOnly Property TotUtiliDistribuitiColumn() As DataColumn
            Get
                Return Me.dcTotUtiliDistribuiti
            End Get
        End Property
        
        Public ReadOnly Property TotCredRedditiColumn() As DataColumn
            Get
                Return Me.dcTotCredRedditi
            End Get
        End Property
        
        Public ReadOnly Property TotCredUtiliDistColumn() As DataColumn
            Get
                Return Me.dcTotCredUtiliDist
            End Get
        End Property
        
        Public ReadOnly Property NumModAccCedutoColumn() As DataColumn
            Get
                Return Me.dcNumModAccCeduto
            End Get
        End Property
        
        Public ReadOnly Property TotAccontoCedutoColumn() As DataColumn
            Get
                Return Me.dcTotAccontoCeduto
            End Get
        End Property
        
        ''' <summary>
        ''' The four SpNewCost accessors (EsPrec, EsCorr, ImpDed, Residuo) are separate columns;
        ''' nothing here ties Residuo to the other three.
        ''' </summary>
        Public ReadOnly Property SpNewCostEsPrecColumn() As DataColumn
            Get
                Return Me.dcSpNewCostEsPrec
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostEsCorrColumn() As DataColumn
            Get
                Return Me.dcSpNewCostEsCorr
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostImpDedColumn() As DataColumn
            Get
                Return Me.dcSpNewCostImpDed
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostResiduoColumn() As DataColumn
            Get
                Return Me.dcSpNewCostResiduo
            End Get
        End Property
        
        ''' <summary>
        ''' The CR_ accessors mostly pair C1 with C2, but CR_RivCreC1 has no C2 partner in this
        ''' list, and flags appear only before some members (PerditeC1, PerditeC2, SvalC2, RisFinC2,
        ''' ValoreC2).
        ''' </summary>
        Public ReadOnly Property CR_AmmCompC1Column() As DataColumn
            Get
                Return Me.dcCR_AmmCompC1
            End Get
        End Property
        
        Public ReadOnly Property CR_AmmCompC2Column() As DataColumn
            Get
                Return Me.dcCR_AmmCompC2
            End Get
        End Property
        
        ''' <summary>
        ''' CR_PerditeC1 is the only C1 member with a flag accessor directly before it; flags on the
        ''' other CR_ groups appear only on the C2 side.
        ''' </summary>
        Public ReadOnly Property CR_PerditeC1_FlagColumn() As DataColumn
            Get
                Return Me.dcCR_PerditeC1_Flag
            End Get
        End Property
        
        Public ReadOnly Property CR_PerditeC1Column() As DataColumn
            Get
                Return Me.dcCR_PerditeC1
            End Get
        End Property
        
        Public ReadOnly Property CR_PerditeC2_FlagColumn() As DataColumn
            Get
                Return Me.dcCR_PerditeC2_Flag
            End Get
        End Property
        
        Public ReadOnly Property CR_PerditeC2Column() As DataColumn
            Get
                Return Me.dcCR_PerditeC2
            End Get
        End Property
        
        Public ReadOnly Property CR_DifferC1Column() As DataColumn
            Get
                Return Me.dcCR_DifferC1
            End Get
        End Property
        
        Public ReadOnly Property CR_DifferC2Column() As DataColumn
            Get
                Return Me.dcCR_DifferC2
            End Get
        End Property
        
        Public ReadOnly Property CR_SvalC1Column() As DataColumn
            Get
                Return Me.dcCR_SvalC1
            End Get
        End Property
        
        ''' <summary>
        ''' Flag accessor names here mix _Flag and _flag; Visual Basic ignores case in identifiers,
        ''' so CR_SvalC2_FlagColumn reaches the same property.
        ''' </summary>
        Public ReadOnly Property CR_SvalC2_flagColumn() As DataColumn
            Get
                Return Me.dcCR_SvalC2_flag
            End Get
        End Property
        
        Public ReadOnly Property CR_SvalC2Column() As DataColumn
            Get
                Return Me.dcCR_SvalC2
            End Get
        End Property
        
        ''' <summary>
        ''' CR_RivCreC1Column is followed directly by CR_RisFinC1Column with no C2 accessor between
        ''' them.
        ''' </summary>
        Public ReadOnly Property CR_RivCreC1Column() As DataColumn
            Get
                Return Me.dcCR_RivCreC1
            End Get
        End Property
        
        Public ReadOnly Property CR_RisFinC1Column() As DataColumn
            Get
                Return Me.dcCR_RisFinC1
            End Get
        End Property
        
        Public ReadOnly Property CR_RisFinC2_flagColumn() As DataColumn
            Get
                Return Me.dcCR_RisFinC2_flag
            End Get
        End Property
        
        Public ReadOnly Property CR_RisFinC2Column() As DataColumn
            Get
                Return Me.dcCR_RisFinC2
            End Get
        End Property
        
        ''' <summary>
        ''' CR_ValoreC1, CR_ValoreC2_Flag and CR_ValoreC2 close the CR_ block in the usual C1, flag,
        ''' C2 order.
        ''' </summary>
        Public ReadOnly Property CR_ValoreC1Column() As DataColumn
            Get
                Return Me.dcCR_ValoreC1
            End Get
        End Property
        
        Public ReadOnly Property CR_ValoreC2_FlagColumn() As DataColumn
            Get
                Return Me.dcCR_ValoreC2_Flag
            End Get
        End Property
        
        Public ReadOnly Property CR_ValoreC2Column() As DataColumn
            Get
                Return Me.dcCR_ValoreC2
            End Get
        End Property
        
        ''' <summary>
        ''' The Bil and Fis accessors from here on are separate columns; PerditaCrediti and
        ''' PerdNoRil come as Bil/Fis pairs, while UtilFondo has only a Bil accessor.
        ''' </summary>
        Public ReadOnly Property PerditaCrediti_BilColumn() As DataColumn
            Get
                Return Me.dcPerditaCrediti_Bil
            End Get
        End Property
        
        Public ReadOnly Property PerditaCrediti_FisColumn() As DataColumn
            Get
                Return Me.dcPerditaCrediti_Fis
            End Get
        End Property
        
        Public ReadOnly Property UtilFondo_BilColumn() As DataColumn
            Get
                Return Me.dcUtilFondo_Bil
            End Get
        End Property
        
        Public ReadOnly Property PerdNoRil_BilColumn() As DataColumn
            Get
                Return Me.dcPerdNoRil_Bil
            End Get
        End Property
        
        Public ReadOnly Property PerdNoRil_FisColumn() As DataColumn
            Get
                Return Me.dcPerdNoRil_Fis
            End Get
        End Property
        
        ''' <summary>
        ''' PerditaDed, SvalCred and SvalCredFin each come as a triple ordered Bil, Fis, Diff; the
        ''' Diff accessor returns a stored column like the others and computes nothing from its two
        ''' neighbours.
        ''' </summary>
        Public ReadOnly Property PerditaDed_BilColumn() As DataColumn
            Get
                Return Me.dcPerditaDed_Bil
            End Get
        End Property
        
        Public ReadOnly Property PerditaDed_FisColumn() As DataColumn
            Get
                Return Me.dcPerditaDed_Fis
            End Get
        End Property
        
        Public ReadOnly Property PerditaDed_DiffColumn() As DataColumn
            Get
                Return Me.dcPerditaDed_Diff
            End Get
        End Property
        
        Public ReadOnly Property SvalCred_BilColumn() As DataColumn
            Get
                Return Me.dcSvalCred_Bil
            End Get
        End Property
        
        Public ReadOnly Property SvalCred_FisColumn() As DataColumn
            Get
                Return Me.dcSvalCred_Fis
            End Get
        End Property
        
        Public ReadOnly Property SvalCred_DiffColumn() As DataColumn
            Get
                Return Me.dcSvalCred_Diff
            End Get
        End Property
        
        ''' <summary>
        ''' SvalCredFin_Bil starts the last triple of this table, laid out like the SvalCred triple
        ''' just above.
        ''' </summary>
        Public ReadOnly Property SvalCredFin_BilColumn() As DataColumn
            Get
                Return Me.dcSvalCredFin_Bil
            End Get
        End Property
        
        Public ReadOnly Property SvalCredFin_FisColumn() As DataColumn
            Get
                Return Me.dcSvalCredFin_Fis
            End Get
        End Property
        
        ''' <summary>
        ''' SvalCredFin_DiffColumn is the last accessor in the table and, like all of them, only
        ''' returns its field.
        ''' </summary>
        Public ReadOnly Property SvalCredFin_DiffColumn() As DataColumn
            Get
                Return Me.dcSvalCredFin_Diff
            End Get
        End Property
        
    End Class
    
End Class

' Exposes the columns of the _740_088 data table as named, read-only properties, so calling code
' can work with column objects instead of column-name strings. Each getter returns the DataColumn
' held in its matching dc-prefixed field, with no lookup, check, caching or side effect. The table
' is nested in dsAnagrafica740 and derives from the framework's DataTableBase, while the outer
' class derives from DataSetBase. Every accessor depends only on its own field, so its result
' depends entirely on when that field is assigned. Before the field is assigned, the accessor
' returns Nothing. No getter reads, combines or updates another column, so any relation between
' column values lives in the code that fills and reads the rows.
Imports System
Imports System.Data

Partial Public Class dsAnagrafica740
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The getter hands back the dcFLAG field itself. DataColumn is a class, so callers get the
        ''' live column object, not a copy. Changing its properties through this reference (for
        ''' example AllowDBNull or DefaultValue) changes the table's schema for every row.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' There is no null check here. If dcFLAG has not been assigned yet, this returns
                ' Nothing. Passing Nothing to a DataRow indexer raises ArgumentNullException
                ' instead of reading a value.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' ReadOnly stops callers from replacing the column, but not from renaming it. A reference
        ''' taken here keeps pointing at the same column even if its ColumnName later changes. A
        ''' lookup by string would fail after such a rename.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        ''' <summary>
        ''' DatVarColumn and OraVarColumn return two separate fields. A value written through one
        ''' never appears under the other, so code that needs both must read each column explicitly.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' Visual Basic ignores case in identifiers, so FLAGColumn and FlagEditColumn differ only
        ''' by the Edit suffix. They return different fields, dcFLAG and dcFlagEdit, and are not
        ''' interchangeable.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' When used as a DataRow indexer, the returned column must belong to the same table
        ''' instance as the row. A column taken from another _740_088DataTable instance makes the
        ''' indexer throw ArgumentException, even though the names match. The column's Table
        ''' property shows which instance owns it.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadreColumn and ChiaveCustomColumn are independent accessors. Nothing in these
        ''' getters links their values or enforces uniqueness; that comes only from constraints or
        ''' keys set on the table itself.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' Filter and expression strings for DataTable.Select, Compute or a DataView refer to
        ''' columns by ColumnName, not by these properties. Reading ColumnName from the returned
        ''' object keeps such strings in step with the schema instead of repeating the text by hand.
        ''' </summary>
        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return Me.dcPronSta
            End Get
        End Property
        
        ''' <summary>
        ''' Each call returns the same reference as long as dcForzatura is not reassigned. Caching
        ''' it in a local variable inside a loop behaves the same as calling the getter each time.
        ''' </summary>
        Public ReadOnly Property ForzaturaColumn() As DataColumn
            Get
                Return Me.dcForzatura
            End Get
        End Property
        
        ''' <summary>
        ''' PronScarColumn and the following GiaScarColumn share the Scar ending but return separate
        ''' fields, dcPronScar and dcGiaScar. Setting one does not affect the other.
        ''' </summary>
        Public ReadOnly Property PronScarColumn() As DataColumn
            Get
                Return Me.dcPronScar
            End Get
        End Property
        
        Public ReadOnly Property GiaScarColumn() As DataColumn
            Get
                Return Me.dcGiaScar
            End Get
        End Property
        
        ''' <summary>
        ''' This pair mirrors DatVarColumn and OraVarColumn with an Omn suffix, and each member
        ''' returns its own field. Updating the plain pair leaves the Omn pair unchanged, and the
        ''' reverse.
        ''' </summary>
        Public ReadOnly Property DatVarOmnColumn() As DataColumn
            Get
                Return Me.dcDatVarOmn
            End Get
        End Property
        
        Public ReadOnly Property OraVarOmnColumn() As DataColumn
            Get
                Return Me.dcOraVarOmn
            End Get
        End Property
        
        ''' <summary>
        ''' CompIvaColumn returns dcCompIva, a different field from dcCompIvs returned by
        ''' CompIvsColumn further down. The names differ by one letter, so callers need to check
        ''' which one they mean.
        ''' </summary>
        Public ReadOnly Property CompIvaColumn() As DataColumn
            Get
                Return Me.dcCompIva
            End Get
        End Property
        
        ''' <summary>
        ''' Three similarly named accessors exist: CompVOColumn returns dcCompVO, Comp_VOColumn
        ''' returns dcComp_VO, and RichVOColumn returns dcRichVO. A value stored through one of them
        ''' is not visible through the others.
        ''' </summary>
        Public ReadOnly Property CompVOColumn() As DataColumn
            Get
                Return Me.dcCompVO
            End Get
        End Property
        
        ''' <summary>
        ''' When a row holds DBNull in a column, casting the indexer result to a value type throws
        ''' InvalidCastException. Callers reading this column, or ISAColumn below, should first test
        ''' row.IsNull with the same column reference.
        ''' </summary>
        Public ReadOnly Property CalcISAColumn() As DataColumn
            Get
                Return Me.dcCalcISA
            End Get
        End Property
        
        Public ReadOnly Property ISAColumn() As DataColumn
            Get
                Return Me.dcISA
            End Get
        End Property
        
        ''' <summary>
        ''' This column can be passed to the row indexer together with a DataRowVersion to read the
        ''' Original, Current or Proposed value. Reading Original on a row that has just been added,
        ''' and not yet accepted, throws VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property DaCalcolareColumn() As DataColumn
            Get
                Return Me.dcDaCalcolare
            End Get
        End Property
        
        ''' <summary>
        ''' The getter returns dcSituazPart unchanged. Any conversion of the stored value to the
        ''' type a caller expects happens at the point of reading, driven by the column's DataType,
        ''' not here.
        ''' </summary>
        Public ReadOnly Property SituazPartColumn() As DataColumn
            Get
                Return Me.dcSituazPart
            End Get
        End Property
        
        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp form a triplet that recurs below with the suffixes
        ''' Pre, _Studi and _Red. Each member of every triplet returns its own field, so stamping
        ''' one triplet never updates another.
        ''' </summary>
        Public ReadOnly Property Var_DataColumn() As DataColumn
            Get
                Return Me.dcVar_Data
            End Get
        End Property
        
        Public ReadOnly Property Var_OraColumn() As DataColumn
            Get
                Return Me.dcVar_Ora
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp
            End Get
        End Property
        
        ''' <summary>
        ''' In the Pre triplet there is no underscore before the suffix (Var_DataPre, Var_OraPre,
        ''' Var_SiglaOpPre), unlike the _Studi and _Red triplets. Property names must be written as
        ''' declared, apart from letter case.
        ''' </summary>
        Public ReadOnly Property Var_DataPreColumn() As DataColumn
            Get
                Return Me.dcVar_DataPre
            End Get
        End Property
        
        Public ReadOnly Property Var_OraPreColumn() As DataColumn
            Get
                Return Me.dcVar_OraPre
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOpPreColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOpPre
            End Get
        End Property
        
        ''' <summary>
        ''' The _Studi triplet returns dcVar_Data_Studi, dcVar_Ora_Studi and dcVar_SiglaOp_Studi.
        ''' Setting these three together is up to the caller, because the getters neither enforce
        ''' nor check that they are filled as a set.
        ''' </summary>
        Public ReadOnly Property Var_Data_StudiColumn() As DataColumn
            Get
                Return Me.dcVar_Data_Studi
            End Get
        End Property
        
        Public ReadOnly Property Var_Ora_StudiColumn() As DataColumn
            Get
                Return Me.dcVar_Ora_Studi
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOp_StudiColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp_Studi
            End Get
        End Property
        
        ''' <summary>
        ''' The _Red triplet has the same shape as _Studi: three independent getters for
        ''' dcVar_Data_Red, dcVar_Ora_Red and dcVar_SiglaOp_Red, with no shared logic between them.
        ''' </summary>
        Public ReadOnly Property Var_Data_RedColumn() As DataColumn
            Get
                Return Me.dcVar_Data_Red
            End Get
        End Property
        
        Public ReadOnly Property Var_Ora_RedColumn() As DataColumn
            Get
                Return Me.dcVar_Ora_Red
            End Get
        End Property
        
        Public ReadOnly Property Var_SiglaOp_RedColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp_Red
            End Get
        End Property
        
        ''' <summary>
        ''' The Ctrl triplet drops the Var_ prefix and puts the suffix at the end (DatCtrl, OraCtrl,
        ''' SiglaOpCtrl). The Sta triplet below uses yet another pattern (Data_Sta, Ora_Sta,
        ''' SiglaOp_Sta), so searches for related columns need each spelling.
        ''' </summary>
        Public ReadOnly Property DatCtrlColumn() As DataColumn
            Get
                Return Me.dcDatCtrl
            End Get
        End Property
        
        Public ReadOnly Property OraCtrlColumn() As DataColumn
            Get
                Return Me.dcOraCtrl
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpCtrlColumn() As DataColumn
            Get
                Return Me.dcSiglaOpCtrl
            End Get
        End Property
        
        ''' <summary>
        ''' Data_Sta, Ora_Sta and SiglaOp_Sta return three separate fields. If a row is edited
        ''' through several of them inside BeginEdit and EndEdit, the changes are committed to the
        ''' row together when EndEdit runs.
        ''' </summary>
        Public ReadOnly Property Data_StaColumn() As DataColumn
            Get
                Return Me.dcData_Sta
            End Get
        End Property
        
        Public ReadOnly Property Ora_StaColumn() As DataColumn
            Get
                Return Me.dcOra_Sta
            End Get
        End Property
        
        Public ReadOnly Property SiglaOp_StaColumn() As DataColumn
            Get
                Return Me.dcSiglaOp_Sta
            End Get
        End Property
        
        ''' <summary>
        ''' DatVarFornColumn and OraVarFornColumn form a pair built like DatVar and OraVar with a
        ''' Forn suffix. Each reads its own field, dcDatVarForn and dcOraVarForn.
        ''' </summary>
        Public ReadOnly Property DatVarFornColumn() As DataColumn
            Get
                Return Me.dcDatVarForn
            End Get
        End Property
        
        Public ReadOnly Property OraVarFornColumn() As DataColumn
            Get
                Return Me.dcOraVarForn
            End Get
        End Property
        
        ''' <summary>
        ''' SiglaOp_ScaColumn is a single accessor for dcSiglaOp_Sca. It sits between the Forn pair
        ''' and the Contab pair but is independent of both.
        ''' </summary>
        Public ReadOnly Property SiglaOp_ScaColumn() As DataColumn
            Get
                Return Me.dcSiglaOp_Sca
            End Get
        End Property
        
        ''' <summary>
        ''' Contab, Imp and SC each come as a Var_Data and Var_Ora pair, returning dcVar_DataContab
        ''' and dcVar_OraContab, then dcVar_DataImp and dcVar_OraImp, then dcVar_DataSC and
        ''' dcVar_OraSC.
        ''' </summary>
        Public ReadOnly Property Var_DataContabColumn() As DataColumn
            Get
                Return Me.dcVar_DataContab
            End Get
        End Property
        
        Public ReadOnly Property Var_OraContabColumn() As DataColumn
            Get
                Return Me.dcVar_OraContab
            End Get
        End Property
        
        Public ReadOnly Property Var_DataImpColumn() As DataColumn
            Get
                Return Me.dcVar_DataImp
            End Get
        End Property
        
        Public ReadOnly Property Var_OraImpColumn() As DataColumn
            Get
                Return Me.dcVar_OraImp
            End Get
        End Property
        
        Public ReadOnly Property Var_DataSCColumn() As DataColumn
            Get
                Return Me.dcVar_DataSC
            End Get
        End Property
        
        Public ReadOnly Property Var_OraSCColumn() As DataColumn
            Get
                Return Me.dcVar_OraSC
            End Get
        End Property
        
        ''' <summary>
        ''' The Rich-prefixed accessors from here to RichDirCamColumn form a block whose suffixes
        ''' largely recur in the Comp-prefixed block that follows, for example RichEre with CompEre
        ''' and RichLM with CompLM. Both blocks return separate fields, so they hold separate values
        ''' for the same suffix.
        ''' </summary>
        Public ReadOnly Property RichVersColumn() As DataColumn
            Get
                Return Me.dcRichVers
            End Get
        End Property
        
        Public ReadOnly Property RichEreColumn() As DataColumn
            Get
                Return Me.dcRichEre
            End Get
        End Property
        
        Public ReadOnly Property RichFamColumn() As DataColumn
            Get
                Return Me.dcRichFam
            End Get
        End Property
        
        Public ReadOnly Property RichQuoColumn() As DataColumn
            Get
                Return Me.dcRichQuo
            End Get
        End Property
        
        ''' <summary>
        ''' RichACColumn and RichAColumn just below differ by one letter and return dcRichAC and
        ''' dcRichA. Mixing them up reads a different column without any error, because both are
        ''' valid columns of the table.
        ''' </summary>
        Public ReadOnly Property RichACColumn() As DataColumn
            Get
                Return Me.dcRichAC
            End Get
        End Property
        
        Public ReadOnly Property RichAColumn() As DataColumn
            Get
                Return Me.dcRichA
            End Get
        End Property
        
        ''' <summary>
        ''' The single-letter Rich accessors (A through X, skipping some letters) are plain getters
        ''' with no ordering meaning. Declaration order has no effect on column ordinals, which
        ''' follow the order in which columns were added to the Columns collection.
        ''' </summary>
        Public ReadOnly Property RichBColumn() As DataColumn
            Get
                Return Me.dcRichB
            End Get
        End Property
        
        Public ReadOnly Property RichCColumn() As DataColumn
            Get
                Return Me.dcRichC
            End Get
        End Property
        
        Public ReadOnly Property RichDColumn() As DataColumn
            Get
                Return Me.dcRichD
            End Get
        End Property
        
        Public ReadOnly Property RichEColumn() As DataColumn
            Get
                Return Me.dcRichE
            End Get
        End Property
        
        Public ReadOnly Property RichFColumn() As DataColumn
            Get
                Return Me.dcRichF
            End Get
        End Property
        
        Public ReadOnly Property RichGColumn() As DataColumn
            Get
                Return Me.dcRichG
            End Get
        End Property
        
        Public ReadOnly Property RichHColumn() As DataColumn
            Get
                Return Me.dcRichH
            End Get
        End Property
        
        Public ReadOnly Property RichLColumn() As DataColumn
            Get
                Return Me.dcRichL
            End Get
        End Property
        
        Public ReadOnly Property RichMColumn() As DataColumn
            Get
                Return Me.dcRichM
            End Get
        End Property
        
        Public ReadOnly Property RichNColumn() As DataColumn
            Get
                Return Me.dcRichN
            End Get
        End Property
        
        Public ReadOnly Property RichPColumn() As DataColumn
            Get
                Return Me.dcRichP
            End Get
        End Property
        
        Public ReadOnly Property RichQColumn() As DataColumn
            Get
                Return Me.dcRichQ
            End Get
        End Property
        
        ''' <summary>
        ''' RichDIColumn is declared between RichQ and RichR. As with every accessor here, its
        ''' position in the class has no bearing on DataColumn.Ordinal or on the column order
        ''' written by WriteXml.
        ''' </summary>
        Public ReadOnly Property RichDIColumn() As DataColumn
            Get
                Return Me.dcRichDI
            End Get
        End Property
        
        Public ReadOnly Property RichRColumn() As DataColumn
            Get
                Return Me.dcRichR
            End Get
        End Property
        
        Public ReadOnly Property RichSColumn() As DataColumn
            Get
                Return Me.dcRichS
            End Get
        End Property
        
        Public ReadOnly Property RichTColumn() As DataColumn
            Get
                Return Me.dcRichT
            End Get
        End Property
        
        Public ReadOnly Property RichUColumn() As DataColumn
            Get
                Return Me.dcRichU
            End Get
        End Property
        
        Public ReadOnly Property RichWColumn() As DataColumn
            Get
                Return Me.dcRichW
            End Get
        End Property
        
        Public ReadOnly Property RichXColumn() As DataColumn
            Get
                Return Me.dcRichX
            End Get
        End Property
        
        ''' <summary>
        ''' RichIvs, RichConPro, RichFC, RichCE and RichTR each return their own field. Their
        ''' letter-case patterns must be matched only loosely, since Visual Basic ignores case.
        ''' </summary>
        Public ReadOnly Property RichIvsColumn() As DataColumn
            Get
                Return Me.dcRichIvs
            End Get
        End Property
        
        Public ReadOnly Property RichConProColumn() As DataColumn
            Get
                Return Me.dcRichConPro
            End Get
        End Property
        
        Public ReadOnly Property RichFCColumn() As DataColumn
            Get
                Return Me.dcRichFC
            End Get
        End Property
        
        Public ReadOnly Property RichCEColumn() As DataColumn
            Get
                Return Me.dcRichCE
            End Get
        End Property
        
        Public ReadOnly Property RichTRColumn() As DataColumn
            Get
                Return Me.dcRichTR
            End Get
        End Property
        
        ''' <summary>
        ''' RichCompColumn ends in Comp, and CompCompColumn below repeats the word. Both are plain
        ''' accessors for dcRichComp and dcCompComp, and nothing connects their values.
        ''' </summary>
        Public ReadOnly Property RichCompColumn() As DataColumn
            Get
                Return Me.dcRichComp
            End Get
        End Property
        
        Public ReadOnly Property RichLMColumn() As DataColumn
            Get
                Return Me.dcRichLM
            End Get
        End Property
        
        Public ReadOnly Property RichAccontiColumn() As DataColumn
            Get
                Return Me.dcRichAcconti
            End Get
        End Property
        
        Public ReadOnly Property RichVOColumn() As DataColumn
            Get
                Return Me.dcRichVO
            End Get
        End Property
        
        ''' <summary>
        ''' Visual Basic matches identifiers without regard to case, so the lowercase x in
        ''' RichxMilleColumn is not significant. The property is still distinct from RichXColumn,
        ''' which returns dcRichX.
        ''' </summary>
        Public ReadOnly Property RichxMilleColumn() As DataColumn
            Get
                Return Me.dcRichxMille
            End Get
        End Property
        
        Public ReadOnly Property RichLCColumn() As DataColumn
            Get
                Return Me.dcRichLC
            End Get
        End Property
        
        Public ReadOnly Property RichNRColumn() As DataColumn
            Get
                Return Me.dcRichNR
            End Get
        End Property
        
        ''' <summary>
        ''' RichDel and RichDirCam close the Rich block. Their Comp counterparts, CompDel and
        ''' CompDirCam, come later and return different fields.
        ''' </summary>
        Public ReadOnly Property RichDelColumn() As DataColumn
            Get
                Return Me.dcRichDel
            End Get
        End Property
        
        Public ReadOnly Property RichDirCamColumn() As DataColumn
            Get
                Return Me.dcRichDirCam
            End Get
        End Property
        
        ''' <summary>
        ''' CompVersColumn opens the Comp block. When DataSet.Merge combines tables, it matches
        ''' columns by ColumnName, so these accessors on the target table keep working after a merge
        ''' only while the names are unchanged.
        ''' </summary>
        Public ReadOnly Property CompVersColumn() As DataColumn
            Get
                Return Me.dcCompVers
            End Get
        End Property
        
        ''' <summary>
        ''' CompFamLM, CompFamF, CompFamG and CompFamD, together with CompFam and CompFam_F further
        ''' on, are six separate accessors. None is derived from another, so any total across them
        ''' must be computed by the caller.
        ''' </summary>
        Public ReadOnly Property CompFamLMColumn() As DataColumn
            Get
                Return Me.dcCompFamLM
            End Get
        End Property
        
        Public ReadOnly Property CompFamFColumn() As DataColumn
            Get
                Return Me.dcCompFamF
            End Get
        End Property
        
        Public ReadOnly Property CompFamGColumn() As DataColumn
            Get
                Return Me.dcCompFamG
            End Get
        End Property
        
        Public ReadOnly Property CompFamDColumn() As DataColumn
            Get
                Return Me.dcCompFamD
            End Get
        End Property
        
        ''' <summary>
        ''' CompVColumn returns dcCompV. CompV_FColumn further down returns another field,
        ''' dcCompV_F, so the two can hold different values for the same row.
        ''' </summary>
        Public ReadOnly Property CompVColumn() As DataColumn
            Get
                Return Me.dcCompV
            End Get
        End Property
        
        Public ReadOnly Property CompEreColumn() As DataColumn
            Get
                Return Me.dcCompEre
            End Get
        End Property
        
        Public ReadOnly Property CompFamColumn() As DataColumn
            Get
                Return Me.dcCompFam
            End Get
        End Property
        
        Public ReadOnly Property CompQuoColumn() As DataColumn
            Get
                Return Me.dcCompQuo
            End Get
        End Property
        
        ''' <summary>
        ''' CompACColumn and CompAColumn differ by one letter, as in the Rich block. Each returns
        ''' its own field, dcCompAC and dcCompA.
        ''' </summary>
        Public ReadOnly Property CompACColumn() As DataColumn
            Get
                Return Me.dcCompAC
            End Get
        End Property
        
        ''' <summary>
        ''' The single-letter Comp accessors from CompA to CompX mostly pair with a later _F
        ''' accessor, for example CompA with CompA_F. The base and _F columns are separate fields,
        ''' so writing one leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property CompAColumn() As DataColumn
            Get
                Return Me.dcCompA
            End Get
        End Property
        
        Public ReadOnly Property CompBColumn() As DataColumn
            Get
                Return Me.dcCompB
            End Get
        End Property
        
        Public ReadOnly Property CompCColumn() As DataColumn
            Get
                Return Me.dcCompC
            End Get
        End Property
        
        Public ReadOnly Property CompDColumn() As DataColumn
            Get
                Return Me.dcCompD
            End Get
        End Property
        
        Public ReadOnly Property CompEColumn() As DataColumn
            Get
                Return Me.dcCompE
            End Get
        End Property
        
        Public ReadOnly Property CompFColumn() As DataColumn
            Get
                Return Me.dcCompF
            End Get
        End Property
        
        Public ReadOnly Property CompGColumn() As DataColumn
            Get
                Return Me.dcCompG
            End Get
        End Property
        
        Public ReadOnly Property CompHColumn() As DataColumn
            Get
                Return Me.dcCompH
            End Get
        End Property
        
        Public ReadOnly Property CompLColumn() As DataColumn
            Get
                Return Me.dcCompL
            End Get
        End Property
        
        Public ReadOnly Property CompMColumn() As DataColumn
            Get
                Return Me.dcCompM
            End Get
        End Property
        
        Public ReadOnly Property CompNColumn() As DataColumn
            Get
                Return Me.dcCompN
            End Get
        End Property
        
        Public ReadOnly Property CompPColumn() As DataColumn
            Get
                Return Me.dcCompP
            End Get
        End Property
        
        Public ReadOnly Property CompQColumn() As DataColumn
            Get
                Return Me.dcCompQ
            End Get
        End Property
        
        Public ReadOnly Property CompRColumn() As DataColumn
            Get
                Return Me.dcCompR
            End Get
        End Property
        
        Public ReadOnly Property CompSColumn() As DataColumn
            Get
                Return Me.dcCompS
            End Get
        End Property
        
        Public ReadOnly Property CompTColumn() As DataColumn
            Get
                Return Me.dcCompT
            End Get
        End Property
        
        Public ReadOnly Property CompUColumn() As DataColumn
            Get
                Return Me.dcCompU
            End Get
        End Property
        
        Public ReadOnly Property CompWColumn() As DataColumn
            Get
                Return Me.dcCompW
            End Get
        End Property
        
        Public ReadOnly Property CompXColumn() As DataColumn
            Get
                Return Me.dcCompX
            End Get
        End Property
        
        Public ReadOnly Property CompIvsColumn() As DataColumn
            Get
                Return Me.dcCompIvs
            End Get
        End Property
        
        Public ReadOnly Property CompConProColumn() As DataColumn
            Get
                Return Me.dcCompConPro
            End Get
        End Property
        
        Public ReadOnly Property CompFCColumn() As DataColumn
            Get
                Return Me.dcCompFC
            End Get
        End Property
        
        ''' <summary>
        ''' If a returned column has a non-empty Expression, its value is computed and the column is
        ''' read-only. Writing to it through the row indexer then fails, and the getter gives no
        ''' sign of this, so check Expression or ReadOnly before writing.
        ''' </summary>
        Public ReadOnly Property CompCRColumn() As DataColumn
            Get
                Return Me.dcCompCR
            End Get
        End Property
        
        ''' <summary>
        ''' CompCR and CompDI sit between CompFC and CompCE in this block, while RichDI sits
        ''' elsewhere in the Rich block. They are matched by name only, never by position.
        ''' </summary>
        Public ReadOnly Property CompDIColumn() As DataColumn
            Get
                Return Me.dcCompDI
            End Get
        End Property
        
        Public ReadOnly Property CompCEColumn() As DataColumn
            Get
                Return Me.dcCompCE
            End Get
        End Property
        
        Public ReadOnly Property CompTRColumn() As DataColumn
            Get
                Return Me.dcCompTR
            End Get
        End Property
        
        Public ReadOnly Property CompCompColumn() As DataColumn
            Get
                Return Me.dcCompComp
            End Get
        End Property
        
        Public ReadOnly Property CompLMColumn() As DataColumn
            Get
                Return Me.dcCompLM
            End Get
        End Property
        
        ''' <summary>
        ''' CompAcconti and CompAutocerti are adjacent independent accessors. Reading one tells
        ''' nothing about whether the other is set, so each needs its own IsNull test.
        ''' </summary>
        Public ReadOnly Property CompAccontiColumn() As DataColumn
            Get
                Return Me.dcCompAcconti
            End Get
        End Property
        
        Public ReadOnly Property CompAutocertiColumn() As DataColumn
            Get
                Return Me.dcCompAutocerti
            End Get
        End Property
        
        ''' <summary>
        ''' Comp_VOColumn is the underscored accessor for dcComp_VO. Any code that reads or copies
        ''' VO-related values must name it explicitly, because no getter here forwards to another.
        ''' </summary>
        Public ReadOnly Property Comp_VOColumn() As DataColumn
            Get
                Return Me.dcComp_VO
            End Get
        End Property
        
        ''' <summary>
        ''' CompxMille follows the same case-insensitive rule as RichxMille: it cannot be confused
        ''' with CompX by the compiler, but only the field name tells them apart when reading.
        ''' </summary>
        Public ReadOnly Property CompxMilleColumn() As DataColumn
            Get
                Return Me.dcCompxMille
            End Get
        End Property
        
        Public ReadOnly Property CompLCColumn() As DataColumn
            Get
                Return Me.dcCompLC
            End Get
        End Property
        
        Public ReadOnly Property CompNRColumn() As DataColumn
            Get
                Return Me.dcCompNR
            End Get
        End Property
        
        ''' <summary>
        ''' CompDel and CompDirCam close the base Comp block. The _F block that follows starts at
        ''' CompA_F.
        ''' </summary>
        Public ReadOnly Property CompDelColumn() As DataColumn
            Get
                Return Me.dcCompDel
            End Get
        End Property
        
        Public ReadOnly Property CompDirCamColumn() As DataColumn
            Get
                Return Me.dcCompDirCam
            End Get
        End Property
        
        ''' <summary>
        ''' The _F accessors from here to CompDI_FColumn follow their own order, for example
        ''' CompCR_F between CompC_F and CompD_F, and CompFC_F and CompCP_F after CompF_F. This
        ''' order differs from the base Comp block, so match them by name, never by position.
        ''' </summary>
        Public ReadOnly Property CompA_FColumn() As DataColumn
            Get
                Return Me.dcCompA_F
            End Get
        End Property
        
        Public ReadOnly Property CompB_FColumn() As DataColumn
            Get
                Return Me.dcCompB_F
            End Get
        End Property
        
        Public ReadOnly Property CompC_FColumn() As DataColumn
            Get
                Return Me.dcCompC_F
            End Get
        End Property
        
        Public ReadOnly Property CompCR_FColumn() As DataColumn
            Get
                Return Me.dcCompCR_F
            End Get
        End Property
        
        Public ReadOnly Property CompD_FColumn() As DataColumn
            Get
                Return Me.dcCompD_F
            End Get
        End Property
        
        Public ReadOnly Property CompE_FColumn() As DataColumn
            Get
                Return Me.dcCompE_F
            End Get
        End Property
        
        Public ReadOnly Property CompF_FColumn() As DataColumn
            Get
                Return Me.dcCompF_F
            End Get
        End Property
        
        Public ReadOnly Property CompFC_FColumn() As DataColumn
            Get
                Return Me.dcCompFC_F
            End Get
        End Property
        
        ''' <summary>
        ''' CompCP_F and CompFam_F come between CompFC_F and CompG_F. Each returns its own field,
        ''' dcCompCP_F and dcCompFam_F.
        ''' </summary>
        Public ReadOnly Property CompCP_FColumn() As DataColumn
            Get
                Return Me.dcCompCP_F
            End Get
        End Property
        
        Public ReadOnly Property CompFam_FColumn() As DataColumn
            Get
                Return Me.dcCompFam_F
            End Get
        End Property
        
        Public ReadOnly Property CompG_FColumn() As DataColumn
            Get
                Return Me.dcCompG_F
            End Get
        End Property
        
        Public ReadOnly Property CompH_FColumn() As DataColumn
            Get
                Return Me.dcCompH_F
            End Get
        End Property
        
        Public ReadOnly Property CompL_FColumn() As DataColumn
            Get
                Return Me.dcCompL_F
            End Get
        End Property
        
        ''' <summary>
        ''' CompLC_F and CompNR_F are placed beside CompL_F and CompN_F by letter, unlike the base
        ''' block, where CompLC and CompNR come near the end.
        ''' </summary>
        Public ReadOnly Property CompLC_FColumn() As DataColumn
            Get
                Return Me.dcCompLC_F
            End Get
        End Property
        
        Public ReadOnly Property CompM_FColumn() As DataColumn
            Get
                Return Me.dcCompM_F
            End Get
        End Property
        
        Public ReadOnly Property CompN_FColumn() As DataColumn
            Get
                Return Me.dcCompN_F
            End Get
        End Property
        
        Public ReadOnly Property CompNR_FColumn() As DataColumn
            Get
                Return Me.dcCompNR_F
            End Get
        End Property
        
        Public ReadOnly Property CompP_FColumn() As DataColumn
            Get
                Return Me.dcCompP_F
            End Get
        End Property
        
        Public ReadOnly Property CompQ_FColumn() As DataColumn
            Get
                Return Me.dcCompQ_F
            End Get
        End Property
        
        Public ReadOnly Property CompR_FColumn() As DataColumn
            Get
                Return Me.dcCompR_F
            End Get
        End Property
        
        Public ReadOnly Property CompS_FColumn() As DataColumn
            Get
                Return Me.dcCompS_F
            End Get
        End Property
        
        Public ReadOnly Property CompT_FColumn() As DataColumn
            Get
                Return Me.dcCompT_F
            End Get
        End Property
        
        Public ReadOnly Property CompU_FColumn() As DataColumn
            Get
                Return Me.dcCompU_F
            End Get
        End Property
        
        ''' <summary>
        ''' CompV_FColumn returns dcCompV_F. It is the _F partner of CompVColumn even though CompV
        ''' appears in the base block next to CompFamD, not in the A to X run.
        ''' </summary>
        Public ReadOnly Property CompV_FColumn() As DataColumn
            Get
                Return Me.dcCompV_F
            End Get
        End Property
        
        Public ReadOnly Property CompW_FColumn() As DataColumn
            Get
                Return Me.dcCompW_F
            End Get
        End Property
        
        Public ReadOnly Property CompX_FColumn() As DataColumn
            Get
                Return Me.dcCompX_F
            End Get
        End Property
        
        ''' <summary>
        ''' CompCE_F, CompTR_F, CompLM_F and CompDI_F close the _F block. Changing any of them
        ''' raises the table's ordinary ColumnChanging and ColumnChanged events for that column
        ''' only.
        ''' </summary>
        Public ReadOnly Property CompCE_FColumn() As DataColumn
            Get
                Return Me.dcCompCE_F
            End Get
        End Property
        
        Public ReadOnly Property CompTR_FColumn() As DataColumn
            Get
                Return Me.dcCompTR_F
            End Get
        End Property
        
        Public ReadOnly Property CompLM_FColumn() As DataColumn
            Get
                Return Me.dcCompLM_F
            End Get
        End Property
        
        Public ReadOnly Property CompDI_FColumn() As DataColumn
            Get
                Return Me.dcCompDI_F
            End Get
        End Property
        
        ''' <summary>
        ''' NumIntSTS, TipoStampa, DisplaySt and M740Impegno are single accessors between the Comp
        ''' and Num blocks. Each returns its field with no conversion, and the stored type is
        ''' whatever DataType the column was created with.
        ''' </summary>
        Public ReadOnly Property NumIntSTSColumn() As DataColumn
            Get
                Return Me.dcNumIntSTS
            End Get
        End Property
        
        Public ReadOnly Property TipoStampaColumn() As DataColumn
            Get
                Return Me.dcTipoStampa
            End Get
        End Property
        
        Public ReadOnly Property DisplayStColumn() As DataColumn
            Get
                Return Me.dcDisplaySt
            End Get
        End Property
        
        Public ReadOnly Property M740ImpegnoColumn() As DataColumn
            Get
                Return Me.dcM740Impegno
            End Get
        End Property
        
        ''' <summary>
        ''' The Num-prefixed accessors from NumBase to NumIVSCollab each return their own field.
        ''' Many share a letter with the Comp and Rich blocks (NumL with CompL and RichL, for
        ''' example), but no getter here reads or updates one column from another.
        ''' </summary>
        Public ReadOnly Property NumBaseColumn() As DataColumn
            Get
                Return Me.dcNumBase
            End Get
        End Property
        
        Public ReadOnly Property NumTerColumn() As DataColumn
            Get
                Return Me.dcNumTer
            End Get
        End Property
        
        Public ReadOnly Property NumFabColumn() As DataColumn
            Get
                Return Me.dcNumFab
            End Get
        End Property
        
        Public ReadOnly Property NumCColumn() As DataColumn
            Get
                Return Me.dcNumC
            End Get
        End Property
        
        ''' <summary>
        ''' NumeroRighiC4Column spells the prefix in full, while NumRighiRAContColumn and
        ''' NumRighiRBContColumn later use Num plus Righi. A search for related accessors by prefix
        ''' needs both spellings.
        ''' </summary>
        Public ReadOnly Property NumeroRighiC4Column() As DataColumn
            Get
                Return Me.dcNumeroRighiC4
            End Get
        End Property
        
        Public ReadOnly Property NumFamColumn() As DataColumn
            Get
                Return Me.dcNumFam
            End Get
        End Property
        
        Public ReadOnly Property NumPColumn() As DataColumn
            Get
                Return Me.dcNumP
            End Get
        End Property
        
        Public ReadOnly Property NumVColumn() As DataColumn
            Get
                Return Me.dcNumV
            End Get
        End Property
        
        ''' <summary>
        ''' NumCR is followed by four accessors with sub-suffixes: NumCR_IV_Ab, NumCR_IV_Altri,
        ''' NumCR_V and NumCR_XII. All five are separate fields, and none is computed from the
        ''' others.
        ''' </summary>
        Public ReadOnly Property NumCRColumn() As DataColumn
            Get
                Return Me.dcNumCR
            End Get
        End Property
        
        Public ReadOnly Property NumDIColumn() As DataColumn
            Get
                Return Me.dcNumDI
            End Get
        End Property
        
        Public ReadOnly Property NumCR_IV_AbColumn() As DataColumn
            Get
                Return Me.dcNumCR_IV_Ab
            End Get
        End Property
        
        Public ReadOnly Property NumCR_IV_AltriColumn() As DataColumn
            Get
                Return Me.dcNumCR_IV_Altri
            End Get
        End Property
        
        Public ReadOnly Property NumCR_VColumn() As DataColumn
            Get
                Return Me.dcNumCR_V
            End Get
        End Property
        
        Public ReadOnly Property NumCR_XIIColumn() As DataColumn
            Get
                Return Me.dcNumCR_XII
            End Get
        End Property
        
        Public ReadOnly Property NumDColumn() As DataColumn
            Get
                Return Me.dcNumD
            End Get
        End Property
        
        Public ReadOnly Property NumEColumn() As DataColumn
            Get
                Return Me.dcNumE
            End Get
        End Property
        
        Public ReadOnly Property NumFColumn() As DataColumn
            Get
                Return Me.dcNumF
            End Get
        End Property
        
        Public ReadOnly Property NumGColumn() As DataColumn
            Get
                Return Me.dcNumG
            End Get
        End Property
        
        Public ReadOnly Property NumHColumn() As DataColumn
            Get
                Return Me.dcNumH
            End Get
        End Property
        
        ''' <summary>
        ''' NumHSezI and NumHSezII follow NumH. The Sez accessors here and later (NumQSezIII,
        ''' NumTSezIII, NumUSezI, NumCESezI) return plain fields and carry no section logic of their
        ''' own.
        ''' </summary>
        Public ReadOnly Property NumHSezIColumn() As DataColumn
            Get
                Return Me.dcNumHSezI
            End Get
        End Property
        
        Public ReadOnly Property NumHSezIIColumn() As DataColumn
            Get
                Return Me.dcNumHSezII
            End Get
        End Property
        
        ''' <summary>
        ''' NumL is followed by NumL1 to NumL27 with gaps in the numbering (1, 2, 4, 10, 14, 15, 16,
        ''' 25, 26, 27). Each suffix is its own field, so there is no index to loop over, and
        ''' callers must name each one.
        ''' </summary>
        Public ReadOnly Property NumLColumn() As DataColumn
            Get
                Return Me.dcNumL
            End Get
        End Property
        
        Public ReadOnly Property NumL1Column() As DataColumn
            Get
                Return Me.dcNumL1
            End Get
        End Property
        
        Public ReadOnly Property NumL2Column() As DataColumn
            Get
                Return Me.dcNumL2
            End Get
        End Property
        
        Public ReadOnly Property NumL4Column() As DataColumn
            Get
                Return Me.dcNumL4
            End Get
        End Property
        
        Public ReadOnly Property NumL10Column() As DataColumn
            Get
                Return Me.dcNumL10
            End Get
        End Property
        
        Public ReadOnly Property NumL14Column() As DataColumn
            Get
                Return Me.dcNumL14
            End Get
        End Property
        
        Public ReadOnly Property NumL15Column() As DataColumn
            Get
                Return Me.dcNumL15
            End Get
        End Property
        
        Public ReadOnly Property NumL16Column() As DataColumn
            Get
                Return Me.dcNumL16
            End Get
        End Property
        
        Public ReadOnly Property NumL25Column() As DataColumn
            Get
                Return Me.dcNumL25
            End Get
        End Property
        
        Public ReadOnly Property NumL26Column() As DataColumn
            Get
                Return Me.dcNumL26
            End Get
        End Property
        
        Public ReadOnly Property NumL27Column() As DataColumn
            Get
                Return Me.dcNumL27
            End Get
        End Property
        
        Public ReadOnly Property NumMColumn() As DataColumn
            Get
                Return Me.dcNumM
            End Get
        End Property
        
        ''' <summary>
        ''' The NumMSez accessors use the suffixes RM33, RM61, IIIB, RM81 and RM82, in that declared
        ''' order. Each maps to a field of the same name with the dc prefix.
        ''' </summary>
        Public ReadOnly Property NumMSez_RM33Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM33
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM61Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM61
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_IIIBColumn() As DataColumn
            Get
                Return Me.dcNumMSez_IIIB
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM81Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM81
            End Get
        End Property
        
        Public ReadOnly Property NumMSez_RM82Column() As DataColumn
            Get
                Return Me.dcNumMSez_RM82
            End Get
        End Property
        
        Public ReadOnly Property NumQColumn() As DataColumn
            Get
                Return Me.dcNumQ
            End Get
        End Property
        
        Public ReadOnly Property NumQSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumQSezIII
            End Get
        End Property
        
        Public ReadOnly Property NumRColumn() As DataColumn
            Get
                Return Me.dcNumR
            End Get
        End Property
        
        ''' <summary>
        ''' The NumS accessors combine a letter group with a suffix, but not every group has every
        ''' suffix. Perd covers D, E, F, G, H and LM; Qua covers E, F, G and LM; Agr covers D, F, G
        ''' and LM; CFC covers F, G and LM; RS covers E, F and G.
        ''' </summary>
        Public ReadOnly Property NumSColumn() As DataColumn
            Get
                Return Me.dcNumS
            End Get
        End Property
        
        Public ReadOnly Property NumS_DColumn() As DataColumn
            Get
                Return Me.dcNumS_D
            End Get
        End Property
        
        Public ReadOnly Property NumS_EColumn() As DataColumn
            Get
                Return Me.dcNumS_E
            End Get
        End Property
        
        Public ReadOnly Property NumS_FColumn() As DataColumn
            Get
                Return Me.dcNumS_F
            End Get
        End Property
        
        Public ReadOnly Property NumS_GColumn() As DataColumn
            Get
                Return Me.dcNumS_G
            End Get
        End Property
        
        Public ReadOnly Property NumS_HColumn() As DataColumn
            Get
                Return Me.dcNumS_H
            End Get
        End Property
        
        ''' <summary>
        ''' For the RS-numbered suffixes, F, H and LM use _RS23 while G uses _RS22. The property
        ''' names must be copied exactly when switching between groups.
        ''' </summary>
        Public ReadOnly Property NumS_F_RS23Column() As DataColumn
            Get
                Return Me.dcNumS_F_RS23
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_RS22Column() As DataColumn
            Get
                Return Me.dcNumS_G_RS22
            End Get
        End Property
        
        Public ReadOnly Property NumS_H_RS23Column() As DataColumn
            Get
                Return Me.dcNumS_H_RS23
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_RS23Column() As DataColumn
            Get
                Return Me.dcNumS_LM_RS23
            End Get
        End Property
        
        Public ReadOnly Property NumS_LMColumn() As DataColumn
            Get
                Return Me.dcNumS_LM
            End Get
        End Property
        
        ''' <summary>
        ''' NumS_LM_ObbInfo sits with the LM group, and NumS_RighiObbInfo appears later among the
        ''' Righi accessors. They are two separate fields.
        ''' </summary>
        Public ReadOnly Property NumS_LM_ObbInfoColumn() As DataColumn
            Get
                Return Me.dcNumS_LM_ObbInfo
            End Get
        End Property
        
        Public ReadOnly Property NumS_D_PerdColumn() As DataColumn
            Get
                Return Me.dcNumS_D_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_E_PerdColumn() As DataColumn
            Get
                Return Me.dcNumS_E_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_PerdColumn() As DataColumn
            Get
                Return Me.dcNumS_F_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_PerdColumn() As DataColumn
            Get
                Return Me.dcNumS_G_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_H_PerdColumn() As DataColumn
            Get
                Return Me.dcNumS_H_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_PerdColumn() As DataColumn
            Get
                Return Me.dcNumS_LM_Perd
            End Get
        End Property
        
        Public ReadOnly Property NumS_E_QuaColumn() As DataColumn
            Get
                Return Me.dcNumS_E_Qua
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_QuaColumn() As DataColumn
            Get
                Return Me.dcNumS_F_Qua
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_QuaColumn() As DataColumn
            Get
                Return Me.dcNumS_G_Qua
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_QuaColumn() As DataColumn
            Get
                Return Me.dcNumS_LM_Qua
            End Get
        End Property
        
        ''' <summary>
        ''' The F group uses the suffix Tras (NumS_F_Tras) and the G group uses Trasp
        ''' (NumS_G_Trasp). The names are used as they stand, and writing one spelling for the other
        ''' does not compile.
        ''' </summary>
        Public ReadOnly Property NumS_F_TrasColumn() As DataColumn
            Get
                Return Me.dcNumS_F_Tras
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_TraspColumn() As DataColumn
            Get
                Return Me.dcNumS_G_Trasp
            End Get
        End Property
        
        Public ReadOnly Property NumS_D_AgrColumn() As DataColumn
            Get
                Return Me.dcNumS_D_Agr
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_AgrColumn() As DataColumn
            Get
                Return Me.dcNumS_F_Agr
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_AgrColumn() As DataColumn
            Get
                Return Me.dcNumS_G_Agr
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_AgrColumn() As DataColumn
            Get
                Return Me.dcNumS_LM_Agr
            End Get
        End Property
        
        ''' <summary>
        ''' NumS_ImpAgr returns dcNumS_ImpAgr. It is separate from the four NumS_*_Agr accessors
        ''' just above it, and none of them is summed or derived here.
        ''' </summary>
        Public ReadOnly Property NumS_ImpAgrColumn() As DataColumn
            Get
                Return Me.dcNumS_ImpAgr
            End Get
        End Property
        
        ''' <summary>
        ''' The NumS_Righi accessors (S33, S37, S280, S401, S402, RAI, ObbInfo) are independent
        ''' getters. Their numeric parts are only part of the names and are not used as indexes
        ''' anywhere in this code.
        ''' </summary>
        Public ReadOnly Property NumS_RighiS33Column() As DataColumn
            Get
                Return Me.dcNumS_RighiS33
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiS37Column() As DataColumn
            Get
                Return Me.dcNumS_RighiS37
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiS280Column() As DataColumn
            Get
                Return Me.dcNumS_RighiS280
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiS401Column() As DataColumn
            Get
                Return Me.dcNumS_RighiS401
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiS402Column() As DataColumn
            Get
                Return Me.dcNumS_RighiS402
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiRAIColumn() As DataColumn
            Get
                Return Me.dcNumS_RighiRAI
            End Get
        End Property
        
        Public ReadOnly Property NumS_RighiObbInfoColumn() As DataColumn
            Get
                Return Me.dcNumS_RighiObbInfo
            End Get
        End Property
        
        Public ReadOnly Property NumS_E_RSColumn() As DataColumn
            Get
                Return Me.dcNumS_E_RS
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_RSColumn() As DataColumn
            Get
                Return Me.dcNumS_F_RS
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_RSColumn() As DataColumn
            Get
                Return Me.dcNumS_G_RS
            End Get
        End Property
        
        Public ReadOnly Property NumS_F_CFCColumn() As DataColumn
            Get
                Return Me.dcNumS_F_CFC
            End Get
        End Property
        
        Public ReadOnly Property NumS_G_CFCColumn() As DataColumn
            Get
                Return Me.dcNumS_G_CFC
            End Get
        End Property
        
        Public ReadOnly Property NumS_LM_CFCColumn() As DataColumn
            Get
                Return Me.dcNumS_LM_CFC
            End Get
        End Property
        
        ''' <summary>
        ''' NumT and NumTSezIII, then NumU with its SezI, SezIIIA, SezIIIB and SezIIIC_3 to _5
        ''' variants, each return their own field. The SezIIIC accessors are numbered 3, 4 and 5
        ''' only.
        ''' </summary>
        Public ReadOnly Property NumTColumn() As DataColumn
            Get
                Return Me.dcNumT
            End Get
        End Property
        
        Public ReadOnly Property NumTSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumTSezIII
            End Get
        End Property
        
        Public ReadOnly Property NumUColumn() As DataColumn
            Get
                Return Me.dcNumU
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIColumn() As DataColumn
            Get
                Return Me.dcNumUSezI
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIAColumn() As DataColumn
            Get
                Return Me.dcNumUSezIIIA
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIBColumn() As DataColumn
            Get
                Return Me.dcNumUSezIIIB
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIC_3Column() As DataColumn
            Get
                Return Me.dcNumUSezIIIC_3
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIC_4Column() As DataColumn
            Get
                Return Me.dcNumUSezIIIC_4
            End Get
        End Property
        
        Public ReadOnly Property NumUSezIIIC_5Column() As DataColumn
            Get
                Return Me.dcNumUSezIIIC_5
            End Get
        End Property
        
        Public ReadOnly Property NumWColumn() As DataColumn
            Get
                Return Me.dcNumW
            End Get
        End Property
        
        ''' <summary>
        ''' NumAC, NumFC and the NumCE family (NumCE, NumCESezI, NumCESezI_B, NumCESezII,
        ''' NumCESezII_B, NumCESezII_C) are separate columns. The _B and _C variants exist only for
        ''' the sections shown.
        ''' </summary>
        Public ReadOnly Property NumACColumn() As DataColumn
            Get
                Return Me.dcNumAC
            End Get
        End Property
        
        Public ReadOnly Property NumFCColumn() As DataColumn
            Get
                Return Me.dcNumFC
            End Get
        End Property
        
        Public ReadOnly Property NumCEColumn() As DataColumn
            Get
                Return Me.dcNumCE
            End Get
        End Property
        
        Public ReadOnly Property NumCESezIColumn() As DataColumn
            Get
                Return Me.dcNumCESezI
            End Get
        End Property
        
        Public ReadOnly Property NumCESezI_BColumn() As DataColumn
            Get
                Return Me.dcNumCESezI_B
            End Get
        End Property
        
        Public ReadOnly Property NumCESezIIColumn() As DataColumn
            Get
                Return Me.dcNumCESezII
            End Get
        End Property
        
        Public ReadOnly Property NumCESezII_BColumn() As DataColumn
            Get
                Return Me.dcNumCESezII_B
            End Get
        End Property
        
        Public ReadOnly Property NumCESezII_CColumn() As DataColumn
            Get
                Return Me.dcNumCESezII_C
            End Get
        End Property
        
        Public ReadOnly Property NumTRColumn() As DataColumn
            Get
                Return Me.dcNumTR
            End Get
        End Property
        
        Public ReadOnly Property NumLMColumn() As DataColumn
            Get
                Return Me.dcNumLM
            End Get
        End Property
        
        ''' <summary>
        ''' NumModFam, NumModP, NumModLC and NumModNR share the NumMod prefix but are separate from
        ''' NumFam, NumP and the other plain Num accessors. Writing one of them does not change the
        ''' others.
        ''' </summary>
        Public ReadOnly Property NumModFamColumn() As DataColumn
            Get
                Return Me.dcNumModFam
            End Get
        End Property
        
        Public ReadOnly Property NumModPColumn() As DataColumn
            Get
                Return Me.dcNumModP
            End Get
        End Property
        
        Public ReadOnly Property NumModLCColumn() As DataColumn
            Get
                Return Me.dcNumModLC
            End Get
        End Property
        
        Public ReadOnly Property NumModNRColumn() As DataColumn
            Get
                Return Me.dcNumModNR
            End Get
        End Property
        
        Public ReadOnly Property NumCPColumn() As DataColumn
            Get
                Return Me.dcNumCP
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_Fam, NumIns_Ter and NumIns_Fab parallel NumFam, NumTer and NumFab near the start
        ''' of the Num block. They are still separate fields, with no code keeping them in step.
        ''' </summary>
        Public ReadOnly Property NumIns_FamColumn() As DataColumn
            Get
                Return Me.dcNumIns_Fam
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TerColumn() As DataColumn
            Get
                Return Me.dcNumIns_Ter
            End Get
        End Property
        
        Public ReadOnly Property NumIns_FabColumn() As DataColumn
            Get
                Return Me.dcNumIns_Fab
            End Get
        End Property
        
        Public ReadOnly Property NumRighiRAContColumn() As DataColumn
            Get
                Return Me.dcNumRighiRACont
            End Get
        End Property
        
        Public ReadOnly Property NumRighiRBContColumn() As DataColumn
            Get
                Return Me.dcNumRighiRBCont
            End Get
        End Property
        
        Public ReadOnly Property NumIns_PartColumn() As DataColumn
            Get
                Return Me.dcNumIns_Part
            End Get
        End Property
        
        Public ReadOnly Property NumIns_PartIIColumn() As DataColumn
            Get
                Return Me.dcNumIns_PartII
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_RR_Art and NumIns_RR_Prof share the RR part of their names. NumIns_TR2, _TR5,
        ''' _TR6 and _TR11 below are numbered with gaps, so each must be named on its own.
        ''' </summary>
        Public ReadOnly Property NumIns_RR_ArtColumn() As DataColumn
            Get
                Return Me.dcNumIns_RR_Art
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RR_ProfColumn() As DataColumn
            Get
                Return Me.dcNumIns_RR_Prof
            End Get
        End Property
        
        Public ReadOnly Property NumIns_RWColumn() As DataColumn
            Get
                Return Me.dcNumIns_RW
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TR2Column() As DataColumn
            Get
                Return Me.dcNumIns_TR2
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TR5Column() As DataColumn
            Get
                Return Me.dcNumIns_TR5
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TR6Column() As DataColumn
            Get
                Return Me.dcNumIns_TR6
            End Get
        End Property
        
        Public ReadOnly Property NumIns_TR11Column() As DataColumn
            Get
                Return Me.dcNumIns_TR11
            End Get
        End Property
        
        Public ReadOnly Property NumXColumn() As DataColumn
            Get
                Return Me.dcNumX
            End Get
        End Property
        
        ''' <summary>
        ''' NumIVSCollabColumn is the last accessor. Like all the others, it returns its field
        ''' unchanged and gives Nothing until dcNumIVSCollab is assigned.
        ''' </summary>
        Public ReadOnly Property NumIVSCollabColumn() As DataColumn
            Get
                Return Me.dcNumIVSCollab
            End Get
        End Property
        
    End Class
    
End Class

Partial Public Class ds740_152
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_152DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Each column property returns a field of this table instance, never a column looked up by
        ''' name. The row properties below read their column through these accessors, so in a copy
        ''' of the table they must return the copy's columns.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                ' The accessor computes nothing and returns whatever dcFLAG holds when it is
                ' called. Until that field is assigned, the accessor returns Nothing, and a row
                ' property that uses it cannot reach its column.
                Return Me.dcFLAG
            End Get
        End Property
        ''' <summary>
        ''' DatVarColumn, OraVarColumn and FlagEditColumn back the String properties DatVar, OraVar
        ''' and FlagEdit on the row. Each of those properties fetches its column through the
        ''' accessor on every get and set rather than keeping a reference to it.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                ' ChiavePadreColumn matches the first value in the array that FindByKey passes to
                ' Rows.Find. Find pairs values with key columns by position. If the schema's key
                ' order changed and FindByKey did not, each value would be compared against the
                ' wrong column.
                Return Me.dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                ' ChiaveCustomColumn matches the second value in the FindByKey array, so its
                ' position in the key must stay second for searches to match.
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                ' ChiaveMovColumn matches the third value in the FindByKey array. The fourth is
                ' Sys_NumArc, further down.
                Return Me.dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                ' Provenienza is exposed on the row as a Short. What a caller sees therefore
                ' depends on GetFieldShort and not only on the column's own storage type.
                Return Me.dcProvenienza
            End Get
        End Property
        Public ReadOnly Property Calc_IvsColumn() As Global.System.Data.DataColumn
            Get
                ' The Calc_Ivs row setter accepts only 0, 1 and 2, but that test lives in the
                ' property. Writing through row.Item(Calc_IvsColumn) skips it and stores whatever
                ' the column type and constraints allow.
                Return Me.dcCalc_Ivs
            End Get
        End Property
        Public ReadOnly Property CategColumn() As Global.System.Data.DataColumn
            Get
                ' CategColumn works the same way. The 0 to 6 test belongs to the Categ property,
                ' so a direct write through row.Item with this accessor is not checked against it.
                Return Me.dcCateg
            End Get
        End Property
        Public ReadOnly Property TitoNonAttiColumn() As Global.System.Data.DataColumn
            Get
                ' TitoNonAttiColumn and TitoNonAtti_RMColumn are two separate columns. The
                ' TitoNonAtti row property reads and writes only this one.
                Return Me.dcTitoNonAtti
            End Get
        End Property
        Public ReadOnly Property CodSogColumn() As Global.System.Data.DataColumn
            Get
                ' Reading this column as row.Item(CodSogColumn) returns the raw stored value,
                ' which can be DBNull.Value, because no GetField helper sits in between.
                Return Me.dcCodSog
            End Get
        End Property
        Public ReadOnly Property NewIscrittiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNewIscritti
            End Get
        End Property
        Public ReadOnly Property CodFisImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFisImpr
            End Get
        End Property
        Public ReadOnly Property SubInsImprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSubInsImpr
            End Get
        End Property
        Public ReadOnly Property AffittaColumn() As Global.System.Data.DataColumn
            Get
                ' AffittaColumn and New_AffittaColumn return different fields. Writing to one has
                ' no effect on the other.
                Return Me.dcAffitta
            End Get
        End Property
        Public ReadOnly Property Old_TipoRidColumn() As Global.System.Data.DataColumn
            Get
                ' Old_TipoRid and New_TipoRid form a pair with matching suffixes. Nothing in this
                ' table links the two, so code that copies one to the other has to name both
                ' accessors.
                Return Me.dcOld_TipoRid
            End Get
        End Property
        Public ReadOnly Property New_TipoRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_TipoRid
            End Get
        End Property
        Public ReadOnly Property CodAzINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodAzINPS
            End Get
        End Property
        Public ReadOnly Property CodSedeINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodSedeINPS
            End Get
        End Property
        Public ReadOnly Property SedeINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSedeINPS
            End Get
        End Property
        Public ReadOnly Property Red16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRed16
            End Get
        End Property
        Public ReadOnly Property CodiceRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodiceRata
            End Get
        End Property
        Public ReadOnly Property CalcCodInpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcCodInps
            End Get
        End Property
        Public ReadOnly Property CodiceINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodiceINPS
            End Get
        End Property
        Public ReadOnly Property Old_MesiT1Column() As Global.System.Data.DataColumn
            Get
                ' The columns from Old_MesiT1 through Old_RedEffettivo have New_ counterparts
                ' further down with the same suffixes. Each pair consists of two independent
                ' DataColumn objects.
                Return Me.dcOld_MesiT1
            End Get
        End Property
        Public ReadOnly Property Old_MesiC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_MesiC1
            End Get
        End Property
        Public ReadOnly Property Old_Flag_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Flag_MM
            End Get
        End Property
        Public ReadOnly Property Old_Cal_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Cal_Tot
            End Get
        End Property
        Public ReadOnly Property Old_TRedIvsQuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_TRedIvsQuo
            End Get
        End Property
        Public ReadOnly Property Old_RedEffQuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RedEffQuota
            End Get
        End Property
        Public ReadOnly Property Old_TRedIvsQuoPerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_TRedIvsQuoPerd
            End Get
        End Property
        Public ReadOnly Property Old_TRedImpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_TRedImpresa
            End Get
        End Property
        Public ReadOnly Property Old_TRedIvsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_TRedIvs
            End Get
        End Property
        Public ReadOnly Property Old_DalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Dal
            End Get
        End Property
        Public ReadOnly Property Old_AlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Al
            End Get
        End Property
        Public ReadOnly Property Old_RDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RDal
            End Get
        End Property
        Public ReadOnly Property Old_RAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RAl
            End Get
        End Property
        Public ReadOnly Property Old_RedCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RedCPB
            End Get
        End Property
        Public ReadOnly Property Old_RedMistaCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RedMistaCPB
            End Get
        End Property
        Public ReadOnly Property Old_RedEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RedEffettivo
            End Get
        End Property
        Public ReadOnly Property New_MesiT1Column() As Global.System.Data.DataColumn
            Get
                ' The New_ group repeats the Old_ names suffix by suffix, but it has no Old_
                ' counterpart for RedEffQuota. Code that loops over the pairs cannot assume the
                ' two groups have the same members.
                Return Me.dcNew_MesiT1
            End Get
        End Property
        Public ReadOnly Property New_MesiC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_MesiC1
            End Get
        End Property
        Public ReadOnly Property New_Flag_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_Flag_MM
            End Get
        End Property
        Public ReadOnly Property New_Cal_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_Cal_Tot
            End Get
        End Property
        Public ReadOnly Property New_TRedIvsQuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_TRedIvsQuo
            End Get
        End Property
        Public ReadOnly Property New_TRedIvsQuoPerdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_TRedIvsQuoPerd
            End Get
        End Property
        Public ReadOnly Property New_TRedImpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_TRedImpresa
            End Get
        End Property
        Public ReadOnly Property New_TRedIvsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_TRedIvs
            End Get
        End Property
        Public ReadOnly Property New_DalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_Dal
            End Get
        End Property
        Public ReadOnly Property New_AlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_Al
            End Get
        End Property
        Public ReadOnly Property New_RDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_RDal
            End Get
        End Property
        Public ReadOnly Property New_RAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_RAl
            End Get
        End Property
        Public ReadOnly Property New_RedCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_RedCPB
            End Get
        End Property
        Public ReadOnly Property New_RedMistaCPBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_RedMistaCPB
            End Get
        End Property
        Public ReadOnly Property New_RedEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_RedEffettivo
            End Get
        End Property
        Public ReadOnly Property RedMinColumn() As Global.System.Data.DataColumn
            Get
                ' RedMinColumn and RedMin_RMColumn are distinct columns, as are IVSMin and
                ' IVSMin_RM. The _RM suffix marks a second, parallel set of fields in the same
                ' row.
                Return Me.dcRedMin
            End Get
        End Property
        Public ReadOnly Property IVSMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVSMin
            End Get
        End Property
        Public ReadOnly Property CalcMatColumn() As Global.System.Data.DataColumn
            Get
                ' CalcMat, CalcMat_RM, CalcConMat and CalcQuo_RM are four separate columns. Each
                ' accessor returns only its own field.
                Return Me.dcCalcMat
            End Get
        End Property
        Public ReadOnly Property MaternitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaternita
            End Get
        End Property
        Public ReadOnly Property QuoteAssColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoteAss
            End Get
        End Property
        Public ReadOnly Property ContrVers_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrVers_Flag
            End Get
        End Property
        Public ReadOnly Property ContrVersSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrVersSucc
            End Get
        End Property
        Public ReadOnly Property ContrPrevNoF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrPrevNoF24
            End Get
        End Property
        Public ReadOnly Property CredAnnoPrecColumn() As Global.System.Data.DataColumn
            Get
                ' CredAnnoPrec, CredAnnoPrecF24, CredAnnoPrecF24Ut and CredAnnoPrecF24Flag are
                ' four distinct columns. Setting one leaves the other three as they are.
                Return Me.dcCredAnnoPrec
            End Get
        End Property
        Public ReadOnly Property CredAnnoPrecF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredAnnoPrecF24
            End Get
        End Property
        Public ReadOnly Property ResRimborsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcResRimborso
            End Get
        End Property
        Public ReadOnly Property DebCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDebCred
            End Get
        End Property
        Public ReadOnly Property CreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredito
            End Get
        End Property
        Public ReadOnly Property CredRimboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredRimbo
            End Get
        End Property
        Public ReadOnly Property CredCompeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredCompe
            End Get
        End Property
        Public ReadOnly Property Old_Limite1DaColumn() As Global.System.Data.DataColumn
            Get
                ' Old_Limite1Da, Old_Limite1A, Old_Limite2Da and Old_Limite2A each return their
                ' own field. The New_Limite group below repeats the same four suffixes.
                Return Me.dcOld_Limite1Da
            End Get
        End Property
        Public ReadOnly Property Old_Limite1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Limite1A
            End Get
        End Property
        Public ReadOnly Property Old_Limite2DaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Limite2Da
            End Get
        End Property
        Public ReadOnly Property Old_Limite2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_Limite2A
            End Get
        End Property
        Public ReadOnly Property Old_RedIvs1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RedIvs1
            End Get
        End Property
        Public ReadOnly Property Old_RedIvs2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RedIvs2
            End Get
        End Property
        Public ReadOnly Property Old_ConC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_ConC1
            End Get
        End Property
        Public ReadOnly Property Old_ConC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_ConC2
            End Get
        End Property
        Public ReadOnly Property Old_ConT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_ConT1
            End Get
        End Property
        Public ReadOnly Property Old_ConT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_ConT2
            End Get
        End Property
        Public ReadOnly Property Old_PerC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_PerC1
            End Get
        End Property
        Public ReadOnly Property Old_PerC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_PerC2
            End Get
        End Property
        Public ReadOnly Property Old_PerT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_PerT1
            End Get
        End Property
        Public ReadOnly Property Old_PerT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_PerT2
            End Get
        End Property
        Public ReadOnly Property Old_TConIvsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_TConIvs
            End Get
        End Property
        Public ReadOnly Property Old_IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_IRata
            End Get
        End Property
        Public ReadOnly Property Old_IIRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_IIRata
            End Get
        End Property
        Public ReadOnly Property New_Limite1DaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_Limite1Da
            End Get
        End Property
        Public ReadOnly Property New_Limite1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_Limite1A
            End Get
        End Property
        Public ReadOnly Property New_Limite2DaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_Limite2Da
            End Get
        End Property
        Public ReadOnly Property New_Limite2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_Limite2A
            End Get
        End Property
        Public ReadOnly Property New_RedIvs1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_RedIvs1
            End Get
        End Property
        Public ReadOnly Property New_RedIvs2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_RedIvs2
            End Get
        End Property
        Public ReadOnly Property New_ConC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_ConC1
            End Get
        End Property
        Public ReadOnly Property New_ConC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_ConC2
            End Get
        End Property
        Public ReadOnly Property New_ConT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_ConT1
            End Get
        End Property
        Public ReadOnly Property New_ConT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_ConT2
            End Get
        End Property
        Public ReadOnly Property New_PerC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_PerC1
            End Get
        End Property
        Public ReadOnly Property New_PerC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_PerC2
            End Get
        End Property
        Public ReadOnly Property New_PerT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_PerT1
            End Get
        End Property
        Public ReadOnly Property New_PerT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_PerT2
            End Get
        End Property
        Public ReadOnly Property New_TConIvsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_TConIvs
            End Get
        End Property
        Public ReadOnly Property Calc_New_IRataColumn() As Global.System.Data.DataColumn
            Get
                ' Calc_New_IRata and New_IRata are two different columns, and so are
                ' Calc_New_IIRata and New_IIRata. Reading one of a pair never yields the other's
                ' value.
                Return Me.dcCalc_New_IRata
            End Get
        End Property
        Public ReadOnly Property New_IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_IRata
            End Get
        End Property
        Public ReadOnly Property Calc_New_IIRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_New_IIRata
            End Get
        End Property
        Public ReadOnly Property New_IIRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_IIRata
            End Get
        End Property
        Public ReadOnly Property RedMin_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRedMin_RM
            End Get
        End Property
        Public ReadOnly Property IVSMin_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVSMin_RM
            End Get
        End Property
        Public ReadOnly Property CalcMat_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcMat_RM
            End Get
        End Property
        Public ReadOnly Property Maternita_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaternita_RM
            End Get
        End Property
        Public ReadOnly Property QuoteAss_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoteAss_RM
            End Get
        End Property
        Public ReadOnly Property TotContributi_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotContributi_RM
            End Get
        End Property
        Public ReadOnly Property CollFisCaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCollFisCarico
            End Get
        End Property
        Public ReadOnly Property DirittoRivalsaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirittoRivalsa
            End Get
        End Property
        Public ReadOnly Property IRataCollColumn() As Global.System.Data.DataColumn
            Get
                ' The IRataColl to IVRataColl accessors, plus IVRataCollReddMin, return five
                ' separate columns. The IRataTit group further down has the same shape.
                Return Me.dcIRataColl
            End Get
        End Property
        Public ReadOnly Property IIRataCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIRataColl
            End Get
        End Property
        Public ReadOnly Property IIIRataCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIIRataColl
            End Get
        End Property
        Public ReadOnly Property IVRataCollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVRataColl
            End Get
        End Property
        Public ReadOnly Property IVRataCollReddMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVRataCollReddMin
            End Get
        End Property
        Public ReadOnly Property CalcSezRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcSezRate
            End Get
        End Property
        Public ReadOnly Property CalcQuo_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcQuo_RM
            End Get
        End Property
        Public ReadOnly Property SoggIscrittoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSoggIscritto
            End Get
        End Property
        Public ReadOnly Property Old_CrePrecCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_CrePrecComp
            End Get
        End Property
        Public ReadOnly Property Old_CrePrecAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_CrePrecAnno
            End Get
        End Property
        Public ReadOnly Property New_AffittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_Affitta
            End Get
        End Property
        Public ReadOnly Property Old_RegForf35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RegForf35
            End Get
        End Property
        Public ReadOnly Property Old_RegForfSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_RegForfSup
            End Get
        End Property
        Public ReadOnly Property Old_ForfDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_ForfDal
            End Get
        End Property
        Public ReadOnly Property Old_ForfRAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_ForfRAl
            End Get
        End Property
        Public ReadOnly Property New_RegForf35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_RegForf35
            End Get
        End Property
        Public ReadOnly Property New_RegForfSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_RegForfSup
            End Get
        End Property
        Public ReadOnly Property New_ForfDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_ForfDal
            End Get
        End Property
        Public ReadOnly Property New_ForfRAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_ForfRAl
            End Get
        End Property
        Public ReadOnly Property TitoNonAtti_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTitoNonAtti_RM
            End Get
        End Property
        Public ReadOnly Property CredAnnoPrecF24UtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredAnnoPrecF24Ut
            End Get
        End Property
        Public ReadOnly Property Old_CrePrecCompUtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_CrePrecCompUt
            End Get
        End Property
        Public ReadOnly Property CredAnnoPrecF24FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredAnnoPrecF24Flag
            End Get
        End Property
        Public ReadOnly Property Old_IRataFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_IRataFlag
            End Get
        End Property
        Public ReadOnly Property Old_IIRataFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_IIRataFlag
            End Get
        End Property
        Public ReadOnly Property Old_CrePrecCompFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_CrePrecCompFlag
            End Get
        End Property
        Public ReadOnly Property Old_TotRevIvsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_TotRevIvs
            End Get
        End Property
        Public ReadOnly Property New_TotRevIvsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNew_TotRevIvs
            End Get
        End Property
        Public ReadOnly Property Old_ConMatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_ConMat
            End Get
        End Property
        Public ReadOnly Property CalcConMatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcConMat
            End Get
        End Property
        Public ReadOnly Property ScadSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcScadSucc
            End Get
        End Property
        Public ReadOnly Property CalcTotCont_RMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcTotCont_RM
            End Get
        End Property
        Public ReadOnly Property Calc_IRataFisMinColumn() As Global.System.Data.DataColumn
            Get
                ' Calc_IRataFisMin and IRataFisMin are separate columns, and the same holds for
                ' the II, III and IV versions. That makes eight columns in this group.
                Return Me.dcCalc_IRataFisMin
            End Get
        End Property
        Public ReadOnly Property Calc_IIRataFisMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_IIRataFisMin
            End Get
        End Property
        Public ReadOnly Property Calc_IIIRataFisMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_IIIRataFisMin
            End Get
        End Property
        Public ReadOnly Property Calc_IVRataFisMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_IVRataFisMin
            End Get
        End Property
        Public ReadOnly Property IRataFisMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIRataFisMin
            End Get
        End Property
        Public ReadOnly Property IIRataFisMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIRataFisMin
            End Get
        End Property
        Public ReadOnly Property IIIRataFisMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIIRataFisMin
            End Get
        End Property
        Public ReadOnly Property IVRataFisMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVRataFisMin
            End Get
        End Property
        Public ReadOnly Property Old_TotRevIvsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_TotRevIvsFlag
            End Get
        End Property
        Public ReadOnly Property Old_TConIvsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOld_TConIvsFlag
            End Get
        End Property
        Public ReadOnly Property IRataTitColumn() As Global.System.Data.DataColumn
            Get
                ' IRataTit through IVRataTitReddMin are five independent columns, parallel to the
                ' IRataColl group above.
                Return Me.dcIRataTit
            End Get
        End Property
        Public ReadOnly Property IIRataTitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIRataTit
            End Get
        End Property
        Public ReadOnly Property IIIRataTitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIIRataTit
            End Get
        End Property
        Public ReadOnly Property IVRataTitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVRataTit
            End Get
        End Property
        Public ReadOnly Property IVRataTitReddMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVRataTitReddMin
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                ' Sys_NumArcColumn matches the fourth and last value in the FindByKey array.
                ' FindByKey takes this value as a String even though the column may have another
                ' type.
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                ' Sys_IdentityColumn is not among the four values FindByKey searches on, so a row
                ' cannot be found by this column through that method.
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                ' This is the last column accessor. Like the others, it returns a field that Clone
                ' sets up on a copy by calling InitVars.
                Return Me.dcSys_NumDic
            End Get
        End Property
        ''' <summary>
        ''' This counts every entry in Rows, including rows marked Deleted that stay there until
        ''' AcceptChanges. It can therefore be larger than the number of rows whose fields can still
        ''' be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' In a loop over Item, use 0 to Count - 1. An empty table gives Count = 0, so For
                ' i = 0 To -1 runs no iterations and Item is never called.
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' This throws IndexOutOfRangeException when index is outside 0 to Count - 1. The cast
        ''' succeeds because NewRowFromBuilder makes every row of this table a _740_152Row. The
        ''' returned row may be in the Deleted state, and reading its properties then throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_152Row
            Get
                ' Rows(index) uses the collection's current order, not the key. After
                ' Remove_740_152Row takes out the row at position 1 of three, the row that was at
                ' position 2 moves to 1.
                Return CType(Me.Rows(index), _740_152Row)
            End Get
        End Property
        ''' <summary>
        ''' MyBase.Clone copies the schema into a new table of the same runtime type, so the CType
        ''' succeeds. No rows are copied.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' cln is declared as _740_152DataTable so that InitVars, a member of this class, can
            ' be called on it on the next line.
            Dim cln As _740_152DataTable = CType(MyBase.Clone, _740_152DataTable)
            ' InitVars runs on the copy before it is returned, so its column fields are set up
            ' before a caller or a new row reads them through the accessors above.
            cln.InitVars()
            ' The copy shares no rows with this table. A row belongs to a single table, so
            ' Rows.Add of a row from Me into cln throws. Copying rows across needs cln.ImportRow.
            Return cln
        End Function
        ''' <summary>
        ''' The new row is detached and belongs to this table's schema. It holds column defaults
        ''' until its properties are set. It only joins Rows through Add_740_152Row.
        ''' </summary>
        Public Function New_740_152Row() As _740_152Row
            ' Each call builds a separate row object, and Count does not change. A row that is
            ' never passed to Add_740_152Row is simply dropped, and the table keeps no trace of
            ' it.
            Return CType(Me.NewRow, _740_152Row)
        End Function
        ''' <summary>
        ''' This takes the row out of Rows at once instead of marking it Deleted. No deletion is
        ''' left for a later update to send. The row must belong to this table, or Remove throws.
        ''' </summary>
        Public Sub Remove_740_152Row(ByVal row As _740_152Row)
            ' After Remove the row is detached. It still holds its reference to this table, but it
            ' has no data, so reading any of its properties throws RowNotInTableException.
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' The row must come from New_740_152Row on this same table and must not already be in a
        ''' table. Otherwise Add throws. A duplicate primary key or another constraint violation
        ''' also throws here, and the row is not added.
        ''' </summary>
        Public Sub Add_740_152Row(ByVal row As _740_152Row)
            ' Rows.Add appends at the end and puts the row in the Added state. On a table with 3
            ' rows, the new row becomes Item(3), and Count becomes 4.
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' This enumerates Rows directly, so Deleted rows appear too. Each item is a _740_152Row,
        ''' the only row type NewRowFromBuilder creates.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Items come back typed as Object. A For Each loop whose variable is declared As
            ' _740_152Row converts each one, and callers that must skip Deleted rows have to test
            ' RowState themselves.
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' ADO.NET calls this for every row the table creates, including NewRow and loaded rows.
        ''' Because of it, every cast to _740_152Row in this file holds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder goes straight to the row constructor. Any setup a new row needs, such as
            ' caching its table, has to happen in that constructor.
            Return New _740_152Row(builder)
        End Function
        ''' <summary>
        ''' DataTable uses this type when it builds typed row arrays. It has to match the class that
        ''' NewRowFromBuilder returns.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            ' GetType(_740_152Row) and the New _740_152Row in NewRowFromBuilder name the same
            ' class. Changing one without the other would make typed row arrays disagree with the
            ' actual rows.
            Return GetType(_740_152Row)
        End Function
        ''' <summary>
        ''' Rows.Find needs a primary key on the table. Without one it throws
        ''' MissingPrimaryKeyException. The four values must follow the order of the key columns:
        ''' ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc. Their count must equal the number of
        ''' key columns, or Find throws ArgumentException. The result is Nothing when no row
        ''' matches. Sys_NumArc arrives as a String and Find converts it to the key column's type,
        ''' so text that cannot be converted throws.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_152Row
            ' Example: FindByKey("A", "B", "C", "1") builds the array {"A", "B", "C", "1"} in key
            ' order. If no row holds those four values, Find returns Nothing and CType passes
            ' Nothing through without throwing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_152Row)
        End Function
    End Class
    <Global.System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class _740_152Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' This is Friend because rows are only meant to be created by the table, through
        ''' NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor ties the row to its table through the builder, and the next
            ' statement depends on that. dt740_152 is assigned only here, so the row keeps using
            ' the columns of the table that created it.
            MyBase.New(rb)
            ' The cast holds because only _740_152DataTable.NewRowFromBuilder calls this
            ' constructor.
            Me.dt740_152 = CType(Me.Table, _740_152DataTable)
        End Sub
        ''' <summary>
        ''' The class is marked DebuggerStepThrough, so stepping into FLAG or any other property of
        ''' this row passes over its body.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The column is fetched from the cached table on every call rather than stored in
                ' the row, so it always comes from whatever dcFLAG holds on that table at the
                ' time.
                Dim col As Global.System.Data.DataColumn = dt740_152.FLAGColumn
                ' Reading Item on a row in the Deleted state throws
                ' DeletedRowInaccessibleException. Every property of this row shares that
                ' behaviour.
                Dim val As Object = Me.Item(col)
                ' returnValue is taken from the helper before any write-back. The caller gets the
                ' helper's result whether or not the stored value is then replaced.
                Dim returnValue As String = GetFieldString(val, col.ColumnName)
                ' The getter writes the value back into the column only when the helper changed
                ' it. A plain read is therefore not an assignment and raises no ColumnChanging or
                ' ColumnChanged events. The same pattern repeats in every getter below.
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                ' If the write-back above throws, for example because the column is ReadOnly and
                ' the helper changed val, the read fails and returnValue is never returned.
                Return returnValue
            End Get
            Set(ByVal value As String)
                Dim col As Global.System.Data.DataColumn = dt740_152.FLAGColumn
                ' The current value is fetched before SetField so that SetField receives both the
                ' old value and the new one. The result is then written back as a single
                ' assignment to the column.
                Dim val As Object = Me.Item(col)
                ' The next line stores whatever SetField leaves in val. If SetField leaves val as
                ' it was, the column is simply reassigned its current value.
                SetField(val, value, col.ColumnName)
                ' This assignment goes through the DataRow indexer. The column's type, ReadOnly
                ' flag and constraints apply here, and a failure throws without changing the row.
                Me.Item(col) = val
            End Set
        End Property
        ''' <summary>
        ''' DatVar follows the FLAG pattern exactly, with only the column accessor changed. A fix to
        ''' that pattern has to be repeated in every property of this row.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.DatVarColumn
                Dim val As Object = Me.Item(col)
                Dim returnValue As String = GetFieldString(val, col.ColumnName)
                ' Object.Equals treats DBNull.Value as equal to itself. A column holding DBNull
                ' that still holds DBNull after GetFieldString is therefore not written. A stored
                ' "X" that the helper leaves as "X" is not written either.
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                Return returnValue
            End Get
            Set(ByVal value As String)
                Dim col As Global.System.Data.DataColumn = dt740_152.DatVarColumn
                Dim val As Object = Me.Item(col)
                SetField(val, value, col.ColumnName)
                ' The setter writes even when value equals the stored one. ColumnChanging and
                ' ColumnChanged therefore fire on every set, unlike the getter, whose write-back
                ' is guarded.
                Me.Item(col) = val
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.OraVarColumn
                Dim val As Object = Me.Item(col)
                Dim returnValue As String = GetFieldString(val, col.ColumnName)
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                ' The returned String comes from GetFieldString. A caller testing for a missing
                ' value should compare against what that helper returns, not against DBNull.
                Return returnValue
            End Get
            Set(ByVal value As String)
                Dim col As Global.System.Data.DataColumn = dt740_152.OraVarColumn
                Dim val As Object = Me.Item(col)
                SetField(val, value, col.ColumnName)
                Me.Item(col) = val
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.FlagEditColumn
                Dim val As Object = Me.Item(col)
                Dim returnValue As String = GetFieldString(val, col.ColumnName)
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                Return returnValue
            End Get
            Set(ByVal value As String)
                Dim col As Global.System.Data.DataColumn = dt740_152.FlagEditColumn
                Dim val As Object = Me.Item(col)
                SetField(val, value, col.ColumnName)
                ' Like FLAG, the write goes through the DataRow indexer. On a row being edited
                ' with BeginEdit, the value stays proposed until EndEdit.
                Me.Item(col) = val
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are three of the four values that FindByKey
        ''' searches on. Changing them on a row that is already in the table changes which key finds
        ''' that row.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.ChiavePadreColumn
                Dim val As Object = Me.Item(col)
                Dim returnValue As String = GetFieldString(val, col.ColumnName)
                ' A write-back here changes a key column just as a set does. If GetFieldString
                ' altered val, a plain read of ChiavePadre changes the values FindByKey must use
                ' to find this row.
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                Return returnValue
            End Get
            Set(ByVal value As String)
                Dim col As Global.System.Data.DataColumn = dt740_152.ChiavePadreColumn
                Dim val As Object = Me.Item(col)
                SetField(val, value, col.ColumnName)
                ' When the table has the primary key that FindByKey depends on, an assignment that
                ' makes this row's four key values equal to another row's throws
                ' ConstraintException, and ChiavePadre keeps its old value.
                Me.Item(col) = val
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.ChiaveCustomColumn
                Dim val As Object = Me.Item(col)
                Dim returnValue As String = GetFieldString(val, col.ColumnName)
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                Return returnValue
            End Get
            Set(ByVal value As String)
                Dim col As Global.System.Data.DataColumn = dt740_152.ChiaveCustomColumn
                Dim val As Object = Me.Item(col)
                SetField(val, value, col.ColumnName)
                ' The same key rule applies to ChiaveCustom. A rejected duplicate leaves the row
                ' unchanged, and the exception reaches the caller of the setter.
                Me.Item(col) = val
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.ChiaveMovColumn
                Dim val As Object = Me.Item(col)
                Dim returnValue As String = GetFieldString(val, col.ColumnName)
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                Return returnValue
            End Get
            Set(ByVal value As String)
                Dim col As Global.System.Data.DataColumn = dt740_152.ChiaveMovColumn
                Dim val As Object = Me.Item(col)
                SetField(val, value, col.ColumnName)
                ' ChiaveMov is the third key value. Changing it on a row in the table moves that
                ' row to a different FindByKey result straight away, with no AcceptChanges needed.
                Me.Item(col) = val
            End Set
        End Property
        Public Property Provenienza() As Short
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.ProvenienzaColumn
                Dim val As Object = Me.Item(col)
                ' GetFieldShort turns the stored value into a Short for callers. The setter passes
                ' the Short back through SetField, so both directions go through the base class
                ' helpers and not through direct casts.
                Dim returnValue As Short = GetFieldShort(val, col.ColumnName)
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                ' The Short returned comes from GetFieldShort, while the column itself may hold
                ' DBNull or another type. Only the write-back above can change the stored value.
                Return returnValue
            End Get
            Set(ByVal value As Short)
                Dim col As Global.System.Data.DataColumn = dt740_152.ProvenienzaColumn
                Dim val As Object = Me.Item(col)
                SetField(val, value, col.ColumnName)
                ' Provenienza has no allowed-values test, unlike Calc_Ivs and Categ. Any Short
                ' from -32768 to 32767 is passed to SetField.
                Me.Item(col) = val
            End Set
        End Property
        Public Property Calc_Ivs() As Short
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.Calc_IvsColumn
                Dim val As Object = Me.Item(col)
                ' The getter does no range check. A stored 5, for example one loaded from the
                ' database, is returned as 5 even though the setter would refuse it.
                Dim returnValue As Short = GetFieldShort(val, col.ColumnName)
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                Return returnValue
            End Get
            Set(ByVal value As Short)
                ' The test is a substring search on the text of the value, not a list lookup. It
                ' accepts exactly 0, 1 and 2. For example, 2 gives "2", which is found. 12 gives
                ' "12", which does not occur in "0|1|2". -1 gives "-1", which is not found either.
                ' A new code with two or more digits, or a negative code, would need a different
                ' test, since a substring search could match across the separators.
                If Not "0|1|2".Contains(value.ToString()) Then
                    ' A rejected value only shows a modal message box. Nothing is thrown, the
                    ' column keeps its previous value, and the caller gets no signal that the
                    ' assignment did not happen.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Ivs della tabella 740_152", _
                              value.ToString()))
                Else

                    ' The column is only read and written on the accepted branch, so a rejected
                    ' value neither touches the row nor raises column-change events.
                    Dim col As Global.System.Data.DataColumn = dt740_152.Calc_IvsColumn
                    Dim val As Object = Me.Item(col)
                    SetField(val, value, col.ColumnName)
                    ' On this branch the write is the same as in Provenienza. If it throws, the
                    ' exception reaches the caller, unlike a rejected value, which only shows a
                    ' message.
                    Me.Item(col) = val
                End If
            End Set
        End Property
        Public Property Categ() As Short
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.CategColumn
                Dim val As Object = Me.Item(col)
                ' As with Calc_Ivs, reading Categ applies no 0 to 6 test. Only assignments through
                ' the property are checked.
                Dim returnValue As Short = GetFieldShort(val, col.ColumnName)
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                Return returnValue
            End Get
            Set(ByVal value As Short)
                ' This is the same substring test as for Calc_Ivs. Here the accepted values are
                ' the single digits 0 through 6. For example, 6 gives "6", which is found. 7 and
                ' 10 are not found, because "7" is absent and "10" does not occur in
                ' "0|1|2|3|4|5|6".
                If Not "0|1|2|3|4|5|6".Contains(value.ToString()) Then
                    ' As with Calc_Ivs, an out-of-range value shows a modal message and leaves
                    ' Categ unchanged, with no exception for the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Categ della tabella 740_152", _
                              value.ToString()))
                Else

                    ' On the accepted branch the value goes through SetField and the DataRow
                    ' indexer, just like the unchecked properties.
                    Dim col As Global.System.Data.DataColumn = dt740_152.CategColumn
                    Dim val As Object = Me.Item(col)
                    SetField(val, value, col.ColumnName)
                    ' On this branch a ReadOnly column or a constraint violation throws to the
                    ' caller, so the two failure paths behave differently: one shows a message,
                    ' the other raises an exception.
                    Me.Item(col) = val
                End If
            End Set
        End Property
        Public Property TitoNonAtti() As String
            Get
                Dim col As Global.System.Data.DataColumn = dt740_152.TitoNonAttiColumn
                Dim val As Object = Me.Item(col)
                Dim returnValue As String = GetFieldString(val, col.ColumnName)
                If Not Object.Equals(Me.Item(col), val) Then Me.Item(col) = val
                ' TitoNonAtti returns GetFieldString's result for TitoNonAttiColumn only.
                ' TitoNonAtti_RMColumn is a separate column that this property never reads.
                Return returnValue
            End Get
            Set(ByVal value As String)
                Dim col As Global.System.Data.DataColumn = dt740_152.TitoNonAttiColumn
                Dim val As Object = Me.Item(col)
                SetField(val, value, col.ColumnName)
                ' As in every setter of this row, the assignment runs even when the text is
                ' unchanged, so column-change events fire on each set of TitoNonAtti.
                Me.Item(col) = val
            End Set
        End Property
    End Class
End Class

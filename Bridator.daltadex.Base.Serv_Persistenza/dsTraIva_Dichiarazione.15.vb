' Exposes the columns of the _IVA_088 table in the typed dataset dsTraIva_Dichiarazione as
' read-only DataColumn properties, and supplies the typed row plumbing: row creation, lookup by a
' three-part key, enumeration and cloning. Each column getter returns a column object held in a
' field, so a caller can index a row with the column itself instead of a name string.
' NewRowFromBuilder and GetRowType make every row this table creates an _IVA_088Row, which is what
' lets Item, FindByKey and New_IVA_088Row cast without checking. The row constructor then stores
' its owning table, so row code can reach these column getters. Rows made with New_IVA_088Row stay
' detached until Add_IVA_088Row, and Clone calls InitVars on the copy before returning it.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each ...Column getter in this table returns a field instead of searching Columns by
        ''' name, so a repeated read costs one field access and always gives back the same
        ''' DataColumn instance for this table. A clone gets its own instances through InitVars, and
        ''' the two sets must not be mixed.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro03NoColumn() As DataColumn
            Get
                Return dcChkLst_Altro03No
            End Get
        End Property
        ''' <summary>
        ''' The Cod, Dex, Yes and No getters of each numbered Altro group follow one layout. Passing
        ''' one of these columns to row(column) reads the value without a name lookup. A column
        ''' taken from a different table, including a clone of this one, makes the row indexer throw
        ''' ArgumentException.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro04CodColumn() As DataColumn
            Get
                Return dcChkLst_Altro04Cod
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro04DexColumn() As DataColumn
            Get
                Return dcChkLst_Altro04Dex
            End Get
        End Property
        ''' <summary>
        ''' Yes and No are two separate columns, not one flag. These getters enforce no relation
        ''' between them, so a row may hold both set, both clear, or only one set, and code that
        ''' reads the pair has to decide what each of the four combinations means.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro04YesColumn() As DataColumn
            Get
                Return dcChkLst_Altro04Yes
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro04NoColumn() As DataColumn
            Get
                Return dcChkLst_Altro04No
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro05CodColumn() As DataColumn
            Get
                Return dcChkLst_Altro05Cod
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro05DexColumn() As DataColumn
            Get
                Return dcChkLst_Altro05Dex
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro05YesColumn() As DataColumn
            Get
                Return dcChkLst_Altro05Yes
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro05NoColumn() As DataColumn
            Get
                Return dcChkLst_Altro05No
            End Get
        End Property
        ''' <summary>
        ''' row.IsNull(ChkLst_Altro06CodColumn) tests for DBNull through the column object. Check it
        ''' before converting the value, because converting a DBNull field to a typed variable
        ''' throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro06CodColumn() As DataColumn
            Get
                Return dcChkLst_Altro06Cod
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro06DexColumn() As DataColumn
            Get
                Return dcChkLst_Altro06Dex
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro06YesColumn() As DataColumn
            Get
                Return dcChkLst_Altro06Yes
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro06NoColumn() As DataColumn
            Get
                Return dcChkLst_Altro06No
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro07CodColumn() As DataColumn
            Get
                Return dcChkLst_Altro07Cod
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro07DexColumn() As DataColumn
            Get
                Return dcChkLst_Altro07Dex
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro07YesColumn() As DataColumn
            Get
                Return dcChkLst_Altro07Yes
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro07NoColumn() As DataColumn
            Get
                Return dcChkLst_Altro07No
            End Get
        End Property
        ''' <summary>
        ''' Because the getter hands out the table's live DataColumn, its schema can be read here:
        ''' DataType, AllowDBNull, MaxLength and DefaultValue describe what the column accepts.
        ''' Assigning to those properties changes the table for every other user of it, not just for
        ''' the caller.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro08CodColumn() As DataColumn
            Get
                Return dcChkLst_Altro08Cod
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro08DexColumn() As DataColumn
            Get
                Return dcChkLst_Altro08Dex
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro08YesColumn() As DataColumn
            Get
                Return dcChkLst_Altro08Yes
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro08NoColumn() As DataColumn
            Get
                Return dcChkLst_Altro08No
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro09CodColumn() As DataColumn
            Get
                Return dcChkLst_Altro09Cod
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro09DexColumn() As DataColumn
            Get
                Return dcChkLst_Altro09Dex
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro09YesColumn() As DataColumn
            Get
                Return dcChkLst_Altro09Yes
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro09NoColumn() As DataColumn
            Get
                Return dcChkLst_Altro09No
            End Get
        End Property
        ''' <summary>
        ''' The Altro10 group repeats the same four-column Cod, Dex, Yes, No pattern as the groups
        ''' above it. Code that walks the groups by number has to build each property name or column
        ''' reference from the two-digit suffix, as written here.
        ''' </summary>
        Public ReadOnly Property ChkLst_Altro10CodColumn() As DataColumn
            Get
                Return dcChkLst_Altro10Cod
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro10DexColumn() As DataColumn
            Get
                Return dcChkLst_Altro10Dex
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro10YesColumn() As DataColumn
            Get
                Return dcChkLst_Altro10Yes
            End Get
        End Property
        Public ReadOnly Property ChkLst_Altro10NoColumn() As DataColumn
            Get
                Return dcChkLst_Altro10No
            End Get
        End Property
        ''' <summary>
        ''' The Dat... and Ora... getters come in pairs throughout the table (VarF24, VarForn, Ctrl,
        ''' VarPerd, VarISA, VarArch and others). Each pair is two independent columns, and nothing
        ''' in these getters keeps them in step when only one of the two is written.
        ''' </summary>
        Public ReadOnly Property DatVarF24Column() As DataColumn
            Get
                Return dcDatVarF24
            End Get
        End Property
        Public ReadOnly Property OraVarF24Column() As DataColumn
            Get
                Return dcOraVarF24
            End Get
        End Property
        ''' <summary>
        ''' row(IvaMiniColumn, DataRowVersion.Original) reads the value as last accepted. Comparing
        ''' it with the Current version shows whether an edit touched this column. A newly added row
        ''' has no Original version, so that read throws VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property IvaMiniColumn() As DataColumn
            Get
                Return dcIvaMini
            End Get
        End Property
        Public ReadOnly Property AnnotazioniColumn() As DataColumn
            Get
                Return dcAnnotazioni
            End Get
        End Property
        ''' <summary>
        ''' Var_DataF24 and Var_OraF24 are columns distinct from DatVarF24 and OraVarF24 above. Each
        ''' getter returns its own field, so the two pairs can hold different values in the same
        ''' row.
        ''' </summary>
        Public ReadOnly Property Var_DataF24Column() As DataColumn
            Get
                Return dcVar_DataF24
            End Get
        End Property
        Public ReadOnly Property Var_OraF24Column() As DataColumn
            Get
                Return dcVar_OraF24
            End Get
        End Property
        ''' <summary>
        ''' In a ColumnChanged handler, comparing e.Column with one of these properties using Is
        ''' identifies which ChkLstA column changed. This works by object identity, so no string
        ''' comparison of ColumnName is needed.
        ''' </summary>
        Public ReadOnly Property ChkLstA_CodAttYesColumn() As DataColumn
            Get
                Return dcChkLstA_CodAttYes
            End Get
        End Property
        Public ReadOnly Property ChkLstA_CodAttNoColumn() As DataColumn
            Get
                Return dcChkLstA_CodAttNo
            End Get
        End Property
        Public ReadOnly Property ChkLstA_AliMediaYesColumn() As DataColumn
            Get
                Return dcChkLstA_AliMediaYes
            End Get
        End Property
        Public ReadOnly Property ChkLstA_AliMediaNoColumn() As DataColumn
            Get
                Return dcChkLstA_AliMediaNo
            End Get
        End Property
        Public ReadOnly Property ChkLstA_OpNoImpYesColumn() As DataColumn
            Get
                Return dcChkLstA_OpNoImpYes
            End Get
        End Property
        Public ReadOnly Property ChkLstA_OpNoImpNoColumn() As DataColumn
            Get
                Return dcChkLstA_OpNoImpNo
            End Get
        End Property
        ''' <summary>
        ''' The ChkLstA pairs from CodAtt to CredIva all follow the Yes/No layout. As with the Altro
        ''' pairs, either column of a pair can change on its own, so a handler that watches one
        ''' member of a pair does not see changes to its partner.
        ''' </summary>
        Public ReadOnly Property ChkLstA_OpAcqYesColumn() As DataColumn
            Get
                Return dcChkLstA_OpAcqYes
            End Get
        End Property
        Public ReadOnly Property ChkLstA_OpAcqNoColumn() As DataColumn
            Get
                Return dcChkLstA_OpAcqNo
            End Get
        End Property
        Public ReadOnly Property ChkLstA_OpNoSoggYesColumn() As DataColumn
            Get
                Return dcChkLstA_OpNoSoggYes
            End Get
        End Property
        Public ReadOnly Property ChkLstA_OpNoSoggNoColumn() As DataColumn
            Get
                Return dcChkLstA_OpNoSoggNo
            End Get
        End Property
        Public ReadOnly Property ChkLstA_ProdAgricYesColumn() As DataColumn
            Get
                Return dcChkLstA_ProdAgricYes
            End Get
        End Property
        Public ReadOnly Property ChkLstA_ProdAgricNoColumn() As DataColumn
            Get
                Return dcChkLstA_ProdAgricNo
            End Get
        End Property
        Public ReadOnly Property ChkLstA_CredIvaYesColumn() As DataColumn
            Get
                Return dcChkLstA_CredIvaYes
            End Get
        End Property
        Public ReadOnly Property ChkLstA_CredIvaNoColumn() As DataColumn
            Get
                Return dcChkLstA_CredIvaNo
            End Get
        End Property
        ''' <summary>
        ''' These two properties are spelled SoleFattureYe and SoleFattureNo, and later
        ''' ImpCorrettiY/ImpCorrettiN and IvaCorrispYe/IvaCorrispNo also break the ...Yes/...No
        ''' spelling of their neighbours. Code that refers to them must use these names exactly as
        ''' written.
        ''' </summary>
        Public ReadOnly Property ChkLst_SoleFattureYeColumn() As DataColumn
            Get
                Return dcChkLst_SoleFattureYe
            End Get
        End Property
        Public ReadOnly Property ChkLst_SoleFattureNoColumn() As DataColumn
            Get
                Return dcChkLst_SoleFattureNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_EsportYesColumn() As DataColumn
            Get
                Return dcChkLstB_EsportYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_EsportNoColumn() As DataColumn
            Get
                Return dcChkLstB_EsportNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_SocOpYesColumn() As DataColumn
            Get
                Return dcChkLstB_SocOpYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_SocOpNoColumn() As DataColumn
            Get
                Return dcChkLstB_SocOpNo
            End Get
        End Property
        ''' <summary>
        ''' ChkLstB_IvaDov is a single column with no Yes/No partner, unlike the ChkLstB pairs
        ''' around it. Code that loops over the ChkLstB group as pairs has to treat this one
        ''' separately.
        ''' </summary>
        Public ReadOnly Property ChkLstB_IvaDovColumn() As DataColumn
            Get
                Return dcChkLstB_IvaDov
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ContabYesColumn() As DataColumn
            Get
                Return dcChkLstB_ContabYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ContabNoColumn() As DataColumn
            Get
                Return dcChkLstB_ContabNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_RegistriYesColumn() As DataColumn
            Get
                Return dcChkLstB_RegistriYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_RegistriNoColumn() As DataColumn
            Get
                Return dcChkLstB_RegistriNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_DefinitYesColumn() As DataColumn
            Get
                Return dcChkLstB_DefinitYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_DefinitNoColumn() As DataColumn
            Get
                Return dcChkLstB_DefinitNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_LiquidYesColumn() As DataColumn
            Get
                Return dcChkLstB_LiquidYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_LiquidNoColumn() As DataColumn
            Get
                Return dcChkLstB_LiquidNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_LiqDebYesColumn() As DataColumn
            Get
                Return dcChkLstB_LiqDebYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_LiqDebNoColumn() As DataColumn
            Get
                Return dcChkLstB_LiqDebNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_OrizzYesColumn() As DataColumn
            Get
                Return dcChkLstB_OrizzYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_OrizzNoColumn() As DataColumn
            Get
                Return dcChkLstB_OrizzNo
            End Get
        End Property
        ''' <summary>
        ''' DataView RowFilter and Sort take column names as text. Building them from
        ''' ImponVEYesColumn.ColumnName, rather than retyping the name, keeps the filter tied to the
        ''' actual column if its name differs from the property name.
        ''' </summary>
        Public ReadOnly Property ChkLstB_ImponVEYesColumn() As DataColumn
            Get
                Return dcChkLstB_ImponVEYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ImponVENoColumn() As DataColumn
            Get
                Return dcChkLstB_ImponVENo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ImpCorrettiYColumn() As DataColumn
            Get
                Return dcChkLstB_ImpCorrettiY
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ImpCorrettiNColumn() As DataColumn
            Get
                Return dcChkLstB_ImpCorrettiN
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ImponVFYesColumn() As DataColumn
            Get
                Return dcChkLstB_ImponVFYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ImponVFNoColumn() As DataColumn
            Get
                Return dcChkLstB_ImponVFNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_IvaCorrispYeColumn() As DataColumn
            Get
                Return dcChkLstB_IvaCorrispYe
            End Get
        End Property
        Public ReadOnly Property ChkLstB_IvaCorrispNoColumn() As DataColumn
            Get
                Return dcChkLstB_IvaCorrispNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_RegimiYesColumn() As DataColumn
            Get
                Return dcChkLstB_RegimiYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_RegimiNoColumn() As DataColumn
            Get
                Return dcChkLstB_RegimiNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ImponVHYesColumn() As DataColumn
            Get
                Return dcChkLstB_ImponVHYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ImponVHNoColumn() As DataColumn
            Get
                Return dcChkLstB_ImponVHNo
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ImponVLYesColumn() As DataColumn
            Get
                Return dcChkLstB_ImponVLYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_ImponVLNoColumn() As DataColumn
            Get
                Return dcChkLstB_ImponVLNo
            End Get
        End Property
        ''' <summary>
        ''' VistoConf is the last of the ChkLstB Yes/No pairs. FlagEsoneroVistoConf and
        ''' EsoneroVistoConf further down are separate columns with their own getters, and this
        ''' getter does not link to them.
        ''' </summary>
        Public ReadOnly Property ChkLstB_VistoConfYesColumn() As DataColumn
            Get
                Return dcChkLstB_VistoConfYes
            End Get
        End Property
        Public ReadOnly Property ChkLstB_VistoConfNoColumn() As DataColumn
            Get
                Return dcChkLstB_VistoConfNo
            End Get
        End Property
        ''' <summary>
        ''' DatChkList and SitPart are single columns, not pairs. Each getter returns one field like
        ''' the others, so a reference obtained once stays valid for the lifetime of this table.
        ''' </summary>
        Public ReadOnly Property DatChkListColumn() As DataColumn
            Get
                Return dcDatChkList
            End Get
        End Property
        Public ReadOnly Property SitPartColumn() As DataColumn
            Get
                Return dcSitPart
            End Get
        End Property
        ''' <summary>
        ''' TrasfDaF24Avvenuto and NoTrasfDaF24 are two independent columns. Like the Yes/No pairs,
        ''' both can be set or cleared in the same row, because nothing here makes one the opposite
        ''' of the other.
        ''' </summary>
        Public ReadOnly Property TrasfDaF24AvvenutoColumn() As DataColumn
            Get
                Return dcTrasfDaF24Avvenuto
            End Get
        End Property
        Public ReadOnly Property NoTrasfDaF24Column() As DataColumn
            Get
                Return dcNoTrasfDaF24
            End Get
        End Property
        ''' <summary>
        ''' The Stp getters cover StpA, StpA_S3A, StpC to StpF, StpF_S1, StpF_S2, StpF_S6, StpH,
        ''' StpJ, StpK, StpL, StpO, StpS, StpV, StpW, StpComp, StpT and StpP. StpQ sits lower down
        ''' with the other Q columns.
        ''' </summary>
        Public ReadOnly Property StpAColumn() As DataColumn
            Get
                Return dcStpA
            End Get
        End Property
        Public ReadOnly Property StpA_S3AColumn() As DataColumn
            Get
                Return dcStpA_S3A
            End Get
        End Property
        Public ReadOnly Property StpCColumn() As DataColumn
            Get
                Return dcStpC
            End Get
        End Property
        Public ReadOnly Property StpDColumn() As DataColumn
            Get
                Return dcStpD
            End Get
        End Property
        Public ReadOnly Property StpEColumn() As DataColumn
            Get
                Return dcStpE
            End Get
        End Property
        Public ReadOnly Property StpFColumn() As DataColumn
            Get
                Return dcStpF
            End Get
        End Property
        ''' <summary>
        ''' The sub-suffixed getters (StpF_S1, StpF_S2, StpF_S6) are separate columns from StpF. A
        ''' row can carry a value in StpF and different values in each suffixed column.
        ''' </summary>
        Public ReadOnly Property StpF_S1Column() As DataColumn
            Get
                Return dcStpF_S1
            End Get
        End Property
        Public ReadOnly Property StpF_S2Column() As DataColumn
            Get
                Return dcStpF_S2
            End Get
        End Property
        Public ReadOnly Property StpF_S6Column() As DataColumn
            Get
                Return dcStpF_S6
            End Get
        End Property
        Public ReadOnly Property StpHColumn() As DataColumn
            Get
                Return dcStpH
            End Get
        End Property
        Public ReadOnly Property StpJColumn() As DataColumn
            Get
                Return dcStpJ
            End Get
        End Property
        Public ReadOnly Property StpKColumn() As DataColumn
            Get
                Return dcStpK
            End Get
        End Property
        Public ReadOnly Property StpLColumn() As DataColumn
            Get
                Return dcStpL
            End Get
        End Property
        Public ReadOnly Property StpOColumn() As DataColumn
            Get
                Return dcStpO
            End Get
        End Property
        Public ReadOnly Property StpSColumn() As DataColumn
            Get
                Return dcStpS
            End Get
        End Property
        Public ReadOnly Property StpVColumn() As DataColumn
            Get
                Return dcStpV
            End Get
        End Property
        Public ReadOnly Property StpWColumn() As DataColumn
            Get
                Return dcStpW
            End Get
        End Property
        ''' <summary>
        ''' StpComp breaks the single-letter suffix pattern of the Stp series. Code that builds
        ''' these column references from a letter list has to add Comp explicitly.
        ''' </summary>
        Public ReadOnly Property StpCompColumn() As DataColumn
            Get
                Return dcStpComp
            End Get
        End Property
        Public ReadOnly Property StpTColumn() As DataColumn
            Get
                Return dcStpT
            End Get
        End Property
        Public ReadOnly Property StpPColumn() As DataColumn
            Get
                Return dcStpP
            End Get
        End Property
        ''' <summary>
        ''' DatVarForn and OraVarForn form another Dat/Ora pair. DatCtrl, OraCtrl and SiglaOpCtrl
        ''' then form a triple, a shape repeated by Data_Sta, Ora_Sta and SiglaOp_Sta and by the
        ''' Arch and Arch26PR columns further down.
        ''' </summary>
        Public ReadOnly Property DatVarFornColumn() As DataColumn
            Get
                Return dcDatVarForn
            End Get
        End Property
        Public ReadOnly Property OraVarFornColumn() As DataColumn
            Get
                Return dcOraVarForn
            End Get
        End Property
        Public ReadOnly Property DatCtrlColumn() As DataColumn
            Get
                Return dcDatCtrl
            End Get
        End Property
        Public ReadOnly Property OraCtrlColumn() As DataColumn
            Get
                Return dcOraCtrl
            End Get
        End Property
        Public ReadOnly Property SiglaOpCtrlColumn() As DataColumn
            Get
                Return dcSiglaOpCtrl
            End Get
        End Property
        Public ReadOnly Property Data_StaColumn() As DataColumn
            Get
                Return dcData_Sta
            End Get
        End Property
        Public ReadOnly Property Ora_StaColumn() As DataColumn
            Get
                Return dcOra_Sta
            End Get
        End Property
        Public ReadOnly Property SiglaOp_StaColumn() As DataColumn
            Get
                Return dcSiglaOp_Sta
            End Get
        End Property
        ''' <summary>
        ''' SiglaOp_Sca has no Data_ or Ora_ column of its own among these getters, unlike
        ''' SiglaOp_Sta just above it.
        ''' </summary>
        Public ReadOnly Property SiglaOp_ScaColumn() As DataColumn
            Get
                Return dcSiglaOp_Sca
            End Get
        End Property
        Public ReadOnly Property Messaggi26Column() As DataColumn
            Get
                Return dcMessaggi26
            End Get
        End Property
        ''' <summary>
        ''' DatVarRicTrasfYes and OraVarRicTrasfYes are a Dat/Ora pair whose names end in Yes.
        ''' Despite the suffix, they have no matching No columns in this class.
        ''' </summary>
        Public ReadOnly Property DatVarRicTrasfYesColumn() As DataColumn
            Get
                Return dcDatVarRicTrasfYes
            End Get
        End Property
        Public ReadOnly Property OraVarRicTrasfYesColumn() As DataColumn
            Get
                Return dcOraVarRicTrasfYes
            End Get
        End Property
        ''' <summary>
        ''' The C_Old getters use the same suffixes as the Stp series: A, A_S3A, C, D, E, F, F_S1,
        ''' F_S2, F_S6, H, J, K, L, O, S, V, W, Comp and T here, then N, M, G, Q and P later. N, M
        ''' and G have no Stp counterpart in this class.
        ''' </summary>
        Public ReadOnly Property C_OldAColumn() As DataColumn
            Get
                Return dcC_OldA
            End Get
        End Property
        Public ReadOnly Property C_OldA_S3AColumn() As DataColumn
            Get
                Return dcC_OldA_S3A
            End Get
        End Property
        Public ReadOnly Property C_OldCColumn() As DataColumn
            Get
                Return dcC_OldC
            End Get
        End Property
        Public ReadOnly Property C_OldDColumn() As DataColumn
            Get
                Return dcC_OldD
            End Get
        End Property
        Public ReadOnly Property C_OldEColumn() As DataColumn
            Get
                Return dcC_OldE
            End Get
        End Property
        Public ReadOnly Property C_OldFColumn() As DataColumn
            Get
                Return dcC_OldF
            End Get
        End Property
        Public ReadOnly Property C_OldF_S1Column() As DataColumn
            Get
                Return dcC_OldF_S1
            End Get
        End Property
        Public ReadOnly Property C_OldF_S2Column() As DataColumn
            Get
                Return dcC_OldF_S2
            End Get
        End Property
        Public ReadOnly Property C_OldF_S6Column() As DataColumn
            Get
                Return dcC_OldF_S6
            End Get
        End Property
        Public ReadOnly Property C_OldHColumn() As DataColumn
            Get
                Return dcC_OldH
            End Get
        End Property
        Public ReadOnly Property C_OldJColumn() As DataColumn
            Get
                Return dcC_OldJ
            End Get
        End Property
        Public ReadOnly Property C_OldKColumn() As DataColumn
            Get
                Return dcC_OldK
            End Get
        End Property
        Public ReadOnly Property C_OldLColumn() As DataColumn
            Get
                Return dcC_OldL
            End Get
        End Property
        Public ReadOnly Property C_OldOColumn() As DataColumn
            Get
                Return dcC_OldO
            End Get
        End Property
        Public ReadOnly Property C_OldSColumn() As DataColumn
            Get
                Return dcC_OldS
            End Get
        End Property
        Public ReadOnly Property C_OldVColumn() As DataColumn
            Get
                Return dcC_OldV
            End Get
        End Property
        Public ReadOnly Property C_OldWColumn() As DataColumn
            Get
                Return dcC_OldW
            End Get
        End Property
        Public ReadOnly Property C_OldCompColumn() As DataColumn
            Get
                Return dcC_OldComp
            End Get
        End Property
        Public ReadOnly Property C_OldTColumn() As DataColumn
            Get
                Return dcC_OldT
            End Get
        End Property
        ''' <summary>
        ''' DatVarRic26PR and OraVarRic26PR precede the Ric26PR group. Unlike the ChkLstA/B pairs,
        ''' that group has three columns: Yes, No and UnNec.
        ''' </summary>
        Public ReadOnly Property DatVarRic26PRColumn() As DataColumn
            Get
                Return dcDatVarRic26PR
            End Get
        End Property
        Public ReadOnly Property OraVarRic26PRColumn() As DataColumn
            Get
                Return dcOraVarRic26PR
            End Get
        End Property
        ''' <summary>
        ''' With Yes, No and UnNec as three separate columns, nothing here ensures that exactly one
        ''' is set. A reader must decide how to treat a row where none or several are set. The same
        ''' holds for the Perd, ImpCaFi, SpecEno and SpecOleo triples.
        ''' </summary>
        Public ReadOnly Property ChkLst_Ric26PRYesColumn() As DataColumn
            Get
                Return dcChkLst_Ric26PRYes
            End Get
        End Property
        Public ReadOnly Property ChkLst_Ric26PRNoColumn() As DataColumn
            Get
                Return dcChkLst_Ric26PRNo
            End Get
        End Property
        Public ReadOnly Property ChkLst_Ric26PRUnNecColumn() As DataColumn
            Get
                Return dcChkLst_Ric26PRUnNec
            End Get
        End Property
        Public ReadOnly Property ChkLst_PerdYesColumn() As DataColumn
            Get
                Return dcChkLst_PerdYes
            End Get
        End Property
        Public ReadOnly Property ChkLst_PerdNoColumn() As DataColumn
            Get
                Return dcChkLst_PerdNo
            End Get
        End Property
        Public ReadOnly Property ChkLst_PerdUnNecColumn() As DataColumn
            Get
                Return dcChkLst_PerdUnNec
            End Get
        End Property
        Public ReadOnly Property DatVarPerdColumn() As DataColumn
            Get
                Return dcDatVarPerd
            End Get
        End Property
        Public ReadOnly Property OraVarPerdColumn() As DataColumn
            Get
                Return dcOraVarPerd
            End Get
        End Property
        ''' <summary>
        ''' TipoCont is a single column. It is followed by the Int group: CodFisInt, CognomeInt,
        ''' NomeInt, FirmaInt and TitoloInt.
        ''' </summary>
        Public ReadOnly Property TipoContColumn() As DataColumn
            Get
                Return dcTipoCont
            End Get
        End Property
        ''' <summary>
        ''' The five Int getters return independent columns. Reading them together from one row
        ''' gives a consistent set only if the row is not edited between the reads, because the
        ''' getters take no snapshot.
        ''' </summary>
        Public ReadOnly Property CodFisIntColumn() As DataColumn
            Get
                Return dcCodFisInt
            End Get
        End Property
        Public ReadOnly Property CognomeIntColumn() As DataColumn
            Get
                Return dcCognomeInt
            End Get
        End Property
        Public ReadOnly Property NomeIntColumn() As DataColumn
            Get
                Return dcNomeInt
            End Get
        End Property
        Public ReadOnly Property FirmaIntColumn() As DataColumn
            Get
                Return dcFirmaInt
            End Get
        End Property
        Public ReadOnly Property TitoloIntColumn() As DataColumn
            Get
                Return dcTitoloInt
            End Get
        End Property
        ''' <summary>
        ''' Calcolo_Altri, DicCompilata and Infedele are single columns with no paired partner among
        ''' these getters.
        ''' </summary>
        Public ReadOnly Property Calcolo_AltriColumn() As DataColumn
            Get
                Return dcCalcolo_Altri
            End Get
        End Property
        Public ReadOnly Property DicCompilataColumn() As DataColumn
            Get
                Return dcDicCompilata
            End Get
        End Property
        Public ReadOnly Property InfedeleColumn() As DataColumn
            Get
                Return dcInfedele
            End Get
        End Property
        ''' <summary>
        ''' StatoMessaggi is the unsuffixed member of a family. The suffixed getters that follow
        ''' (ANA, IMP, VA to VV_VZ, A, D, and later VQ and VP) each return their own column, so
        ''' setting one does not affect the others.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiColumn() As DataColumn
            Get
                Return dcStatoMessaggi
            End Get
        End Property
        ''' <summary>
        ''' Var_DataAntiE and Var_OraAntiE follow the Var_Data/Var_Ora naming of Var_DataF24 and
        ''' Var_OraF24 rather than the DatVar/OraVar naming used elsewhere. References must use the
        ''' spelling shown.
        ''' </summary>
        Public ReadOnly Property Var_DataAntiEColumn() As DataColumn
            Get
                Return dcVar_DataAntiE
            End Get
        End Property
        Public ReadOnly Property Var_OraAntiEColumn() As DataColumn
            Get
                Return dcVar_OraAntiE
            End Get
        End Property
        Public ReadOnly Property C_OldNColumn() As DataColumn
            Get
                Return dcC_OldN
            End Get
        End Property
        Public ReadOnly Property C_OldMColumn() As DataColumn
            Get
                Return dcC_OldM
            End Get
        End Property
        Public ReadOnly Property C_OldGColumn() As DataColumn
            Get
                Return dcC_OldG
            End Get
        End Property
        Public ReadOnly Property C_OldQColumn() As DataColumn
            Get
                Return dcC_OldQ
            End Get
        End Property
        Public ReadOnly Property C_OldPColumn() As DataColumn
            Get
                Return dcC_OldP
            End Get
        End Property
        ''' <summary>
        ''' DatVarVXdaF24 and OraVarVXdaF24 are another independent Dat/Ora pair, separate from
        ''' DatVarF24 and Var_DataF24.
        ''' </summary>
        Public ReadOnly Property DatVarVXdaF24Column() As DataColumn
            Get
                Return dcDatVarVXdaF24
            End Get
        End Property
        Public ReadOnly Property OraVarVXdaF24Column() As DataColumn
            Get
                Return dcOraVarVXdaF24
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiANAColumn() As DataColumn
            Get
                Return dcStatoMessaggiANA
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiIMPColumn() As DataColumn
            Get
                Return dcStatoMessaggiIMP
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVAColumn() As DataColumn
            Get
                Return dcStatoMessaggiVA
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVCColumn() As DataColumn
            Get
                Return dcStatoMessaggiVC
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVDColumn() As DataColumn
            Get
                Return dcStatoMessaggiVD
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVEColumn() As DataColumn
            Get
                Return dcStatoMessaggiVE
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVFColumn() As DataColumn
            Get
                Return dcStatoMessaggiVF
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVGColumn() As DataColumn
            Get
                Return dcStatoMessaggiVG
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVHColumn() As DataColumn
            Get
                Return dcStatoMessaggiVH
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVKColumn() As DataColumn
            Get
                Return dcStatoMessaggiVK
            End Get
        End Property
        ''' <summary>
        ''' StatoMessaggiVL_VX and StatoMessaggiVV_VZ each name a single column, despite the two
        ''' letter groups in their names.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiVL_VXColumn() As DataColumn
            Get
                Return dcStatoMessaggiVL_VX
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVNColumn() As DataColumn
            Get
                Return dcStatoMessaggiVN
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVSColumn() As DataColumn
            Get
                Return dcStatoMessaggiVS
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVTColumn() As DataColumn
            Get
                Return dcStatoMessaggiVT
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVV_VZColumn() As DataColumn
            Get
                Return dcStatoMessaggiVV_VZ
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiAColumn() As DataColumn
            Get
                Return dcStatoMessaggiA
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiDColumn() As DataColumn
            Get
                Return dcStatoMessaggiD
            End Get
        End Property
        ''' <summary>
        ''' DatVarImpCaFi and OraVarImpCaFi are followed by the ImpCaFi Yes/No/UnNec triple.
        ''' ImpCasFiscEseguito, further down, is a separate column with its own getter.
        ''' </summary>
        Public ReadOnly Property DatVarImpCaFiColumn() As DataColumn
            Get
                Return dcDatVarImpCaFi
            End Get
        End Property
        Public ReadOnly Property OraVarImpCaFiColumn() As DataColumn
            Get
                Return dcOraVarImpCaFi
            End Get
        End Property
        Public ReadOnly Property ChkLst_ImpCaFiYesColumn() As DataColumn
            Get
                Return dcChkLst_ImpCaFiYes
            End Get
        End Property
        Public ReadOnly Property ChkLst_ImpCaFiNoColumn() As DataColumn
            Get
                Return dcChkLst_ImpCaFiNo
            End Get
        End Property
        Public ReadOnly Property ChkLst_ImpCaFiUnNecColumn() As DataColumn
            Get
                Return dcChkLst_ImpCaFiUnNec
            End Get
        End Property
        Public ReadOnly Property ChkLst_SpecEnoYesColumn() As DataColumn
            Get
                Return dcChkLst_SpecEnoYes
            End Get
        End Property
        Public ReadOnly Property ChkLst_SpecEnoNoColumn() As DataColumn
            Get
                Return dcChkLst_SpecEnoNo
            End Get
        End Property
        Public ReadOnly Property ChkLst_SpecEnoUnNecColumn() As DataColumn
            Get
                Return dcChkLst_SpecEnoUnNec
            End Get
        End Property
        ''' <summary>
        ''' DatVarISA and OraVarISA are one more Dat/Ora pair, with no checklist columns attached to
        ''' them in this class.
        ''' </summary>
        Public ReadOnly Property DatVarISAColumn() As DataColumn
            Get
                Return dcDatVarISA
            End Get
        End Property
        Public ReadOnly Property OraVarISAColumn() As DataColumn
            Get
                Return dcOraVarISA
            End Get
        End Property
        ''' <summary>
        ''' RichQ, CompQ, Comp_VQ, NumVQ, StpQ and StatoMessaggiVQ are the Q-related getters. StpQ
        ''' and C_OldQ belong to the Stp and C_Old series, even though they appear outside those
        ''' runs.
        ''' </summary>
        Public ReadOnly Property RichQColumn() As DataColumn
            Get
                Return dcRichQ
            End Get
        End Property
        Public ReadOnly Property CompQColumn() As DataColumn
            Get
                Return dcCompQ
            End Get
        End Property
        Public ReadOnly Property Comp_VQColumn() As DataColumn
            Get
                Return dcComp_VQ
            End Get
        End Property
        Public ReadOnly Property NumVQColumn() As DataColumn
            Get
                Return dcNumVQ
            End Get
        End Property
        Public ReadOnly Property StpQColumn() As DataColumn
            Get
                Return dcStpQ
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiVQColumn() As DataColumn
            Get
                Return dcStatoMessaggiVQ
            End Get
        End Property
        ''' <summary>
        ''' FlagEsoneroVistoConf and EsoneroVistoConf are two columns exposed separately. These
        ''' getters do not keep their values consistent with each other or with the VistoConf Yes/No
        ''' pair.
        ''' </summary>
        Public ReadOnly Property FlagEsoneroVistoConfColumn() As DataColumn
            Get
                Return dcFlagEsoneroVistoConf
            End Get
        End Property
        Public ReadOnly Property EsoneroVistoConfColumn() As DataColumn
            Get
                Return dcEsoneroVistoConf
            End Get
        End Property
        ''' <summary>
        ''' SocIvaGruppo and IVATrasfSocIvaGruppo are separate single columns.
        ''' </summary>
        Public ReadOnly Property SocIvaGruppoColumn() As DataColumn
            Get
                Return dcSocIvaGruppo
            End Get
        End Property
        Public ReadOnly Property IVATrasfSocIvaGruppoColumn() As DataColumn
            Get
                Return dcIVATrasfSocIvaGruppo
            End Get
        End Property
        ''' <summary>
        ''' StatoMessaggiVP is placed apart from the other StatoMessaggi getters and next to
        ''' DatVarCompVP and OraVarCompVP, but it is still an independent column.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiVPColumn() As DataColumn
            Get
                Return dcStatoMessaggiVP
            End Get
        End Property
        Public ReadOnly Property DatVarCompVPColumn() As DataColumn
            Get
                Return dcDatVarCompVP
            End Get
        End Property
        Public ReadOnly Property OraVarCompVPColumn() As DataColumn
            Get
                Return dcOraVarCompVP
            End Get
        End Property
        Public ReadOnly Property ImpCasFiscEseguitoColumn() As DataColumn
            Get
                Return dcImpCasFiscEseguito
            End Get
        End Property
        Public ReadOnly Property ChkLst_SpecOleoYesColumn() As DataColumn
            Get
                Return dcChkLst_SpecOleoYes
            End Get
        End Property
        Public ReadOnly Property ChkLst_SpecOleoNoColumn() As DataColumn
            Get
                Return dcChkLst_SpecOleoNo
            End Get
        End Property
        Public ReadOnly Property ChkLst_SpecOleoUnNecColumn() As DataColumn
            Get
                Return dcChkLst_SpecOleoUnNec
            End Get
        End Property
        ''' <summary>
        ''' ConsideraVersato is a single column. The StatoArch getters that follow come in a ModIva,
        ''' Impegno and ModIva26PR set.
        ''' </summary>
        Public ReadOnly Property ConsideraVersatoColumn() As DataColumn
            Get
                Return dcConsideraVersato
            End Get
        End Property
        Public ReadOnly Property StatoArchModIvaColumn() As DataColumn
            Get
                Return dcStatoArchModIva
            End Get
        End Property
        Public ReadOnly Property StatoArchImpegnoColumn() As DataColumn
            Get
                Return dcStatoArchImpegno
            End Get
        End Property
        Public ReadOnly Property StatoArchModIva26PRColumn() As DataColumn
            Get
                Return dcStatoArchModIva26PR
            End Get
        End Property
        ''' <summary>
        ''' DatVarArch, OraVarArch and SiglaOpArch, and the matching 26PR triple below, are two
        ''' separate sets of columns. Writing one set leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property DatVarArchColumn() As DataColumn
            Get
                Return dcDatVarArch
            End Get
        End Property
        Public ReadOnly Property OraVarArchColumn() As DataColumn
            Get
                Return dcOraVarArch
            End Get
        End Property
        Public ReadOnly Property SiglaOpArchColumn() As DataColumn
            Get
                Return dcSiglaOpArch
            End Get
        End Property
        Public ReadOnly Property DatVarArch26PRColumn() As DataColumn
            Get
                Return dcDatVarArch26PR
            End Get
        End Property
        Public ReadOnly Property OraVarArch26PRColumn() As DataColumn
            Get
                Return dcOraVarArch26PR
            End Get
        End Property
        Public ReadOnly Property SiglaOpArch26PRColumn() As DataColumn
            Get
                Return dcSiglaOpArch26PR
            End Get
        End Property
        ''' <summary>
        ''' PubblicaModIva, NotificaModIva and their 26PR counterparts are four independent columns.
        ''' AccettProp is a single column that follows them.
        ''' </summary>
        Public ReadOnly Property PubblicaModIvaColumn() As DataColumn
            Get
                Return dcPubblicaModIva
            End Get
        End Property
        Public ReadOnly Property NotificaModIvaColumn() As DataColumn
            Get
                Return dcNotificaModIva
            End Get
        End Property
        Public ReadOnly Property PubblicaModIva26PRColumn() As DataColumn
            Get
                Return dcPubblicaModIva26PR
            End Get
        End Property
        Public ReadOnly Property NotificaModIva26PRColumn() As DataColumn
            Get
                Return dcNotificaModIva26PR
            End Get
        End Property
        Public ReadOnly Property AccettPropColumn() As DataColumn
            Get
                Return dcAccettProp
            End Get
        End Property
        ''' <summary>
        ''' FindByKey has a parameter with this column's name as its third key value. The lookup
        ''' still matches against whatever PrimaryKey columns the table declares, in their declared
        ''' order.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are the last column getters.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, so it includes rows in the Deleted state, which stay in the
        ''' collection until AcceptChanges. Rows created with New_IVA_088Row but never added are not
        ''' counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' index is a zero-based position in Rows, and a value below 0 or at or above Count throws
        ''' IndexOutOfRangeException. The cast does not fail because NewRowFromBuilder makes every
        ''' row an _IVA_088Row. A Deleted row can be returned, and reading its current values throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_088Row
            Get
                Return CType(Rows(index), _IVA_088Row)
            End Get
        End Property
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_088DataTable
            ' The copy is cast to this class, so the base Clone must produce an _IVA_088DataTable
            ' instance, or CType throws InvalidCastException.
            cln = CType(MyBase.Clone(), _IVA_088DataTable)
            ' InitVars runs on the copy, not on Me, so the copy's ...Column getters are set up
            ' from the copy itself before any caller reads them. The original table's fields are
            ' left as they were.
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder and returns a detached row that has the table's
        ''' schema and column defaults. It is not in Rows, not counted by Count and not found by
        ''' FindByKey until it is passed to Add_IVA_088Row.
        ''' </summary>
        Public Function New_IVA_088Row() As _IVA_088Row
            Return CType(Me.NewRow, _IVA_088Row)
        End Function
        ''' <summary>
        ''' Rows.Remove drops the row outright rather than marking it Deleted, so GetChanges and any
        ''' later update see no deletion for it. Calling the row's Delete instead keeps a deletion
        ''' record until AcceptChanges.
        ''' </summary>
        Public Sub Remove_IVA_088Row(ByVal row As _IVA_088Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Rows.Add attaches a detached row and sets its RowState to Added. It throws
        ''' ArgumentException if the row already belongs to this or another table, and
        ''' ConstraintException if the row duplicates an existing primary-key or unique value.
        ''' </summary>
        Public Sub Add_IVA_088Row(ByVal row As _IVA_088Row)
            Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields _IVA_088Row objects typed as Object.
        ''' Adding or removing rows inside such a loop makes the enumerator throw
        ''' InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' DataTable calls this whenever it creates a row, whether through NewRow, LoadDataRow or
        ''' loading from a reader or adapter. That is why every row in this table is an _IVA_088Row,
        ''' and why the casts in Item, New_IVA_088Row and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_088Row(builder)
        End Function
        ''' <summary>
        ''' DataTable uses this type when it allocates row arrays. As a result, Select and GetErrors
        ''' return arrays whose element type is _IVA_088Row, and those arrays can be cast directly
        ''' to _IVA_088Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_088Row)
        End Function
        ''' <summary>
        ''' Rows.Find matches the three values by position against the table's PrimaryKey columns,
        ''' so that key must have exactly three columns in this order. Without a primary key it
        ''' throws MissingPrimaryKeyException. For example, FindByKey("P1", "C1", "7") returns the
        ''' row whose three key values equal those strings.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_088Row
            ' When no row matches, Find returns Nothing, and CType passes Nothing through, so
            ' callers must test for Nothing before using the result.
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_088Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The constructor is Friend, and rows reach it through the table's NewRowFromBuilder. The
        ''' builder ties the row to its table, so Me.Table is already set when MyBase.New returns.
        ''' The class is marked DebuggerStepThrough, so the debugger steps over this code.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' Stores the owning table cast to _IVA_088DataTable, so row code can reach the column
            ' getters through dtIVA_088 without casting Me.Table on each access. The cast throws
            ' InvalidCastException if the builder came from any other table type.
            Me.dtIVA_088 = CType(Me.Table, _IVA_088DataTable)
        End Sub

    End Class
End Class

Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' InitClass builds the whole schema: every column in a fixed order, then the key
        ''' constraint. It expects an empty Columns collection. A second call re-adds FLAG,
        ''' whose name is already present, and throws DuplicateNameException before anything
        ''' else changes.
        ''' </summary>
        Private Sub InitClass()
            
            ' This is ordinal 0. Like every one-character column below, MaxLength 1 makes a
            ' longer value such as "AB" throw ArgumentException at assignment; it is not
            ' truncated. Null stays allowed, and DBNull is a different value from an empty
            ' string.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is fixed while the column is still detached, so no stored value has to
            ' pass the check yet. Raising the limit later always succeeds. Lowering it on a column
            ' that already holds a longer value makes the setter throw, so widening is the only
            ' change that never fails on existing rows.
            Me.dcFLAG.MaxLength = 1 
            ' Each Add appends at the next ordinal, so a column's ordinal equals the number of
            ' columns added before it, and FLAG is 0. Code that reads rows by index relies on this
            ' exact sequence. Inserting a column anywhere above shifts the ordinal of every column
            ' after it by one.
            Me.Columns.Add(Me.dcFLAG)
            
            ' DatVar is capped at 6 characters, while the other DatVar and Var_Data columns
            ' below take 8. A value sized for those wider columns is rejected here. All of
            ' these are plain text: they sort and compare as strings, and the schema does no
            ' calendar checks.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With 6 as the limit, a six-character value such as "ABCDEF" is stored as it is,
            ' while "ABCDEFGH" (8) throws ArgumentException.
            Me.dcDatVar.MaxLength = 6 
            ' DatVar gets ordinal 1. WriteXml writes a row's columns in ordinal order, so inside
            ' each row element this column's element comes right after FLAG.
            Me.Columns.Add(Me.dcDatVar)
            
            ' OraVar takes 4 characters, while the other OraVar and Var_Ora columns take 6.
            ' Copying a 6-character value into it throws.
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 4, "ABCD" is stored and "ABCDE" is refused. The check counts
            ' String.Length units, not bytes, so the limit is in characters whatever encoding is
            ' used later when the data is saved.
            Me.dcOraVar.MaxLength = 4 
            ' OraVar takes ordinal 2, the last of the three columns that open the table.
            Me.Columns.Add(Me.dcOraVar)
            
            ' FlagEdit takes ordinal 3. Passing Nothing as the expression makes it a plain stored
            ' column, not a computed one. MappingType.Element makes WriteXml emit it as a child
            ' element of the row rather than as an attribute. Every column in this method is built
            ' with these same two arguments.
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1 
            ' AllowDBNull keeps its default of true. A row created by NewRow therefore holds
            ' DBNull here until a value is assigned, and it can be added to the table in that
            ' state.
            Me.Columns.Add(Me.dcFlagEdit)
            
            ' ChiavePadre is the first of the three key columns, so its value comes first in
            ' Rows.Find, followed by ChiaveCustom and Sys_NumArc. A Find call that passes fewer or
            ' more than three values throws ArgumentException.
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four is the ceiling for this part of the key. "ABCD" fits, and "ABCDE" throws before
            ' it is stored, so an over-long key never reaches the uniqueness check.
            Me.dcChiavePadre.MaxLength = 4 
            ' The "PK" extended property is metadata only. It travels into an XSD written with
            ' WriteXmlSchema, but the key itself comes from the UniqueConstraint at the end.
            ' ChiavePadre is 4 characters wide.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre lands at ordinal 4. Adding it does not yet forbid null: its AllowDBNull
            ' stays true until the primary-key constraint at the end of the method is added.
            Me.Columns.Add(Me.dcChiavePadre)
            
            ' ChiaveCustom is the second key column, and therefore the second value in any
            ' Rows.Find call.
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Seven characters makes this the widest key part. With ChiavePadre (4) and Sys_NumArc
            ' (3), a full key holds at most 4 + 7 + 3 = 14 characters.
            Me.dcChiaveCustom.MaxLength = 7 
            ' ChiaveCustom, 7 characters, is the other column marked "PK". Code that gathers
            ' key columns from this property finds ChiavePadre and ChiaveCustom. Sys_NumArc
            ' belongs to the key only through the constraint.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom is ordinal 5. Two rows may share both ChiavePadre and ChiaveCustom as
            ' long as their Sys_NumArc values differ, because only the three values together must
            ' be unique.
            Me.Columns.Add(Me.dcChiaveCustom)
            
            ' Var_Data (8), Var_Ora (6) and Var_SiglaOp (10) form a triple. The Ctrl, Sta and
            ' Arch triples further down have the same widths, so a value from one triple
            ' always fits the matching column of another.
            Me.dcVar_Data = New System.Data.DataColumn("Var_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Eight characters: "ABCDEFGH" fits, and a ninth character throws.
            Me.dcVar_Data.MaxLength = 8 
            ' Var_Data is ordinal 6, followed directly by Var_Ora at 7 and Var_SiglaOp at 8.
            Me.Columns.Add(Me.dcVar_Data)
            
            Me.dcVar_Ora = New System.Data.DataColumn("Var_Ora", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters here, two more than OraVar at ordinal 2. A value of length 5 or 6
            ' fits Var_Ora but is refused by OraVar.
            Me.dcVar_Ora.MaxLength = 6 
            Me.Columns.Add(Me.dcVar_Ora)
            
            Me.dcVar_SiglaOp = New System.Data.DataColumn("Var_SiglaOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Ten characters, the widest of the three: "ABCDEFGHIJ" fits, and an eleventh
            ' character throws.
            Me.dcVar_SiglaOp.MaxLength = 10 
            ' Var_SiglaOp closes the group at ordinal 8, and Calcolo follows at 9.
            Me.Columns.Add(Me.dcVar_SiglaOp)
            
            ' Calcolo is Int16, so it holds -32,768 to 32,767. A value such as 40000 cannot be
            ' stored and the assignment fails. MaxLength does not apply to numeric columns.
            ' Null is allowed and is not 0, so callers test IsNull before converting.
            Me.dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calcolo is ordinal 9 and keeps the MaxLength default of -1. When WriteXml writes a
            ' row in which it is DBNull, no element is written for it. Reading that XML back gives
            ' DBNull again, not 0.
            Me.Columns.Add(Me.dcCalcolo)
            
            ' PronSta is ordinal 10. Unlike its Int16 neighbours Calcolo and Messaggi, it holds
            ' text.
            Me.dcPronSta = New System.Data.DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPronSta.MaxLength = 1 
            Me.Columns.Add(Me.dcPronSta)
            
            ' Messaggi is a separate Int16 from Messaggi26 and the StatoMessaggi columns
            ' further down. Writing one of them never updates the others.
            Me.dcMessaggi = New System.Data.DataColumn("Messaggi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMessaggi)
            
            ' EseguiMes, ordinal 12, is one-character text. The schema does not link it to
            ' Messaggi, so setting one leaves the other unchanged.
            Me.dcEseguiMes = New System.Data.DataColumn("EseguiMes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEseguiMes.MaxLength = 1 
            Me.Columns.Add(Me.dcEseguiMes)
            
            ' DaCalcolare is ordinal 13, the last column before the Rich series begins at 14.
            Me.dcDaCalcolare = New System.Data.DataColumn("DaCalcolare", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDaCalcolare.MaxLength = 1 
            Me.Columns.Add(Me.dcDaCalcolare)
            
            ' The Rich, Comp and Stp series use the same section suffixes: A, A_S3A, C, D, E,
            ' F, F_S1, F_S2, F_S6 and so on. Corresponding columns differ only in their
            ' prefix. RichQ sits much later in the table, so Q is not next to its neighbours
            ' by ordinal.
            Me.dcRichA = New System.Data.DataColumn("RichA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RichA is ordinal 14. It opens 23 contiguous Rich columns that end with RichP at
            ' ordinal 36.
            Me.dcRichA.MaxLength = 1 
            Me.Columns.Add(Me.dcRichA)
            
            ' The _S3A, _S1, _S2 and _S6 columns are separate one-character columns. Setting
            ' RichA leaves RichA_S3A untouched, and the reverse holds too.
            Me.dcRichA_S3A = New System.Data.DataColumn("RichA_S3A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichA_S3A.MaxLength = 1 
            Me.Columns.Add(Me.dcRichA_S3A)
            
            Me.dcRichC = New System.Data.DataColumn("RichC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC.MaxLength = 1 
            ' RichC is ordinal 16. The table has no RichB, RichG, RichI or RichN, so those names
            ' find no column.
            Me.Columns.Add(Me.dcRichC)
            
            Me.dcRichD = New System.Data.DataColumn("RichD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichD.MaxLength = 1 
            Me.Columns.Add(Me.dcRichD)
            
            Me.dcRichE = New System.Data.DataColumn("RichE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichE.MaxLength = 1 
            Me.Columns.Add(Me.dcRichE)
            
            Me.dcRichF = New System.Data.DataColumn("RichF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichF.MaxLength = 1 
            ' RichF is ordinal 19, and RichF_S1, RichF_S2 and RichF_S6 follow at 20, 21 and 22.
            ' There is no _S3, _S4 or _S5 column, so a loop from 1 to 6 over "_S" & n finds only
            ' three of the six names.
            Me.Columns.Add(Me.dcRichF)
            
            Me.dcRichF_S1 = New System.Data.DataColumn("RichF_S1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichF_S1.MaxLength = 1 
            Me.Columns.Add(Me.dcRichF_S1)
            
            Me.dcRichF_S2 = New System.Data.DataColumn("RichF_S2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichF_S2.MaxLength = 1 
            Me.Columns.Add(Me.dcRichF_S2)
            
            Me.dcRichF_S6 = New System.Data.DataColumn("RichF_S6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichF_S6.MaxLength = 1 
            Me.Columns.Add(Me.dcRichF_S6)
            
            Me.dcRichH = New System.Data.DataColumn("RichH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichH.MaxLength = 1 
            Me.Columns.Add(Me.dcRichH)
            
            Me.dcRichJ = New System.Data.DataColumn("RichJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichJ.MaxLength = 1 
            Me.Columns.Add(Me.dcRichJ)
            
            Me.dcRichK = New System.Data.DataColumn("RichK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichK.MaxLength = 1 
            ' RichK is ordinal 25. The two-letter suffixes VM and VN follow at 26 and 27, before
            ' RichL at 28, so the suffixes are not in alphabetical order by ordinal.
            Me.Columns.Add(Me.dcRichK)
            
            ' RichVM, RichVN and RichVG use the same suffixes as the CompVM, CompVN and CompVG
            ' columns below. The Stp series has no column for these three.
            Me.dcRichVM = New System.Data.DataColumn("RichVM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichVM.MaxLength = 1 
            ' RichVM sits at ordinal 26. RichV is a different column at ordinal 31. A name test
            ' such as StartsWith("RichV") matches four columns together: RichV, RichVM, RichVN and
            ' RichVG.
            Me.Columns.Add(Me.dcRichVM)
            
            Me.dcRichVN = New System.Data.DataColumn("RichVN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichVN.MaxLength = 1 
            Me.Columns.Add(Me.dcRichVN)
            
            Me.dcRichL = New System.Data.DataColumn("RichL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichL.MaxLength = 1 
            Me.Columns.Add(Me.dcRichL)
            
            Me.dcRichO = New System.Data.DataColumn("RichO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichO.MaxLength = 1 
            Me.Columns.Add(Me.dcRichO)
            
            Me.dcRichS = New System.Data.DataColumn("RichS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichS.MaxLength = 1 
            Me.Columns.Add(Me.dcRichS)
            
            Me.dcRichV = New System.Data.DataColumn("RichV", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichV.MaxLength = 1 
            ' RichV, at ordinal 31, is one character wide like RichVM and RichVN. Only the name
            ' tells them apart.
            Me.Columns.Add(Me.dcRichV)
            
            Me.dcRichW = New System.Data.DataColumn("RichW", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichW.MaxLength = 1 
            Me.Columns.Add(Me.dcRichW)
            
            ' RichComp is one character like its neighbours. Its suffix, Comp, matches the
            ' Comp series prefix, which gives the name CompComp at the matching place in that
            ' series.
            Me.dcRichComp = New System.Data.DataColumn("RichComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichComp.MaxLength = 1 
            ' RichComp is ordinal 33, between RichW and RichT.
            Me.Columns.Add(Me.dcRichComp)
            
            Me.dcRichT = New System.Data.DataColumn("RichT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichT.MaxLength = 1 
            Me.Columns.Add(Me.dcRichT)
            
            Me.dcRichVG = New System.Data.DataColumn("RichVG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RichVG, at ordinal 35, sits apart from RichVM and RichVN at 26 and 27, so the three
            ' V-suffixed Rich columns are not adjacent.
            Me.dcRichVG.MaxLength = 1 
            Me.Columns.Add(Me.dcRichVG)
            
            Me.dcRichP = New System.Data.DataColumn("RichP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichP.MaxLength = 1 
            ' RichP at ordinal 36 is the last Rich column in this block, and the next Add starts
            ' the Comp series at 37. A loop over Rich ordinals stops at 36 and must handle RichQ
            ' separately.
            Me.Columns.Add(Me.dcRichP)
            
            ' The Comp series repeats the Rich suffixes in the same order, from A to P. CompQ
            ' follows much later, next to RichQ.
            Me.dcCompA = New System.Data.DataColumn("CompA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CompA is ordinal 37, exactly 23 after RichA at 14. The same holds for all 23
            ' suffixes of this block: a Comp column sits 23 ordinals after its Rich counterpart,
            ' so RichP at 36 pairs with CompP at 59. RichQ and CompQ, added much later, do not
            ' follow this offset.
            Me.dcCompA.MaxLength = 1 
            Me.Columns.Add(Me.dcCompA)
            
            Me.dcCompA_S3A = New System.Data.DataColumn("CompA_S3A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompA_S3A.MaxLength = 1 
            ' CompA_S3A, at ordinal 38, sits in the same place as RichA_S3A at 15, 23 positions
            ' earlier.
            Me.Columns.Add(Me.dcCompA_S3A)
            
            Me.dcCompC = New System.Data.DataColumn("CompC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC.MaxLength = 1 
            Me.Columns.Add(Me.dcCompC)
            
            Me.dcCompD = New System.Data.DataColumn("CompD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompD.MaxLength = 1 
            Me.Columns.Add(Me.dcCompD)
            
            Me.dcCompE = New System.Data.DataColumn("CompE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompE.MaxLength = 1 
            Me.Columns.Add(Me.dcCompE)
            
            Me.dcCompF = New System.Data.DataColumn("CompF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF.MaxLength = 1 
            ' CompF is ordinal 42. Its _S1, _S2 and _S6 columns follow at 43, 44 and 45, the same
            ' layout as the RichF group.
            Me.Columns.Add(Me.dcCompF)
            
            Me.dcCompF_S1 = New System.Data.DataColumn("CompF_S1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF_S1.MaxLength = 1 
            Me.Columns.Add(Me.dcCompF_S1)
            
            Me.dcCompF_S2 = New System.Data.DataColumn("CompF_S2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF_S2.MaxLength = 1 
            Me.Columns.Add(Me.dcCompF_S2)
            
            Me.dcCompF_S6 = New System.Data.DataColumn("CompF_S6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF_S6.MaxLength = 1 
            Me.Columns.Add(Me.dcCompF_S6)
            
            Me.dcCompH = New System.Data.DataColumn("CompH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompH.MaxLength = 1 
            Me.Columns.Add(Me.dcCompH)
            
            Me.dcCompJ = New System.Data.DataColumn("CompJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompJ.MaxLength = 1 
            Me.Columns.Add(Me.dcCompJ)
            
            Me.dcCompK = New System.Data.DataColumn("CompK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompK.MaxLength = 1 
            Me.Columns.Add(Me.dcCompK)
            
            ' CompVM, CompVN and CompVG have no underscore, and the Comp_V columns starting
            ' below are a different set. CompVM and Comp_VM, CompVN and Comp_VN, and CompVG
            ' and Comp_VG are distinct columns. Renaming one to drop or add the underscore
            ' collides with the other and throws DuplicateNameException.
            Me.dcCompVM = New System.Data.DataColumn("CompVM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompVM.MaxLength = 1 
            ' CompVM is ordinal 49, that is 26 + 23. Comp_VM, the look-alike with an underscore,
            ' is a different column at ordinal 71.
            Me.Columns.Add(Me.dcCompVM)
            
            Me.dcCompVN = New System.Data.DataColumn("CompVN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompVN.MaxLength = 1 
            ' CompVN is ordinal 50, while Comp_VN is at 69.
            Me.Columns.Add(Me.dcCompVN)
            
            Me.dcCompL = New System.Data.DataColumn("CompL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompL.MaxLength = 1 
            Me.Columns.Add(Me.dcCompL)
            
            Me.dcCompO = New System.Data.DataColumn("CompO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompO.MaxLength = 1 
            Me.Columns.Add(Me.dcCompO)
            
            Me.dcCompS = New System.Data.DataColumn("CompS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompS.MaxLength = 1 
            Me.Columns.Add(Me.dcCompS)
            
            Me.dcCompV = New System.Data.DataColumn("CompV", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompV.MaxLength = 1 
            Me.Columns.Add(Me.dcCompV)
            
            Me.dcCompW = New System.Data.DataColumn("CompW", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompW.MaxLength = 1 
            Me.Columns.Add(Me.dcCompW)
            
            Me.dcCompComp = New System.Data.DataColumn("CompComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompComp.MaxLength = 1 
            ' CompComp is ordinal 56. Every series uses the suffix Comp, which gives RichComp,
            ' CompComp, StpComp and C_OldComp.
            Me.Columns.Add(Me.dcCompComp)
            
            Me.dcCompT = New System.Data.DataColumn("CompT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompT.MaxLength = 1 
            Me.Columns.Add(Me.dcCompT)
            
            Me.dcCompVG = New System.Data.DataColumn("CompVG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompVG.MaxLength = 1 
            ' CompVG, at ordinal 58, is not Comp_VG at 65. Dropping or adding the underscore by
            ' mistake still finds a column, just the wrong one, and nothing throws.
            Me.Columns.Add(Me.dcCompVG)
            
            Me.dcCompP = New System.Data.DataColumn("CompP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompP.MaxLength = 1 
            ' CompP closes the Comp block at ordinal 59, 23 after RichP at 36. The Comp_V set
            ' starts at the next ordinal.
            Me.Columns.Add(Me.dcCompP)
            
            ' The Comp_V columns all take one character and allow null. Their suffixes are not
            ' in alphabetical order: Comp_VN comes before Comp_VL, and Comp_VX comes after
            ' Comp_VZ. Code that walks them should use names, not neighbouring ordinals.
            Me.dcComp_VA = New System.Data.DataColumn("Comp_VA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VA.MaxLength = 1 
            ' Comp_VA takes ordinal 60. It is the first of 22 Comp_V columns in this block, which
            ' run to Comp_VP at 81.
            Me.Columns.Add(Me.dcComp_VA)
            
            Me.dcComp_VC = New System.Data.DataColumn("Comp_VC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VC.MaxLength = 1 
            ' There is no Comp_VB: Comp_VC follows at ordinal 61. The suffixes VI and VU are
            ' absent too, so a loop over every letter must skip names that Columns(...) does not
            ' find.
            Me.Columns.Add(Me.dcComp_VC)
            
            Me.dcComp_VD = New System.Data.DataColumn("Comp_VD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VD.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VD)
            
            Me.dcComp_VE = New System.Data.DataColumn("Comp_VE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VE.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VE)
            
            Me.dcComp_VF = New System.Data.DataColumn("Comp_VF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VF.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VF)
            
            Me.dcComp_VG = New System.Data.DataColumn("Comp_VG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VG.MaxLength = 1 
            ' Comp_VG is ordinal 65, a different column from CompVG at 58.
            Me.Columns.Add(Me.dcComp_VG)
            
            Me.dcComp_VH = New System.Data.DataColumn("Comp_VH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VH.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VH)
            
            Me.dcComp_VJ = New System.Data.DataColumn("Comp_VJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VJ.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VJ)
            
            Me.dcComp_VK = New System.Data.DataColumn("Comp_VK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VK.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VK)
            
            Me.dcComp_VN = New System.Data.DataColumn("Comp_VN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VN.MaxLength = 1 
            ' Comp_VN, at ordinal 69, comes right after Comp_VK at 68 and before Comp_VL at 70,
            ' which breaks alphabetical order.
            Me.Columns.Add(Me.dcComp_VN)
            
            Me.dcComp_VL = New System.Data.DataColumn("Comp_VL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VL.MaxLength = 1 
            ' Comp_VL takes ordinal 70 and Comp_VM 71, so the run goes N, L, M, with N ahead of
            ' both.
            Me.Columns.Add(Me.dcComp_VL)
            
            Me.dcComp_VM = New System.Data.DataColumn("Comp_VM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VM.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VM)
            
            Me.dcComp_VO = New System.Data.DataColumn("Comp_VO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VO.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VO)
            
            Me.dcComp_VR = New System.Data.DataColumn("Comp_VR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VR.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VR)
            
            Me.dcComp_VS = New System.Data.DataColumn("Comp_VS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VS.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VS)
            
            Me.dcComp_VV = New System.Data.DataColumn("Comp_VV", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VV.MaxLength = 1 
            ' Comp_VV is ordinal 75. VW, VY and VZ follow, and then VX at 79, so X does not fall
            ' between W and Y.
            Me.Columns.Add(Me.dcComp_VV)
            
            Me.dcComp_VW = New System.Data.DataColumn("Comp_VW", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VW.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VW)
            
            Me.dcComp_VY = New System.Data.DataColumn("Comp_VY", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VY.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VY)
            
            Me.dcComp_VZ = New System.Data.DataColumn("Comp_VZ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VZ.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VZ)
            
            ' Comp_VX is placed after Comp_VZ. Code that assumes alphabetical ordinals among
            ' the Comp_V columns gets the wrong column at this point.
            Me.dcComp_VX = New System.Data.DataColumn("Comp_VX", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VX.MaxLength = 1 
            Me.Columns.Add(Me.dcComp_VX)
            
            Me.dcComp_VT = New System.Data.DataColumn("Comp_VT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VT.MaxLength = 1 
            ' Comp_VT follows at ordinal 80, also out of alphabetical order, since it comes after
            ' VZ and VX.
            Me.Columns.Add(Me.dcComp_VT)
            
            Me.dcComp_VP = New System.Data.DataColumn("Comp_VP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VP.MaxLength = 1 
            ' Comp_VP is ordinal 81, the last Comp_V column in this block. Comp_VQ is added much
            ' later, so the Comp_V set is not contiguous by ordinal either.
            Me.Columns.Add(Me.dcComp_VP)
            
            ' CompA_Int, CompE_Int, CompF_Int and CompK_Int exist only for A, E, F and K.
            ' Building "Comp" & suffix & "_Int" for any other suffix names a column that this
            ' table lacks.
            Me.dcCompA_Int = New System.Data.DataColumn("CompA_Int", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompA_Int.MaxLength = 1 
            ' CompA_Int is ordinal 82, the first of four _Int columns at ordinals 82 to 85.
            Me.Columns.Add(Me.dcCompA_Int)
            
            Me.dcCompE_Int = New System.Data.DataColumn("CompE_Int", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompE_Int.MaxLength = 1 
            Me.Columns.Add(Me.dcCompE_Int)
            
            Me.dcCompF_Int = New System.Data.DataColumn("CompF_Int", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompF_Int.MaxLength = 1 
            Me.Columns.Add(Me.dcCompF_Int)
            
            Me.dcCompK_Int = New System.Data.DataColumn("CompK_Int", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompK_Int.MaxLength = 1 
            ' CompK_Int is ordinal 85. Each _Int name shares its letter with a Comp column: A with
            ' CompA at 37, E with CompE at 41, F with CompF at 42 and K with CompK at 48.
            Me.Columns.Add(Me.dcCompK_Int)
            
            ' The Int16 columns from TotModIva through VersTrimMen share the range -32,768 to
            ' 32,767 and all allow null. NumVG_1, NumVG_2 and NumVG are three independent
            ' columns; nothing in the schema derives one from the others.
            Me.dcTotModIva = New System.Data.DataColumn("TotModIva", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TotModIva is ordinal 86. It is the first Int16 column since Messaggi at 11.
            Me.Columns.Add(Me.dcTotModIva)
            
            Me.dcNumPrivacy = New System.Data.DataColumn("NumPrivacy", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumPrivacy is ordinal 87 and starts as DBNull in a new row, not 0. Converting DBNull
            ' to a number throws InvalidCastException, so an increment must handle the null case
            ' first.
            Me.Columns.Add(Me.dcNumPrivacy)
            
            ' Num26PR is Int16, while Prosp26PR further down is a one-character string.
            ' Although their names are similar, they take different kinds of value.
            Me.dcNum26PR = New System.Data.DataColumn("Num26PR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Num26PR is ordinal 88.
            Me.Columns.Add(Me.dcNum26PR)
            
            Me.dcNumDistS = New System.Data.DataColumn("NumDistS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumDistS)
            
            Me.dcNumATot = New System.Data.DataColumn("NumATot", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumATot is ordinal 90. Like the other Num columns, it is a plain stored value that
            ' no column expression computes.
            Me.Columns.Add(Me.dcNumATot)
            
            Me.dcNumD1 = New System.Data.DataColumn("NumD1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumD1 and NumD2, at ordinals 91 and 92, are separate Int16 values, each limited to
            ' 32,767 on its own.
            Me.Columns.Add(Me.dcNumD1)
            
            Me.dcNumD2 = New System.Data.DataColumn("NumD2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumD2)
            
            ' NumDTot is stored, not computed. The table has no expression column, so it does
            ' not follow NumD1 or NumD2 when they change.
            Me.dcNumDTot = New System.Data.DataColumn("NumDTot", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumDTot is ordinal 93, and a total stored here must itself fit Int16. NumD1 = 20,000
            ' and NumD2 = 15,000 add up to 35,000, which this column refuses even though each part
            ' fits its own column.
            Me.Columns.Add(Me.dcNumDTot)
            
            Me.dcNumProF = New System.Data.DataColumn("NumProF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumProF)
            
            Me.dcNumModBase = New System.Data.DataColumn("NumModBase", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModBase at 95 and NumModAgg at 96 are adjacent Int16 columns with the same range.
            ' Neither limits the other.
            Me.Columns.Add(Me.dcNumModBase)
            
            Me.dcNumModAgg = New System.Data.DataColumn("NumModAgg", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumModAgg)
            
            Me.dcNumN = New System.Data.DataColumn("NumN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumN is ordinal 97. It is not NumVN; the table has no NumVN column.
            Me.Columns.Add(Me.dcNumN)
            
            Me.dcNumVG_1 = New System.Data.DataColumn("NumVG_1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumVG_1 is ordinal 98, NumVG_2 is 99 and NumVG is 100.
            Me.Columns.Add(Me.dcNumVG_1)
            
            Me.dcNumVG_2 = New System.Data.DataColumn("NumVG_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumVG_2)
            
            Me.dcNumVG = New System.Data.DataColumn("NumVG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumVG sits at ordinal 100, after its _1 and _2 variants rather than before them.
            Me.Columns.Add(Me.dcNumVG)
            
            Me.dcNumVP = New System.Data.DataColumn("NumVP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumVP is ordinal 101. Besides the NumVG columns, only NumVP and the later NumVQ
            ' exist, so building "NumV" & suffix for any other Comp_V suffix names a column the
            ' table does not have.
            Me.Columns.Add(Me.dcNumVP)
            
            ' VarRegime and VersTrimMen are Int16. A value written as text must parse as a
            ' whole number in range, otherwise the assignment fails.
            Me.dcVarRegime = New System.Data.DataColumn("VarRegime", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' VarRegime is ordinal 102.
            Me.Columns.Add(Me.dcVarRegime)
            
            Me.dcVersTrimMen = New System.Data.DataColumn("VersTrimMen", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' VersTrimMen, at ordinal 103, is the last Int16 of this run. Ricalcolo at 104 goes
            ' back to one-character text.
            Me.Columns.Add(Me.dcVersTrimMen)
            
            Me.dcRicalcolo = New System.Data.DataColumn("Ricalcolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRicalcolo.MaxLength = 1 
            Me.Columns.Add(Me.dcRicalcolo)
            
            Me.dcTipoStampa = New System.Data.DataColumn("TipoStampa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoStampa.MaxLength = 1 
            ' TipoStampa is ordinal 105, and DisplaySt follows at 106.
            Me.Columns.Add(Me.dcTipoStampa)
            
            ' DisplaySt allows 18 characters, more than any column before it. A longer string
            ' throws; it is not truncated.
            Me.dcDisplaySt = New System.Data.DataColumn("DisplaySt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' An 18-character string fits exactly, and a 19-character one throws.
            Me.dcDisplaySt.MaxLength = 18 
            Me.Columns.Add(Me.dcDisplaySt)
            
            ' DatVarOmn takes 8 characters. Its partner OraVarOmn is added much later, so the
            ' pair is not adjacent by ordinal.
            Me.dcDatVarOmn = New System.Data.DataColumn("DatVarOmn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Eight characters, like Var_Data, and two more than DatVar at ordinal 1.
            Me.dcDatVarOmn.MaxLength = 8 
            ' DatVarOmn is ordinal 107. OraVarOmn arrives at ordinal 143, 36 positions later.
            Me.Columns.Add(Me.dcDatVarOmn)
            
            ' VistoConf is a single one-character column. The ChkLstB_VistoConfYes and
            ' ChkLstB_VistoConfNo pair further down, and EsoneroVistoConf, are stored
            ' separately, and none of them updates the others.
            Me.dcVistoConf = New System.Data.DataColumn("VistoConf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVistoConf.MaxLength = 1 
            ' VistoConf is ordinal 108.
            Me.Columns.Add(Me.dcVistoConf)
            
            Me.dcDichPrinc = New System.Data.DataColumn("DichPrinc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichPrinc.MaxLength = 1 
            ' DichPrinc, at ordinal 109, is one character wide, while the DichColl columns after
            ' it take four. A four-character value fits those but not DichPrinc.
            Me.Columns.Add(Me.dcDichPrinc)
            
            ' The twenty DichColl columns are each 4 characters, the same width as
            ' ChiavePadre, so any ChiavePadre value fits into one of them. Nothing here checks
            ' that a stored value matches an existing row, or that the twenty values are
            ' different from each other.
            Me.dcDichColl1 = New System.Data.DataColumn("DichColl1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl1.MaxLength = 4 
            ' DichColl1 is ordinal 110, and DichColl n sits at ordinal 109 + n, so DichColl20 ends
            ' at 129. The numbers have no zero padding: the name is DichColl1, not DichColl01,
            ' unlike the Altro slots later.
            Me.Columns.Add(Me.dcDichColl1)
            
            Me.dcDichColl2 = New System.Data.DataColumn("DichColl2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl2.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl2)
            
            Me.dcDichColl3 = New System.Data.DataColumn("DichColl3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl3.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl3)
            
            Me.dcDichColl4 = New System.Data.DataColumn("DichColl4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl4.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl4)
            
            Me.dcDichColl5 = New System.Data.DataColumn("DichColl5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl5.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl5)
            
            Me.dcDichColl6 = New System.Data.DataColumn("DichColl6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl6.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl6)
            
            Me.dcDichColl7 = New System.Data.DataColumn("DichColl7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl7.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl7)
            
            Me.dcDichColl8 = New System.Data.DataColumn("DichColl8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl8.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl8)
            
            Me.dcDichColl9 = New System.Data.DataColumn("DichColl9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl9.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl9)
            
            Me.dcDichColl10 = New System.Data.DataColumn("DichColl10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl10.MaxLength = 4 
            ' DichColl10 is ordinal 119. Sorted as strings, DichColl10 comes right after
            ' DichColl1, so code that sorts names instead of using ordinals loses the numeric
            ' order.
            Me.Columns.Add(Me.dcDichColl10)
            
            Me.dcDichColl11 = New System.Data.DataColumn("DichColl11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl11.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl11)
            
            Me.dcDichColl12 = New System.Data.DataColumn("DichColl12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl12.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl12)
            
            Me.dcDichColl13 = New System.Data.DataColumn("DichColl13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl13.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl13)
            
            Me.dcDichColl14 = New System.Data.DataColumn("DichColl14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl14.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl14)
            
            Me.dcDichColl15 = New System.Data.DataColumn("DichColl15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl15.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl15)
            
            Me.dcDichColl16 = New System.Data.DataColumn("DichColl16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl16.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl16)
            
            Me.dcDichColl17 = New System.Data.DataColumn("DichColl17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl17.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl17)
            
            Me.dcDichColl18 = New System.Data.DataColumn("DichColl18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl18.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl18)
            
            Me.dcDichColl19 = New System.Data.DataColumn("DichColl19", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl19.MaxLength = 4 
            Me.Columns.Add(Me.dcDichColl19)
            
            ' DichColl20 is the last one. A twenty-first value has no column, and
            ' Columns("DichColl21") returns Nothing.
            Me.dcDichColl20 = New System.Data.DataColumn("DichColl20", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDichColl20.MaxLength = 4 
            ' DichColl20 ends the run at ordinal 129, and DicGiaTras follows at 130.
            Me.Columns.Add(Me.dcDichColl20)
            
            ' DicGiaTras is Int16, not a one-character string like most single-value columns
            ' around it. Compare it with numbers, not with text.
            Me.dcDicGiaTras = New System.Data.DataColumn("DicGiaTras", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' DicGiaTras is ordinal 130. A new row holds DBNull here, which matches no number, 0
            ' included.
            Me.Columns.Add(Me.dcDicGiaTras)
            
            ' ProtTel takes 17 characters and ProgrTel 6. ProtAnn and ProgrAnn below have the
            ' same widths, so a value can pass between the two pairs without hitting
            ' MaxLength.
            Me.dcProtTel = New System.Data.DataColumn("ProtTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Seventeen characters: a 17-character string fits, and an eighteenth character
            ' throws.
            Me.dcProtTel.MaxLength = 17 
            ' ProtTel is ordinal 131 and ProgrTel is 132.
            Me.Columns.Add(Me.dcProtTel)
            
            Me.dcProgrTel = New System.Data.DataColumn("ProgrTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters, the same limit as Var_Ora, but this column keeps its own value.
            Me.dcProgrTel.MaxLength = 6 
            Me.Columns.Add(Me.dcProgrTel)
            
            Me.dcProtAnn = New System.Data.DataColumn("ProtAnn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProtAnn.MaxLength = 17 
            ' ProtAnn at 133 and ProgrAnn at 134 follow directly, so each Tel column is two
            ' ordinals before its Ann counterpart.
            Me.Columns.Add(Me.dcProtAnn)
            
            Me.dcProgrAnn = New System.Data.DataColumn("ProgrAnn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProgrAnn.MaxLength = 6 
            Me.Columns.Add(Me.dcProgrAnn)
            
            ' DicErr is one character, and DBNull is a different value from an empty string. A
            ' reader that treats both alike has to check for each.
            Me.dcDicErr = New System.Data.DataColumn("DicErr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDicErr.MaxLength = 1 
            ' DicErr is ordinal 135.
            Me.Columns.Add(Me.dcDicErr)
            
            ' TipoPred, NumQuaInter and GestF24 below are Int16 and allow null. Only values
            ' that convert to a whole number in range are accepted.
            Me.dcTipoPred = New System.Data.DataColumn("TipoPred", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoPred is ordinal 136.
            Me.Columns.Add(Me.dcTipoPred)
            
            ' Prosp26PR is a one-character string, unlike the Int16 Num26PR. The two are
            ' written separately.
            Me.dcProsp26PR = New System.Data.DataColumn("Prosp26PR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProsp26PR.MaxLength = 1 
            ' Prosp26PR is ordinal 137, 49 positions after Num26PR at 88.
            Me.Columns.Add(Me.dcProsp26PR)
            
            Me.dcNumQuaInter = New System.Data.DataColumn("NumQuaInter", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumQuaInter is ordinal 138.
            Me.Columns.Add(Me.dcNumQuaInter)
            
            Me.dcCertifTrib = New System.Data.DataColumn("CertifTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CertifTrib, at ordinal 139, sits between the Int16 columns NumQuaInter and GestF24
            ' but holds text of at most one character.
            Me.dcCertifTrib.MaxLength = 1 
            Me.Columns.Add(Me.dcCertifTrib)
            
            Me.dcGestF24 = New System.Data.DataColumn("GestF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GestF24 is ordinal 140.
            Me.Columns.Add(Me.dcGestF24)
            
            ' DatVarVA (8) and OraVarVA (6) follow the width pattern used by every
            ' DatVar/OraVar pair after the first, at DatVar and OraVar.
            Me.dcDatVarVA = New System.Data.DataColumn("DatVarVA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Eight characters, the same as DatVarOmn and Var_Data.
            Me.dcDatVarVA.MaxLength = 8 
            ' DatVarVA is ordinal 141 and OraVarVA is 142. This pair is adjacent, unlike DatVarOmn
            ' and OraVarOmn.
            Me.Columns.Add(Me.dcDatVarVA)
            
            Me.dcOraVarVA = New System.Data.DataColumn("OraVarVA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarVA.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarVA)
            
            ' OraVarOmn partners DatVarOmn, which was added far earlier. Both keep the 8 and 6
            ' widths of the other pairs.
            Me.dcOraVarOmn = New System.Data.DataColumn("OraVarOmn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters: "ABCDEF" fits, and a seventh character throws.
            Me.dcOraVarOmn.MaxLength = 6 
            ' OraVarOmn is ordinal 143, 36 after DatVarOmn at 107.
            Me.Columns.Add(Me.dcOraVarOmn)
            
            ' Var_DataContab and Var_OraContab repeat the 8 and 6 widths of Var_Data and
            ' Var_Ora, but they are separate columns that change independently.
            Me.dcVar_DataContab = New System.Data.DataColumn("Var_DataContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataContab.MaxLength = 8 
            ' Var_DataContab is ordinal 144 and Var_OraContab is 145.
            Me.Columns.Add(Me.dcVar_DataContab)
            
            Me.dcVar_OraContab = New System.Data.DataColumn("Var_OraContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraContab.MaxLength = 6 
            Me.Columns.Add(Me.dcVar_OraContab)
            
            ' AvvTelInt, RicAvvTel, AvvAltTelInt and RicAltAvvTel are four independent
            ' one-character columns. The schema does not link the Alt pair to the first pair.
            Me.dcAvvTelInt = New System.Data.DataColumn("AvvTelInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAvvTelInt.MaxLength = 1 
            ' AvvTelInt is ordinal 146 and RicAvvTel is 147. BlackOut at 148 separates them from
            ' AvvAltTelInt at 149 and RicAltAvvTel at 150, so the two pairs are not contiguous.
            Me.Columns.Add(Me.dcAvvTelInt)
            
            Me.dcRicAvvTel = New System.Data.DataColumn("RicAvvTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRicAvvTel.MaxLength = 1 
            Me.Columns.Add(Me.dcRicAvvTel)
            
            ' BlackOut is one character and allows null, so a reader has to handle DBNull as
            ' well as whatever letters callers write.
            Me.dcBlackOut = New System.Data.DataColumn("BlackOut", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBlackOut.MaxLength = 1 
            Me.Columns.Add(Me.dcBlackOut)
            
            Me.dcAvvAltTelInt = New System.Data.DataColumn("AvvAltTelInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAvvAltTelInt.MaxLength = 1 
            Me.Columns.Add(Me.dcAvvAltTelInt)
            
            Me.dcRicAltAvvTel = New System.Data.DataColumn("RicAltAvvTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRicAltAvvTel.MaxLength = 1 
            ' RicAltAvvTel is ordinal 150, the last column before the checklist triples begin.
            Me.Columns.Add(Me.dcRicAltAvvTel)
            
            ' From here on, each checklist question uses three one-character columns ending in
            ' Yes, No and UnNec. No constraint ties the three together, so the table accepts a
            ' row with more than one of them set. The code that sets one answer decides
            ' whether to clear the other two.
            Me.dcChkLst_LettYes = New System.Data.DataColumn("ChkLst_LettYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The one-character limit applies to each answer column, so a longer marker such as
            ' "Yes" cannot be stored. The stored marker is whatever single character callers
            ' choose.
            Me.dcChkLst_LettYes.MaxLength = 1 
            ' A new row holds DBNull in all three columns of every triple until code sets them.
            ' The table gives no answer a default.
            Me.Columns.Add(Me.dcChkLst_LettYes)
            
            Me.dcChkLst_LettNo = New System.Data.DataColumn("ChkLst_LettNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_LettNo)
            
            Me.dcChkLst_LettUnNec = New System.Data.DataColumn("ChkLst_LettUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettUnNec.MaxLength = 1 
            ' In a DataView RowFilter, a comparison against ChkLst_LettUnNec is not true where the
            ' column is DBNull. A filter for one answer therefore skips rows that were never set,
            ' rather than failing.
            Me.Columns.Add(Me.dcChkLst_LettUnNec)
            
            Me.dcChkLst_DocYes = New System.Data.DataColumn("ChkLst_DocYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocYes.MaxLength = 1 
            ' ChkLst_DocYes starts the second triple right after LettUnNec. Triples follow each
            ' other with no gap between them.
            Me.Columns.Add(Me.dcChkLst_DocYes)
            
            Me.dcChkLst_DocNo = New System.Data.DataColumn("ChkLst_DocNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_DocNo)
            
            Me.dcChkLst_DocUnNec = New System.Data.DataColumn("ChkLst_DocUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_DocUnNec)
            
            Me.dcChkLst_ConvYes = New System.Data.DataColumn("ChkLst_ConvYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ConvYes)
            
            Me.dcChkLst_ConvNo = New System.Data.DataColumn("ChkLst_ConvNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ConvNo)
            
            Me.dcChkLst_ConvUnNec = New System.Data.DataColumn("ChkLst_ConvUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ConvUnNec)
            
            Me.dcChkLst_AnagYes = New System.Data.DataColumn("ChkLst_AnagYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AnagYes)
            
            Me.dcChkLst_AnagNo = New System.Data.DataColumn("ChkLst_AnagNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AnagNo)
            
            Me.dcChkLst_AnagUnNec = New System.Data.DataColumn("ChkLst_AnagUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AnagUnNec)
            
            Me.dcChkLst_RappYes = New System.Data.DataColumn("ChkLst_RappYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RappYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_RappYes)
            
            Me.dcChkLst_RappNo = New System.Data.DataColumn("ChkLst_RappNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RappNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_RappNo)
            
            Me.dcChkLst_RappUnNec = New System.Data.DataColumn("ChkLst_RappUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RappUnNec.MaxLength = 1 
            ' ChkLst_RappUnNec closes the fifth triple: Lett, Doc, Conv, Anag and Rapp come first,
            ' in that order.
            Me.Columns.Add(Me.dcChkLst_RappUnNec)
            
            ' The Yes, No and UnNec triples keep that suffix order for every question. The
            ' column names are spelled out in full; they are not built from a shared prefix
            ' here.
            Me.dcChkLst_TraDaF24Yes = New System.Data.DataColumn("ChkLst_TraDaF24Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraDaF24Yes.MaxLength = 1 
            ' ChkLst_TraDaF24Yes and ChkLst_TraInF24Yes, added much later, differ only in Da
            ' against In. They belong to separate triples.
            Me.Columns.Add(Me.dcChkLst_TraDaF24Yes)
            
            Me.dcChkLst_TraDaF24No = New System.Data.DataColumn("ChkLst_TraDaF24No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraDaF24No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TraDaF24No)
            
            ' ChkLst_TraDaF24UnNec has 20 characters. Lookups by name and XML element names
            ' use the exact spelling shown, so the full string must match.
            Me.dcChkLst_TraDaF24UnNec = New System.Data.DataColumn("ChkLst_TraDaF24UnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraDaF24UnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TraDaF24UnNec)
            
            Me.dcChkLst_TraContYes = New System.Data.DataColumn("ChkLst_TraContYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContYes.MaxLength = 1 
            ' ChkLst_TraContYes opens the triple that sits between TraDaF24 and TraAnti.
            Me.Columns.Add(Me.dcChkLst_TraContYes)
            
            Me.dcChkLst_TraContNo = New System.Data.DataColumn("ChkLst_TraContNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TraContNo)
            
            Me.dcChkLst_TraContUnNec = New System.Data.DataColumn("ChkLst_TraContUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TraContUnNec)
            
            Me.dcChkLst_TraAntiYes = New System.Data.DataColumn("ChkLst_TraAntiYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraAntiYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TraAntiYes)
            
            Me.dcChkLst_TraAntiNo = New System.Data.DataColumn("ChkLst_TraAntiNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraAntiNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TraAntiNo)
            
            Me.dcChkLst_TraAntiUnNec = New System.Data.DataColumn("ChkLst_TraAntiUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraAntiUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TraAntiUnNec)
            
            Me.dcChkLst_CompVOYes = New System.Data.DataColumn("ChkLst_CompVOYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompVOYes.MaxLength = 1 
            ' ChkLst_CompVOYes is a separate column from Comp_VO. No column in this table is
            ' derived from another.
            Me.Columns.Add(Me.dcChkLst_CompVOYes)
            
            Me.dcChkLst_CompVONo = New System.Data.DataColumn("ChkLst_CompVONo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompVONo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_CompVONo)
            
            Me.dcChkLst_CompVOUnNec = New System.Data.DataColumn("ChkLst_CompVOUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompVOUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_CompVOUnNec)
            
            Me.dcChkLst_ISAYes = New System.Data.DataColumn("ChkLst_ISAYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ISAYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ISAYes)
            
            Me.dcChkLst_ISANo = New System.Data.DataColumn("ChkLst_ISANo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ISANo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ISANo)
            
            Me.dcChkLst_ISAUnNec = New System.Data.DataColumn("ChkLst_ISAUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ISAUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ISAUnNec)
            
            Me.dcChkLst_FattYes = New System.Data.DataColumn("ChkLst_FattYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FattYes.MaxLength = 1 
            ' ChkLst_FattYes is distinct from ChkLst_SoleFattureYe and ChkLst_SoleFattureNo
            ' further down, which form a pair with no UnNec column.
            Me.Columns.Add(Me.dcChkLst_FattYes)
            
            Me.dcChkLst_FattNo = New System.Data.DataColumn("ChkLst_FattNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FattNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_FattNo)
            
            Me.dcChkLst_FattUnNec = New System.Data.DataColumn("ChkLst_FattUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FattUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_FattUnNec)
            
            Me.dcChkLst_AnomYes = New System.Data.DataColumn("ChkLst_AnomYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnomYes.MaxLength = 1 
            ' The Anom triple keeps the same one-character width for all three answers, so a
            ' marker copied from any other triple fits here.
            Me.Columns.Add(Me.dcChkLst_AnomYes)
            
            Me.dcChkLst_AnomNo = New System.Data.DataColumn("ChkLst_AnomNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnomNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AnomNo)
            
            Me.dcChkLst_AnomUnNec = New System.Data.DataColumn("ChkLst_AnomUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnomUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AnomUnNec)
            
            Me.dcChkLst_ContSepYes = New System.Data.DataColumn("ChkLst_ContSepYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ContSepYes.MaxLength = 1 
            ' ChkLst_ContSepYes begins a triple whose names share no prefix beyond ChkLst_ with
            ' the triples around it. Code has to list each triple's name in full.
            Me.Columns.Add(Me.dcChkLst_ContSepYes)
            
            Me.dcChkLst_ContSepNo = New System.Data.DataColumn("ChkLst_ContSepNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ContSepNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ContSepNo)
            
            Me.dcChkLst_ContSepUnNec = New System.Data.DataColumn("ChkLst_ContSepUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ContSepUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ContSepUnNec)
            
            Me.dcChkLst_ViaggiYes = New System.Data.DataColumn("ChkLst_ViaggiYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ViaggiYes.MaxLength = 1 
            ' ChkLst_ViaggiYes opens another Yes, No and UnNec triple. Its three columns do not
            ' constrain one another, so any combination of set and null is accepted.
            Me.Columns.Add(Me.dcChkLst_ViaggiYes)
            
            Me.dcChkLst_ViaggiNo = New System.Data.DataColumn("ChkLst_ViaggiNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ViaggiNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ViaggiNo)
            
            Me.dcChkLst_ViaggiUnNec = New System.Data.DataColumn("ChkLst_ViaggiUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ViaggiUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ViaggiUnNec)
            
            Me.dcChkLst_BeniUsYes = New System.Data.DataColumn("ChkLst_BeniUsYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_BeniUsYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_BeniUsYes)
            
            Me.dcChkLst_BeniUsNo = New System.Data.DataColumn("ChkLst_BeniUsNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_BeniUsNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_BeniUsNo)
            
            Me.dcChkLst_BeniUsUnNec = New System.Data.DataColumn("ChkLst_BeniUsUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_BeniUsUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_BeniUsUnNec)
            
            Me.dcChkLst_OpEseYes = New System.Data.DataColumn("ChkLst_OpEseYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_OpEseYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_OpEseYes)
            
            Me.dcChkLst_OpEseNo = New System.Data.DataColumn("ChkLst_OpEseNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_OpEseNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_OpEseNo)
            
            Me.dcChkLst_OpEseUnNec = New System.Data.DataColumn("ChkLst_OpEseUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_OpEseUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_OpEseUnNec)
            
            Me.dcChkLst_AttAgrYes = New System.Data.DataColumn("ChkLst_AttAgrYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AttAgrYes.MaxLength = 1 
            ' ChkLst_AttAgrYes begins the AttAgr triple, and the AssAgr triple follows directly
            ' after it.
            Me.Columns.Add(Me.dcChkLst_AttAgrYes)
            
            Me.dcChkLst_AttAgrNo = New System.Data.DataColumn("ChkLst_AttAgrNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AttAgrNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AttAgrNo)
            
            Me.dcChkLst_AttAgrUnNec = New System.Data.DataColumn("ChkLst_AttAgrUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AttAgrUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AttAgrUnNec)
            
            Me.dcChkLst_AssAgrYes = New System.Data.DataColumn("ChkLst_AssAgrYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AssAgrYes.MaxLength = 1 
            ' ChkLst_AssAgrYes differs from ChkLst_AttAgrYes only in ss against tt. A typo between
            ' them still finds a real column, just the wrong one, and nothing throws.
            Me.Columns.Add(Me.dcChkLst_AssAgrYes)
            
            Me.dcChkLst_AssAgrNo = New System.Data.DataColumn("ChkLst_AssAgrNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AssAgrNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AssAgrNo)
            
            Me.dcChkLst_AssAgrUnNec = New System.Data.DataColumn("ChkLst_AssAgrUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AssAgrUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AssAgrUnNec)
            
            Me.dcChkLst_RegAgeYes = New System.Data.DataColumn("ChkLst_RegAgeYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegAgeYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_RegAgeYes)
            
            Me.dcChkLst_RegAgeNo = New System.Data.DataColumn("ChkLst_RegAgeNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegAgeNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_RegAgeNo)
            
            Me.dcChkLst_RegAgeUnNec = New System.Data.DataColumn("ChkLst_RegAgeUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegAgeUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_RegAgeUnNec)
            
            Me.dcChkLst_AgrConYes = New System.Data.DataColumn("ChkLst_AgrConYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AgrConYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AgrConYes)
            
            Me.dcChkLst_AgrConNo = New System.Data.DataColumn("ChkLst_AgrConNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AgrConNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AgrConNo)
            
            Me.dcChkLst_AgrConUnNec = New System.Data.DataColumn("ChkLst_AgrConUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AgrConUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AgrConUnNec)
            
            Me.dcChkLst_SpecAgrYes = New System.Data.DataColumn("ChkLst_SpecAgrYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SpecAgrYes.MaxLength = 1 
            ' ChkLst_SpecAgrYes begins the first Spec triple. SpecEno and SpecOleo are added much
            ' later, each with the same three suffixes.
            Me.Columns.Add(Me.dcChkLst_SpecAgrYes)
            
            Me.dcChkLst_SpecAgrNo = New System.Data.DataColumn("ChkLst_SpecAgrNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SpecAgrNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_SpecAgrNo)
            
            Me.dcChkLst_SpecAgrUnNec = New System.Data.DataColumn("ChkLst_SpecAgrUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SpecAgrUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_SpecAgrUnNec)
            
            Me.dcChkLst_OccasYes = New System.Data.DataColumn("ChkLst_OccasYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_OccasYes.MaxLength = 1 
            ' The Occas triple sits just before VF54. Each of its three columns is null until
            ' written.
            Me.Columns.Add(Me.dcChkLst_OccasYes)
            
            Me.dcChkLst_OccasNo = New System.Data.DataColumn("ChkLst_OccasNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_OccasNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_OccasNo)
            
            Me.dcChkLst_OccasUnNec = New System.Data.DataColumn("ChkLst_OccasUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_OccasUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_OccasUnNec)
            
            ' The VF54 triple follows the same Yes, No and UnNec pattern. The digits are part
            ' of the name and are not a count or an index.
            Me.dcChkLst_VF54Yes = New System.Data.DataColumn("ChkLst_VF54Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VF54Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_VF54Yes)
            
            Me.dcChkLst_VF54No = New System.Data.DataColumn("ChkLst_VF54No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VF54No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_VF54No)
            
            Me.dcChkLst_VF54UnNec = New System.Data.DataColumn("ChkLst_VF54UnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VF54UnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_VF54UnNec)
            
            Me.dcChkLst_TrasfYes = New System.Data.DataColumn("ChkLst_TrasfYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TrasfYes.MaxLength = 1 
            ' ChkLst_TrasfYes and ChkLst_RicTrasfYes belong to separate triples. A name search
            ' using Contains("Trasf") matches both, and also columns outside the checklist such as
            ' NoTrasfDaF24 and IVATrasfSocIvaGruppo.
            Me.Columns.Add(Me.dcChkLst_TrasfYes)
            
            Me.dcChkLst_TrasfNo = New System.Data.DataColumn("ChkLst_TrasfNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TrasfNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TrasfNo)
            
            Me.dcChkLst_TrasfUnNec = New System.Data.DataColumn("ChkLst_TrasfUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TrasfUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TrasfUnNec)
            
            ' ChkLst_RicTrasfYes has its own date and time columns, DatVarRicTrasfYes and
            ' OraVarRicTrasfYes, added much later. Setting the answer does not update them.
            Me.dcChkLst_RicTrasfYes = New System.Data.DataColumn("ChkLst_RicTrasfYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RicTrasfYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_RicTrasfYes)
            
            Me.dcChkLst_RicTrasfNo = New System.Data.DataColumn("ChkLst_RicTrasfNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RicTrasfNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_RicTrasfNo)
            
            Me.dcChkLst_RicTrasfUnNec = New System.Data.DataColumn("ChkLst_RicTrasfUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RicTrasfUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_RicTrasfUnNec)
            
            Me.dcChkLst_CompYes = New System.Data.DataColumn("ChkLst_CompYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompYes.MaxLength = 1 
            ' ChkLst_CompYes is one-character text. Despite the Comp in its name, it belongs to
            ' none of the Comp series and is not linked to CompComp.
            Me.Columns.Add(Me.dcChkLst_CompYes)
            
            Me.dcChkLst_CompNo = New System.Data.DataColumn("ChkLst_CompNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_CompNo)
            
            Me.dcChkLst_CompUnNec = New System.Data.DataColumn("ChkLst_CompUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_CompUnNec)
            
            Me.dcChkLst_TraInF24Yes = New System.Data.DataColumn("ChkLst_TraInF24Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraInF24Yes.MaxLength = 1 
            ' ChkLst_TraInF24Yes begins a triple distinct from TraDaF24. Writing either leaves the
            ' other unchanged.
            Me.Columns.Add(Me.dcChkLst_TraInF24Yes)
            
            Me.dcChkLst_TraInF24No = New System.Data.DataColumn("ChkLst_TraInF24No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraInF24No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TraInF24No)
            
            Me.dcChkLst_TraInF24UnNec = New System.Data.DataColumn("ChkLst_TraInF24UnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraInF24UnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_TraInF24UnNec)
            
            Me.dcChkLst_LettSalYes = New System.Data.DataColumn("ChkLst_LettSalYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettSalYes.MaxLength = 1 
            ' StartsWith("ChkLst_Lett") matches both the Lett and the LettSal triples, six columns
            ' in all.
            Me.Columns.Add(Me.dcChkLst_LettSalYes)
            
            Me.dcChkLst_LettSalNo = New System.Data.DataColumn("ChkLst_LettSalNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettSalNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_LettSalNo)
            
            Me.dcChkLst_LettSalUnNec = New System.Data.DataColumn("ChkLst_LettSalUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettSalUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_LettSalUnNec)
            
            Me.dcChkLst_ImpTelYes = New System.Data.DataColumn("ChkLst_ImpTelYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTelYes.MaxLength = 1 
            ' ChkLst_ImpTelYes opens the ImpTel triple. The schema keeps it apart from AvvTelInt,
            ' RicAvvTel and the other Tel columns higher up.
            Me.Columns.Add(Me.dcChkLst_ImpTelYes)
            
            Me.dcChkLst_ImpTelNo = New System.Data.DataColumn("ChkLst_ImpTelNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTelNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ImpTelNo)
            
            Me.dcChkLst_ImpTelUnNec = New System.Data.DataColumn("ChkLst_ImpTelUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTelUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ImpTelUnNec)
            
            Me.dcChkLst_AbLasYes = New System.Data.DataColumn("ChkLst_AbLasYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AbLasYes.MaxLength = 1 
            ' The AbLas triple is the last before VI, which is the triple that ends in Nec instead
            ' of UnNec.
            Me.Columns.Add(Me.dcChkLst_AbLasYes)
            
            Me.dcChkLst_AbLasNo = New System.Data.DataColumn("ChkLst_AbLasNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AbLasNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AbLasNo)
            
            Me.dcChkLst_AbLasUnNec = New System.Data.DataColumn("ChkLst_AbLasUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AbLasUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_AbLasUnNec)
            
            ' For this question the third column is ChkLst_VINec, not ChkLst_VIUnNec. Code
            ' that forms names by appending "UnNec" gets no column here: Columns(...) returns
            ' Nothing, and Row(...) throws ArgumentException.
            Me.dcChkLst_VIYes = New System.Data.DataColumn("ChkLst_VIYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VIYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_VIYes)
            
            Me.dcChkLst_VINo = New System.Data.DataColumn("ChkLst_VINo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VINo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_VINo)
            
            ' ChkLst_VINec is still one character and allows null, like the UnNec columns of
            ' the other triples.
            Me.dcChkLst_VINec = New System.Data.DataColumn("ChkLst_VINec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VINec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_VINec)
            
            ' DatVarFornTmp (8) and OraVarFornTmp (6) sit just before the FornTemp triple.
            ' DatVarForn and OraVarForn further down are a different pair.
            Me.dcDatVarFornTmp = New System.Data.DataColumn("DatVarFornTmp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarFornTmp.MaxLength = 8 
            ' The name ends in Tmp, while the triple after it uses FornTemp. The two spellings
            ' differ, so neither can be built from the other.
            Me.Columns.Add(Me.dcDatVarFornTmp)
            
            Me.dcOraVarFornTmp = New System.Data.DataColumn("OraVarFornTmp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarFornTmp.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarFornTmp)
            
            Me.dcChkLst_FornTempYes = New System.Data.DataColumn("ChkLst_FornTempYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornTempYes.MaxLength = 1 
            ' ChkLst_FornTempYes and ChkLst_FornYes start two separate triples.
            ' StartsWith("ChkLst_Forn") matches all six of their columns.
            Me.Columns.Add(Me.dcChkLst_FornTempYes)
            
            Me.dcChkLst_FornTempNo = New System.Data.DataColumn("ChkLst_FornTempNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornTempNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_FornTempNo)
            
            Me.dcChkLst_FornTempUnNec = New System.Data.DataColumn("ChkLst_FornTempUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornTempUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_FornTempUnNec)
            
            Me.dcChkLst_FornYes = New System.Data.DataColumn("ChkLst_FornYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_FornYes)
            
            Me.dcChkLst_FornNo = New System.Data.DataColumn("ChkLst_FornNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_FornNo)
            
            Me.dcChkLst_FornUnNec = New System.Data.DataColumn("ChkLst_FornUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornUnNec.MaxLength = 1 
            ' ChkLst_FornUnNec ends the last triple before the Altro slots.
            Me.Columns.Add(Me.dcChkLst_FornUnNec)
            
            ' Ten free "Altro" slots, numbered 01 to 10, each have a 3-character code, a
            ' 100-character text, and a Yes/No pair with no UnNec column. The number is always
            ' two digits, so slot 7 is "ChkLst_Altro07Cod". Building the name from a counter
            ' needs zero padding, or "Altro7" finds nothing.
            Me.dcChkLst_Altro01Cod = New System.Data.DataColumn("ChkLst_Altro01Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Three characters: "ABC" fits, and "ABCD" throws. Formatting a slot number with
            ' n.ToString("00") gives "07" for 7 and "10" for 10, which matches every slot name.
            Me.dcChkLst_Altro01Cod.MaxLength = 3 
            ' Each slot adds four columns in the order Cod, Dex, Yes, No, so the ten slots take up
            ' 40 consecutive ordinals.
            Me.Columns.Add(Me.dcChkLst_Altro01Cod)
            
            ' The Dex columns allow 100 characters, the widest text in the table. Longer text
            ' throws ArgumentException; it is not cut, so callers shorten first.
            Me.dcChkLst_Altro01Dex = New System.Data.DataColumn("ChkLst_Altro01Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Dex.MaxLength = 100 
            ' A 100-character text fits exactly, and a 101-character one throws. Text.Substring(0,
            ' 100) on a longer string gives a value that fits.
            Me.Columns.Add(Me.dcChkLst_Altro01Dex)
            
            ' The Altro slots have only Yes and No. ChkLst_Altro01UnNec does not exist, so
            ' code written for the triples cannot be reused unchanged.
            Me.dcChkLst_Altro01Yes = New System.Data.DataColumn("ChkLst_Altro01Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro01Yes)
            
            Me.dcChkLst_Altro01No = New System.Data.DataColumn("ChkLst_Altro01No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01No.MaxLength = 1 
            ' ChkLst_Altro01No completes slot 01. Slot 02 starts with its Cod column at the next
            ' ordinal.
            Me.Columns.Add(Me.dcChkLst_Altro01No)
            
            Me.dcChkLst_Altro02Cod = New System.Data.DataColumn("ChkLst_Altro02Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Cod.MaxLength = 3 
            Me.Columns.Add(Me.dcChkLst_Altro02Cod)
            
            Me.dcChkLst_Altro02Dex = New System.Data.DataColumn("ChkLst_Altro02Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Dex.MaxLength = 100 
            Me.Columns.Add(Me.dcChkLst_Altro02Dex)
            
            Me.dcChkLst_Altro02Yes = New System.Data.DataColumn("ChkLst_Altro02Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro02Yes)
            
            Me.dcChkLst_Altro02No = New System.Data.DataColumn("ChkLst_Altro02No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro02No)
            
            Me.dcChkLst_Altro03Cod = New System.Data.DataColumn("ChkLst_Altro03Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Cod.MaxLength = 3 
            Me.Columns.Add(Me.dcChkLst_Altro03Cod)
            
            Me.dcChkLst_Altro03Dex = New System.Data.DataColumn("ChkLst_Altro03Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Dex.MaxLength = 100 
            Me.Columns.Add(Me.dcChkLst_Altro03Dex)
            
            Me.dcChkLst_Altro03Yes = New System.Data.DataColumn("ChkLst_Altro03Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro03Yes)
            
            Me.dcChkLst_Altro03No = New System.Data.DataColumn("ChkLst_Altro03No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro03No)
            
            Me.dcChkLst_Altro04Cod = New System.Data.DataColumn("ChkLst_Altro04Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Cod.MaxLength = 3 
            Me.Columns.Add(Me.dcChkLst_Altro04Cod)
            
            Me.dcChkLst_Altro04Dex = New System.Data.DataColumn("ChkLst_Altro04Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Dex.MaxLength = 100 
            Me.Columns.Add(Me.dcChkLst_Altro04Dex)
            
            Me.dcChkLst_Altro04Yes = New System.Data.DataColumn("ChkLst_Altro04Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro04Yes)
            
            Me.dcChkLst_Altro04No = New System.Data.DataColumn("ChkLst_Altro04No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro04No)
            
            Me.dcChkLst_Altro05Cod = New System.Data.DataColumn("ChkLst_Altro05Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Cod.MaxLength = 3 
            Me.Columns.Add(Me.dcChkLst_Altro05Cod)
            
            Me.dcChkLst_Altro05Dex = New System.Data.DataColumn("ChkLst_Altro05Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Dex.MaxLength = 100 
            Me.Columns.Add(Me.dcChkLst_Altro05Dex)
            
            Me.dcChkLst_Altro05Yes = New System.Data.DataColumn("ChkLst_Altro05Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro05Yes)
            
            Me.dcChkLst_Altro05No = New System.Data.DataColumn("ChkLst_Altro05No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro05No)
            
            Me.dcChkLst_Altro06Cod = New System.Data.DataColumn("ChkLst_Altro06Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Cod.MaxLength = 3 
            Me.Columns.Add(Me.dcChkLst_Altro06Cod)
            
            Me.dcChkLst_Altro06Dex = New System.Data.DataColumn("ChkLst_Altro06Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Dex.MaxLength = 100 
            Me.Columns.Add(Me.dcChkLst_Altro06Dex)
            
            Me.dcChkLst_Altro06Yes = New System.Data.DataColumn("ChkLst_Altro06Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro06Yes)
            
            Me.dcChkLst_Altro06No = New System.Data.DataColumn("ChkLst_Altro06No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro06No)
            
            Me.dcChkLst_Altro07Cod = New System.Data.DataColumn("ChkLst_Altro07Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Cod.MaxLength = 3 
            ' Slot 07's Cod column sits 24 ordinals after slot 01's Cod: six slots of four columns
            ' each.
            Me.Columns.Add(Me.dcChkLst_Altro07Cod)
            
            Me.dcChkLst_Altro07Dex = New System.Data.DataColumn("ChkLst_Altro07Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Dex.MaxLength = 100 
            Me.Columns.Add(Me.dcChkLst_Altro07Dex)
            
            Me.dcChkLst_Altro07Yes = New System.Data.DataColumn("ChkLst_Altro07Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro07Yes)
            
            Me.dcChkLst_Altro07No = New System.Data.DataColumn("ChkLst_Altro07No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro07No)
            
            Me.dcChkLst_Altro08Cod = New System.Data.DataColumn("ChkLst_Altro08Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Cod.MaxLength = 3 
            Me.Columns.Add(Me.dcChkLst_Altro08Cod)
            
            Me.dcChkLst_Altro08Dex = New System.Data.DataColumn("ChkLst_Altro08Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Dex.MaxLength = 100 
            Me.Columns.Add(Me.dcChkLst_Altro08Dex)
            
            Me.dcChkLst_Altro08Yes = New System.Data.DataColumn("ChkLst_Altro08Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro08Yes)
            
            Me.dcChkLst_Altro08No = New System.Data.DataColumn("ChkLst_Altro08No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro08No)
            
            Me.dcChkLst_Altro09Cod = New System.Data.DataColumn("ChkLst_Altro09Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Cod.MaxLength = 3 
            Me.Columns.Add(Me.dcChkLst_Altro09Cod)
            
            Me.dcChkLst_Altro09Dex = New System.Data.DataColumn("ChkLst_Altro09Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Dex.MaxLength = 100 
            Me.Columns.Add(Me.dcChkLst_Altro09Dex)
            
            Me.dcChkLst_Altro09Yes = New System.Data.DataColumn("ChkLst_Altro09Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro09Yes)
            
            Me.dcChkLst_Altro09No = New System.Data.DataColumn("ChkLst_Altro09No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09No.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro09No)
            
            ' Slot 10 is the last one. A loop over the slots runs from 1 to 10 inclusive and
            ' formats the number with two digits.
            Me.dcChkLst_Altro10Cod = New System.Data.DataColumn("ChkLst_Altro10Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Cod.MaxLength = 3 
            ' Slot 10 is the one number that needs no padding. 10.ToString("00") is still "10", so
            ' one format works for every slot.
            Me.Columns.Add(Me.dcChkLst_Altro10Cod)
            
            Me.dcChkLst_Altro10Dex = New System.Data.DataColumn("ChkLst_Altro10Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Dex.MaxLength = 100 
            Me.Columns.Add(Me.dcChkLst_Altro10Dex)
            
            Me.dcChkLst_Altro10Yes = New System.Data.DataColumn("ChkLst_Altro10Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Yes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Altro10Yes)
            
            Me.dcChkLst_Altro10No = New System.Data.DataColumn("ChkLst_Altro10No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10No.MaxLength = 1 
            ' ChkLst_Altro10No closes the last slot. The next column, DatVarF24, belongs to no
            ' slot.
            Me.Columns.Add(Me.dcChkLst_Altro10No)
            
            ' DatVarF24 and OraVarF24 are a different pair from Var_DataF24 and Var_OraF24
            ' below. Writing one pair leaves the other as it was.
            Me.dcDatVarF24 = New System.Data.DataColumn("DatVarF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Eight characters, matching Var_DataF24 further down, so a value fits either column.
            Me.dcDatVarF24.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarF24)
            
            Me.dcOraVarF24 = New System.Data.DataColumn("OraVarF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters, the same as Var_OraF24.
            Me.dcOraVarF24.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarF24)
            
            ' IvaMini is one character and allows null.
            Me.dcIvaMini = New System.Data.DataColumn("IvaMini", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIvaMini.MaxLength = 1 
            Me.Columns.Add(Me.dcIvaMini)
            
            ' Annotazioni is capped at 20 characters. A longer note throws when it is
            ' assigned.
            Me.dcAnnotazioni = New System.Data.DataColumn("Annotazioni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A 20-character note fits, and a 21st character throws. That is a fifth of the 100
            ' allowed in each Altro Dex column, so text copied from there may need cutting first.
            Me.dcAnnotazioni.MaxLength = 20 
            Me.Columns.Add(Me.dcAnnotazioni)
            
            Me.dcVar_DataF24 = New System.Data.DataColumn("Var_DataF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Var_DataF24 keeps the 8-character width of Var_Data, but the schema copies nothing
            ' between them.
            Me.dcVar_DataF24.MaxLength = 8 
            Me.Columns.Add(Me.dcVar_DataF24)
            
            Me.dcVar_OraF24 = New System.Data.DataColumn("Var_OraF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraF24.MaxLength = 6 
            Me.Columns.Add(Me.dcVar_OraF24)
            
            ' The ChkLstA columns come in Yes/No pairs only, with no UnNec column.
            Me.dcChkLstA_CodAttYes = New System.Data.DataColumn("ChkLstA_CodAttYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChkLstA_CodAttYes begins the A pairs. Their prefix is ChkLstA_, not ChkLst_, so
            ' StartsWith("ChkLst_") skips them, while StartsWith("ChkLst") matches the A, B and
            ' plain checklist columns alike.
            Me.dcChkLstA_CodAttYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_CodAttYes)
            
            Me.dcChkLstA_CodAttNo = New System.Data.DataColumn("ChkLstA_CodAttNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_CodAttNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_CodAttNo)
            
            Me.dcChkLstA_AliMediaYes = New System.Data.DataColumn("ChkLstA_AliMediaYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_AliMediaYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_AliMediaYes)
            
            Me.dcChkLstA_AliMediaNo = New System.Data.DataColumn("ChkLstA_AliMediaNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_AliMediaNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_AliMediaNo)
            
            Me.dcChkLstA_OpNoImpYes = New System.Data.DataColumn("ChkLstA_OpNoImpYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_OpNoImpYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_OpNoImpYes)
            
            Me.dcChkLstA_OpNoImpNo = New System.Data.DataColumn("ChkLstA_OpNoImpNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_OpNoImpNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_OpNoImpNo)
            
            Me.dcChkLstA_OpAcqYes = New System.Data.DataColumn("ChkLstA_OpAcqYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_OpAcqYes.MaxLength = 1 
            ' Each A pair adds a Yes column and then a No column, with no third column.
            Me.Columns.Add(Me.dcChkLstA_OpAcqYes)
            
            Me.dcChkLstA_OpAcqNo = New System.Data.DataColumn("ChkLstA_OpAcqNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_OpAcqNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_OpAcqNo)
            
            Me.dcChkLstA_OpNoSoggYes = New System.Data.DataColumn("ChkLstA_OpNoSoggYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_OpNoSoggYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_OpNoSoggYes)
            
            Me.dcChkLstA_OpNoSoggNo = New System.Data.DataColumn("ChkLstA_OpNoSoggNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_OpNoSoggNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_OpNoSoggNo)
            
            Me.dcChkLstA_ProdAgricYes = New System.Data.DataColumn("ChkLstA_ProdAgricYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_ProdAgricYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_ProdAgricYes)
            
            Me.dcChkLstA_ProdAgricNo = New System.Data.DataColumn("ChkLstA_ProdAgricNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_ProdAgricNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_ProdAgricNo)
            
            Me.dcChkLstA_CredIvaYes = New System.Data.DataColumn("ChkLstA_CredIvaYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_CredIvaYes.MaxLength = 1 
            ' ChkLstA_CredIvaNo ends the A pairs. The SoleFatture pair that follows goes back to
            ' the ChkLst_ prefix.
            Me.Columns.Add(Me.dcChkLstA_CredIvaYes)
            
            Me.dcChkLstA_CredIvaNo = New System.Data.DataColumn("ChkLstA_CredIvaNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstA_CredIvaNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstA_CredIvaNo)
            
            ' This name ends in "Ye", not "Yes", and is 20 characters long. Name lookups must
            ' use this exact spelling. Its partner is ChkLst_SoleFattureNo.
            Me.dcChkLst_SoleFattureYe = New System.Data.DataColumn("ChkLst_SoleFattureYe", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Appending "Yes" to "ChkLst_SoleFatture" gives a name the table lacks. Columns(...)
            ' then returns Nothing, and Row(...) throws ArgumentException.
            Me.dcChkLst_SoleFattureYe.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_SoleFattureYe)
            
            Me.dcChkLst_SoleFattureNo = New System.Data.DataColumn("ChkLst_SoleFattureNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SoleFattureNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_SoleFattureNo)
            
            ' The ChkLstB columns are Yes/No pairs with no UnNec. Each pair is two independent
            ' columns, so the table accepts both set, or neither.
            Me.dcChkLstB_EsportYes = New System.Data.DataColumn("ChkLstB_EsportYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChkLstB_EsportYes begins the B pairs, which run through ChkLstB_VistoConfNo with the
            ' Int64 ChkLstB_IvaDov among them.
            Me.dcChkLstB_EsportYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_EsportYes)
            
            Me.dcChkLstB_EsportNo = New System.Data.DataColumn("ChkLstB_EsportNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_EsportNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_EsportNo)
            
            Me.dcChkLstB_SocOpYes = New System.Data.DataColumn("ChkLstB_SocOpYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_SocOpYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_SocOpYes)
            
            Me.dcChkLstB_SocOpNo = New System.Data.DataColumn("ChkLstB_SocOpNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_SocOpNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_SocOpNo)
            
            ' ChkLstB_IvaDov is Int64, unlike the Int16 numeric columns elsewhere. It stores
            ' whole numbers up to 9,223,372,036,854,775,807 and allows null.
            Me.dcChkLstB_IvaDov = New System.Data.DataColumn("ChkLstB_IvaDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ChkLstB_IvaDov is the only non-text column in the B group. A value such as 40,000,
            ' too large for the Int16 columns, fits here, and the lowest accepted value is
            ' -9,223,372,036,854,775,808.
            Me.Columns.Add(Me.dcChkLstB_IvaDov)
            
            Me.dcChkLstB_ContabYes = New System.Data.DataColumn("ChkLstB_ContabYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChkLstB_IvaDov sits between the SocOp and Contab pairs. A loop that walks the B
            ' group as consecutive Yes/No pairs by ordinal is off by one from this point on.
            Me.dcChkLstB_ContabYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ContabYes)
            
            Me.dcChkLstB_ContabNo = New System.Data.DataColumn("ChkLstB_ContabNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_ContabNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ContabNo)
            
            Me.dcChkLstB_RegistriYes = New System.Data.DataColumn("ChkLstB_RegistriYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_RegistriYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_RegistriYes)
            
            Me.dcChkLstB_RegistriNo = New System.Data.DataColumn("ChkLstB_RegistriNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_RegistriNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_RegistriNo)
            
            Me.dcChkLstB_DefinitYes = New System.Data.DataColumn("ChkLstB_DefinitYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_DefinitYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_DefinitYes)
            
            Me.dcChkLstB_DefinitNo = New System.Data.DataColumn("ChkLstB_DefinitNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_DefinitNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_DefinitNo)
            
            Me.dcChkLstB_LiquidYes = New System.Data.DataColumn("ChkLstB_LiquidYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_LiquidYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_LiquidYes)
            
            Me.dcChkLstB_LiquidNo = New System.Data.DataColumn("ChkLstB_LiquidNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_LiquidNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_LiquidNo)
            
            Me.dcChkLstB_LiqDebYes = New System.Data.DataColumn("ChkLstB_LiqDebYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The LiqDeb pair is distinct from the Liquid pair. StartsWith("ChkLstB_Liq") matches
            ' both, four columns in all.
            Me.dcChkLstB_LiqDebYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_LiqDebYes)
            
            Me.dcChkLstB_LiqDebNo = New System.Data.DataColumn("ChkLstB_LiqDebNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_LiqDebNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_LiqDebNo)
            
            Me.dcChkLstB_OrizzYes = New System.Data.DataColumn("ChkLstB_OrizzYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_OrizzYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_OrizzYes)
            
            Me.dcChkLstB_OrizzNo = New System.Data.DataColumn("ChkLstB_OrizzNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_OrizzNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_OrizzNo)
            
            Me.dcChkLstB_ImponVEYes = New System.Data.DataColumn("ChkLstB_ImponVEYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ImponVE is the first ImponV pair. VE, VF, VH and VL come in that order, with other
            ' pairs between them.
            Me.dcChkLstB_ImponVEYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImponVEYes)
            
            Me.dcChkLstB_ImponVENo = New System.Data.DataColumn("ChkLstB_ImponVENo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_ImponVENo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImponVENo)
            
            ' This name ends in "Y" and its partner ends in "N", not "Yes" and "No". Code that
            ' appends the usual suffixes misses both columns.
            Me.dcChkLstB_ImpCorrettiY = New System.Data.DataColumn("ChkLstB_ImpCorrettiY", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_ImpCorrettiY.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImpCorrettiY)
            
            Me.dcChkLstB_ImpCorrettiN = New System.Data.DataColumn("ChkLstB_ImpCorrettiN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChkLstB_ImpCorrettiN holds one character, like its Y partner.
            Me.dcChkLstB_ImpCorrettiN.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImpCorrettiN)
            
            Me.dcChkLstB_ImponVFYes = New System.Data.DataColumn("ChkLstB_ImponVFYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ImponVF comes after the ImpCorretti pair, so the ImponVE and ImponVF pairs are not
            ' adjacent.
            Me.dcChkLstB_ImponVFYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImponVFYes)
            
            Me.dcChkLstB_ImponVFNo = New System.Data.DataColumn("ChkLstB_ImponVFNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_ImponVFNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImponVFNo)
            
            ' This name ends in "Ye" and its partner in "No". Name lookups must use these
            ' exact spellings.
            Me.dcChkLstB_IvaCorrispYe = New System.Data.DataColumn("ChkLstB_IvaCorrispYe", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_IvaCorrispYe.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_IvaCorrispYe)
            
            Me.dcChkLstB_IvaCorrispNo = New System.Data.DataColumn("ChkLstB_IvaCorrispNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_IvaCorrispNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_IvaCorrispNo)
            
            Me.dcChkLstB_RegimiYes = New System.Data.DataColumn("ChkLstB_RegimiYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_RegimiYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_RegimiYes)
            
            Me.dcChkLstB_RegimiNo = New System.Data.DataColumn("ChkLstB_RegimiNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_RegimiNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_RegimiNo)
            
            Me.dcChkLstB_ImponVHYes = New System.Data.DataColumn("ChkLstB_ImponVHYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ImponVH and ImponVL sit together after the Regimi pair.
            Me.dcChkLstB_ImponVHYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImponVHYes)
            
            Me.dcChkLstB_ImponVHNo = New System.Data.DataColumn("ChkLstB_ImponVHNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_ImponVHNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImponVHNo)
            
            Me.dcChkLstB_ImponVLYes = New System.Data.DataColumn("ChkLstB_ImponVLYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_ImponVLYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImponVLYes)
            
            Me.dcChkLstB_ImponVLNo = New System.Data.DataColumn("ChkLstB_ImponVLNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_ImponVLNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_ImponVLNo)
            
            ' ChkLstB_VistoConfYes and ChkLstB_VistoConfNo are stored apart from the single
            ' VistoConf column and from EsoneroVistoConf. None of them updates the others.
            Me.dcChkLstB_VistoConfYes = New System.Data.DataColumn("ChkLstB_VistoConfYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_VistoConfYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLstB_VistoConfYes)
            
            Me.dcChkLstB_VistoConfNo = New System.Data.DataColumn("ChkLstB_VistoConfNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstB_VistoConfNo.MaxLength = 1 
            ' ChkLstB_VistoConfNo closes the B pairs.
            Me.Columns.Add(Me.dcChkLstB_VistoConfNo)
            
            ' DatChkList takes 8 characters, the same as the other DatVar columns. It is text,
            ' not a date type.
            Me.dcDatChkList = New System.Data.DataColumn("DatChkList", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatChkList has no time column beside it; there is no OraChkList.
            Me.dcDatChkList.MaxLength = 8 
            Me.Columns.Add(Me.dcDatChkList)
            
            ' SitPart allows 2 characters. A third character throws on assignment.
            Me.dcSitPart = New System.Data.DataColumn("SitPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters: "AB" fits, and "ABC" throws. An empty string or a single character
            ' also fits.
            Me.dcSitPart.MaxLength = 2 
            Me.Columns.Add(Me.dcSitPart)
            
            ' TrasfDaF24Avvenuto and NoTrasfDaF24 are two independent one-character columns.
            ' The schema accepts both set at once.
            Me.dcTrasfDaF24Avvenuto = New System.Data.DataColumn("TrasfDaF24Avvenuto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTrasfDaF24Avvenuto.MaxLength = 1 
            Me.Columns.Add(Me.dcTrasfDaF24Avvenuto)
            
            Me.dcNoTrasfDaF24 = New System.Data.DataColumn("NoTrasfDaF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoTrasfDaF24.MaxLength = 1 
            ' NoTrasfDaF24 keeps its own one-character value. A reader that wants one answer must
            ' check both columns and decide what to do when both are set.
            Me.Columns.Add(Me.dcNoTrasfDaF24)
            
            ' The Stp series covers fewer suffixes than Rich and Comp: there is no StpVM,
            ' StpVN or StpVG. A loop that builds "Stp" & suffix from the Rich list reaches a
            ' missing column. StpQ is added much later.
            Me.dcStpA = New System.Data.DataColumn("StpA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' StpA begins the Stp series. This block has 20 columns: the 23 of the Rich block
            ' minus VM, VN and VG, from StpA to StpP in the same relative order.
            Me.dcStpA.MaxLength = 1 
            Me.Columns.Add(Me.dcStpA)
            
            Me.dcStpA_S3A = New System.Data.DataColumn("StpA_S3A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpA_S3A.MaxLength = 1 
            Me.Columns.Add(Me.dcStpA_S3A)
            
            Me.dcStpC = New System.Data.DataColumn("StpC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpC.MaxLength = 1 
            Me.Columns.Add(Me.dcStpC)
            
            Me.dcStpD = New System.Data.DataColumn("StpD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpD.MaxLength = 1 
            Me.Columns.Add(Me.dcStpD)
            
            Me.dcStpE = New System.Data.DataColumn("StpE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpE.MaxLength = 1 
            Me.Columns.Add(Me.dcStpE)
            
            Me.dcStpF = New System.Data.DataColumn("StpF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpF.MaxLength = 1 
            Me.Columns.Add(Me.dcStpF)
            
            Me.dcStpF_S1 = New System.Data.DataColumn("StpF_S1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpF_S1.MaxLength = 1 
            Me.Columns.Add(Me.dcStpF_S1)
            
            Me.dcStpF_S2 = New System.Data.DataColumn("StpF_S2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpF_S2.MaxLength = 1 
            Me.Columns.Add(Me.dcStpF_S2)
            
            Me.dcStpF_S6 = New System.Data.DataColumn("StpF_S6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpF_S6.MaxLength = 1 
            ' StpF_S6 closes the F group, as in the Rich and Comp series.
            Me.Columns.Add(Me.dcStpF_S6)
            
            Me.dcStpH = New System.Data.DataColumn("StpH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpH.MaxLength = 1 
            Me.Columns.Add(Me.dcStpH)
            
            Me.dcStpJ = New System.Data.DataColumn("StpJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpJ.MaxLength = 1 
            Me.Columns.Add(Me.dcStpJ)
            
            Me.dcStpK = New System.Data.DataColumn("StpK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpK.MaxLength = 1 
            ' StpK is followed directly by StpL, because the VM and VN entries that separate K
            ' from L in the Rich and Comp series are absent here.
            Me.Columns.Add(Me.dcStpK)
            
            Me.dcStpL = New System.Data.DataColumn("StpL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpL.MaxLength = 1 
            Me.Columns.Add(Me.dcStpL)
            
            Me.dcStpO = New System.Data.DataColumn("StpO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpO.MaxLength = 1 
            Me.Columns.Add(Me.dcStpO)
            
            Me.dcStpS = New System.Data.DataColumn("StpS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpS.MaxLength = 1 
            Me.Columns.Add(Me.dcStpS)
            
            Me.dcStpV = New System.Data.DataColumn("StpV", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpV.MaxLength = 1 
            Me.Columns.Add(Me.dcStpV)
            
            Me.dcStpW = New System.Data.DataColumn("StpW", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpW.MaxLength = 1 
            Me.Columns.Add(Me.dcStpW)
            
            Me.dcStpComp = New System.Data.DataColumn("StpComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpComp.MaxLength = 1 
            ' StpComp, like RichComp and CompComp, uses the suffix Comp.
            Me.Columns.Add(Me.dcStpComp)
            
            Me.dcStpT = New System.Data.DataColumn("StpT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpT.MaxLength = 1 
            Me.Columns.Add(Me.dcStpT)
            
            Me.dcStpP = New System.Data.DataColumn("StpP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpP.MaxLength = 1 
            ' StpP ends the block. Three suffixes are missing, so the ordinal distance from a Rich
            ' column to its Stp counterpart is not constant; map them by name, not by ordinal.
            Me.Columns.Add(Me.dcStpP)
            
            ' DatVarForn (8) and OraVarForn (6) are a separate pair from DatVarFornTmp and
            ' OraVarFornTmp.
            Me.dcDatVarForn = New System.Data.DataColumn("DatVarForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVarForn and the earlier DatVarFornTmp are both 8 characters wide, so a value
            ' copied between them always fits.
            Me.dcDatVarForn.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarForn)
            
            Me.dcOraVarForn = New System.Data.DataColumn("OraVarForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarForn.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarForn)
            
            ' DatCtrl, OraCtrl and SiglaOpCtrl have widths 8, 6 and 10, matching Var_Data,
            ' Var_Ora and Var_SiglaOp, so a value from one triple fits the other.
            Me.dcDatCtrl = New System.Data.DataColumn("DatCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The Ctrl names are not built from one prefix: DatCtrl, OraCtrl, SiglaOpCtrl. The Sta
            ' names use a different pattern: Data_Sta, Ora_Sta, SiglaOp_Sta.
            Me.dcDatCtrl.MaxLength = 8 
            Me.Columns.Add(Me.dcDatCtrl)
            
            Me.dcOraCtrl = New System.Data.DataColumn("OraCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraCtrl.MaxLength = 6 
            Me.Columns.Add(Me.dcOraCtrl)
            
            Me.dcSiglaOpCtrl = New System.Data.DataColumn("SiglaOpCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSiglaOpCtrl.MaxLength = 10 
            Me.Columns.Add(Me.dcSiglaOpCtrl)
            
            ' Data_Sta, Ora_Sta and SiglaOp_Sta have the same widths, 8, 6 and 10.
            Me.dcData_Sta = New System.Data.DataColumn("Data_Sta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Data_Sta starts with Data and an underscore, not DatVar. Name lookups must match
            ' this spelling.
            Me.dcData_Sta.MaxLength = 8 
            Me.Columns.Add(Me.dcData_Sta)
            
            Me.dcOra_Sta = New System.Data.DataColumn("Ora_Sta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOra_Sta.MaxLength = 6 
            Me.Columns.Add(Me.dcOra_Sta)
            
            Me.dcSiglaOp_Sta = New System.Data.DataColumn("SiglaOp_Sta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSiglaOp_Sta.MaxLength = 10 
            Me.Columns.Add(Me.dcSiglaOp_Sta)
            
            ' SiglaOp_Sca has no date or time column beside it. Only the 10-character value is
            ' kept.
            Me.dcSiglaOp_Sca = New System.Data.DataColumn("SiglaOp_Sca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSiglaOp_Sca.MaxLength = 10 
            ' SiglaOp_Sca and SiglaOp_Sta differ by one letter. Both take ten characters.
            Me.Columns.Add(Me.dcSiglaOp_Sca)
            
            ' Messaggi26 is an Int16 kept separately from Messaggi. Changing one does not
            ' affect the other.
            Me.dcMessaggi26 = New System.Data.DataColumn("Messaggi26", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Messaggi26 has the same Int16 range as Messaggi, and each column is checked against
            ' it on its own.
            Me.Columns.Add(Me.dcMessaggi26)
            
            Me.dcDatVarRicTrasfYes = New System.Data.DataColumn("DatVarRicTrasfYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVarRicTrasfYes takes 8 characters. Its name carries the Yes suffix, but it is not
            ' part of the RicTrasf answer triple.
            Me.dcDatVarRicTrasfYes.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarRicTrasfYes)
            
            Me.dcOraVarRicTrasfYes = New System.Data.DataColumn("OraVarRicTrasfYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarRicTrasfYes.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarRicTrasfYes)
            
            ' The C_Old series repeats the section suffixes A to T. C_OldN, C_OldM, C_OldG,
            ' C_OldQ and C_OldP are added much later, so the series is not contiguous by
            ' ordinal and is not in alphabetical order.
            Me.dcC_OldA = New System.Data.DataColumn("C_OldA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' C_OldA begins the first part of the C_Old series: 19 columns, from C_OldA to C_OldT.
            ' The other five, C_OldN, C_OldM, C_OldG, C_OldQ and C_OldP, come later.
            Me.dcC_OldA.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldA)
            
            Me.dcC_OldA_S3A = New System.Data.DataColumn("C_OldA_S3A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldA_S3A.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldA_S3A)
            
            Me.dcC_OldC = New System.Data.DataColumn("C_OldC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldC.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldC)
            
            Me.dcC_OldD = New System.Data.DataColumn("C_OldD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldD.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldD)
            
            Me.dcC_OldE = New System.Data.DataColumn("C_OldE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldE.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldE)
            
            Me.dcC_OldF = New System.Data.DataColumn("C_OldF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldF.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldF)
            
            Me.dcC_OldF_S1 = New System.Data.DataColumn("C_OldF_S1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldF_S1.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldF_S1)
            
            Me.dcC_OldF_S2 = New System.Data.DataColumn("C_OldF_S2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldF_S2.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldF_S2)
            
            Me.dcC_OldF_S6 = New System.Data.DataColumn("C_OldF_S6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldF_S6.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldF_S6)
            
            Me.dcC_OldH = New System.Data.DataColumn("C_OldH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldH.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldH)
            
            Me.dcC_OldJ = New System.Data.DataColumn("C_OldJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldJ.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldJ)
            
            Me.dcC_OldK = New System.Data.DataColumn("C_OldK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldK.MaxLength = 1 
            ' C_OldK is followed directly by C_OldL; there is no C_OldVM or C_OldVN. The later
            ' C_OldN and C_OldM use one letter, so "C_Old" & "VN" finds nothing.
            Me.Columns.Add(Me.dcC_OldK)
            
            Me.dcC_OldL = New System.Data.DataColumn("C_OldL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldL.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldL)
            
            Me.dcC_OldO = New System.Data.DataColumn("C_OldO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldO.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldO)
            
            Me.dcC_OldS = New System.Data.DataColumn("C_OldS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldS.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldS)
            
            Me.dcC_OldV = New System.Data.DataColumn("C_OldV", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldV.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldV)
            
            Me.dcC_OldW = New System.Data.DataColumn("C_OldW", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldW.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldW)
            
            Me.dcC_OldComp = New System.Data.DataColumn("C_OldComp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldComp.MaxLength = 1 
            ' C_OldComp uses the same Comp suffix as RichComp, CompComp and StpComp.
            Me.Columns.Add(Me.dcC_OldComp)
            
            Me.dcC_OldT = New System.Data.DataColumn("C_OldT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldT.MaxLength = 1 
            ' C_OldT ends the first C_Old part, and the Ric26PR date and time pair follows.
            Me.Columns.Add(Me.dcC_OldT)
            
            ' DatVarRic26PR (8) and OraVarRic26PR (6) are separate from the Ric26PR answer
            ' triple that follows. Setting an answer does not fill them.
            Me.dcDatVarRic26PR = New System.Data.DataColumn("DatVarRic26PR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarRic26PR.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarRic26PR)
            
            Me.dcOraVarRic26PR = New System.Data.DataColumn("OraVarRic26PR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarRic26PR.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarRic26PR)
            
            Me.dcChkLst_Ric26PRYes = New System.Data.DataColumn("ChkLst_Ric26PRYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Ric26PRYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Ric26PRYes)
            
            Me.dcChkLst_Ric26PRNo = New System.Data.DataColumn("ChkLst_Ric26PRNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Ric26PRNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_Ric26PRNo)
            
            Me.dcChkLst_Ric26PRUnNec = New System.Data.DataColumn("ChkLst_Ric26PRUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Ric26PRUnNec.MaxLength = 1 
            ' ChkLst_Ric26PRUnNec closes this triple, and the Perd triple follows directly.
            Me.Columns.Add(Me.dcChkLst_Ric26PRUnNec)
            
            Me.dcChkLst_PerdYes = New System.Data.DataColumn("ChkLst_PerdYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerdYes.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_PerdYes)
            
            Me.dcChkLst_PerdNo = New System.Data.DataColumn("ChkLst_PerdNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerdNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_PerdNo)
            
            Me.dcChkLst_PerdUnNec = New System.Data.DataColumn("ChkLst_PerdUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerdUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_PerdUnNec)
            
            ' DatVarPerd and OraVarPerd come after the Perd triple, not before it as the
            ' Ric26PR pair does.
            Me.dcDatVarPerd = New System.Data.DataColumn("DatVarPerd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarPerd.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarPerd)
            
            Me.dcOraVarPerd = New System.Data.DataColumn("OraVarPerd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarPerd.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarPerd)
            
            ' TipoCont is Int16 and allows null.
            Me.dcTipoCont = New System.Data.DataColumn("TipoCont", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoCont is Int16 and the CodFisInt column right after it is text. A new row holds
            ' DBNull in both.
            Me.Columns.Add(Me.dcTipoCont)
            
            ' CodFisInt holds at most 16 characters. A longer value throws instead of being
            ' cut.
            Me.dcCodFisInt = New System.Data.DataColumn("CodFisInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sixteen characters: a 16-character code fits exactly, and a 17-character one throws.
            Me.dcCodFisInt.MaxLength = 16 
            Me.Columns.Add(Me.dcCodFisInt)
            
            ' CognomeInt allows 60 characters and NomeInt 20. Values copied in from elsewhere
            ' must already fit, or the assignment throws ArgumentException.
            Me.dcCognomeInt = New System.Data.DataColumn("CognomeInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A 60-character surname fits, and a 61st character throws. NomeInt below allows a
            ' third of that.
            Me.dcCognomeInt.MaxLength = 60 
            Me.Columns.Add(Me.dcCognomeInt)
            
            Me.dcNomeInt = New System.Data.DataColumn("NomeInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInt.MaxLength = 20 
            ' NomeInt has the same 20-character width as Annotazioni.
            Me.Columns.Add(Me.dcNomeInt)
            
            ' FirmaInt is Int16, not a one-character string. A text value assigned here must
            ' convert to a whole number, otherwise it is rejected.
            Me.dcFirmaInt = New System.Data.DataColumn("FirmaInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FirmaInt sits between the text columns NomeInt and TitoloInt. Code that copies this
            ' group as strings must convert it on its own.
            Me.Columns.Add(Me.dcFirmaInt)
            
            ' TitoloInt is 8 characters of text.
            Me.dcTitoloInt = New System.Data.DataColumn("TitoloInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Eight characters: "ABCDEFGH" fits, and a ninth character throws.
            Me.dcTitoloInt.MaxLength = 8 
            Me.Columns.Add(Me.dcTitoloInt)
            
            ' Calcolo_Altri is an Int16 separate from Calcolo. The two are written
            ' independently.
            Me.dcCalcolo_Altri = New System.Data.DataColumn("Calcolo_Altri", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calcolo_Altri, like Calcolo, stays DBNull in a new row until it is set.
            Me.Columns.Add(Me.dcCalcolo_Altri)
            
            ' DicCompilata is a one-character string, while Infedele and StatoMessaggi below
            ' are Int16. Compare each with the matching kind of value.
            Me.dcDicCompilata = New System.Data.DataColumn("DicCompilata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDicCompilata.MaxLength = 1 
            Me.Columns.Add(Me.dcDicCompilata)
            
            Me.dcInfedele = New System.Data.DataColumn("Infedele", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcInfedele)
            
            ' The StatoMessaggi columns are all Int16 and allow null. StatoMessaggiVL_VX and
            ' StatoMessaggiVV_VZ each hold one value for two suffixes, so there is no separate
            ' StatoMessaggiVX or StatoMessaggiVZ.
            Me.dcStatoMessaggi = New System.Data.DataColumn("StatoMessaggi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggi starts as DBNull. The per-section StatoMessaggi columns added later
            ' also start as DBNull, and none of them updates this one.
            Me.Columns.Add(Me.dcStatoMessaggi)
            
            ' Var_DataAntiE (8) and Var_OraAntiE (6) follow the Var_Data and Var_Ora widths.
            Me.dcVar_DataAntiE = New System.Data.DataColumn("Var_DataAntiE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataAntiE.MaxLength = 8 
            Me.Columns.Add(Me.dcVar_DataAntiE)
            
            Me.dcVar_OraAntiE = New System.Data.DataColumn("Var_OraAntiE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraAntiE.MaxLength = 6 
            Me.Columns.Add(Me.dcVar_OraAntiE)
            
            ' C_OldN, C_OldM, C_OldG, C_OldQ and C_OldP continue the C_Old series from here,
            ' apart from C_OldA to C_OldT above.
            Me.dcC_OldN = New System.Data.DataColumn("C_OldN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' C_OldN comes first in this late group, then M, G, Q and P. That order matches
            ' neither the alphabet nor the Rich series.
            Me.dcC_OldN.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldN)
            
            Me.dcC_OldM = New System.Data.DataColumn("C_OldM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldM.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldM)
            
            Me.dcC_OldG = New System.Data.DataColumn("C_OldG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldG.MaxLength = 1 
            Me.Columns.Add(Me.dcC_OldG)
            
            Me.dcC_OldQ = New System.Data.DataColumn("C_OldQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldQ.MaxLength = 1 
            ' C_OldQ is added here, while RichQ, CompQ and StpQ are added together further down.
            Me.Columns.Add(Me.dcC_OldQ)
            
            Me.dcC_OldP = New System.Data.DataColumn("C_OldP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcC_OldP.MaxLength = 1 
            ' C_OldP is the last C_Old column, making 24 in all: 19 above and 5 here.
            Me.Columns.Add(Me.dcC_OldP)
            
            ' DatVarVXdaF24 and OraVarVXdaF24 are another 8 and 6 pair, independent of
            ' DatVarF24 and OraVarF24.
            Me.dcDatVarVXdaF24 = New System.Data.DataColumn("DatVarVXdaF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarVXdaF24.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarVXdaF24)
            
            Me.dcOraVarVXdaF24 = New System.Data.DataColumn("OraVarVXdaF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarVXdaF24.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarVXdaF24)
            
            Me.dcStatoMessaggiANA = New System.Data.DataColumn("StatoMessaggiANA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiANA and StatoMessaggiIMP use three-letter suffixes. The others in this
            ' run use V plus a letter, except A and D, which have single letters.
            Me.Columns.Add(Me.dcStatoMessaggiANA)
            
            Me.dcStatoMessaggiIMP = New System.Data.DataColumn("StatoMessaggiIMP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiIMP)
            
            Me.dcStatoMessaggiVA = New System.Data.DataColumn("StatoMessaggiVA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiVA begins the V suffixes: VA, VC, VD, VE, VF, VG, VH, VK, VL_VX, VN,
            ' VS, VT and VV_VZ, with VQ and VP added later. There is no StatoMessaggiVJ, VM, VO,
            ' VR, VW or VY, although Comp_VJ, Comp_VM, Comp_VO, Comp_VR, Comp_VW and Comp_VY
            ' exist.
            Me.Columns.Add(Me.dcStatoMessaggiVA)
            
            Me.dcStatoMessaggiVC = New System.Data.DataColumn("StatoMessaggiVC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVC)
            
            Me.dcStatoMessaggiVD = New System.Data.DataColumn("StatoMessaggiVD", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVD)
            
            Me.dcStatoMessaggiVE = New System.Data.DataColumn("StatoMessaggiVE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVE)
            
            Me.dcStatoMessaggiVF = New System.Data.DataColumn("StatoMessaggiVF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVF)
            
            Me.dcStatoMessaggiVG = New System.Data.DataColumn("StatoMessaggiVG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVG)
            
            Me.dcStatoMessaggiVH = New System.Data.DataColumn("StatoMessaggiVH", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVH)
            
            Me.dcStatoMessaggiVK = New System.Data.DataColumn("StatoMessaggiVK", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiVK is followed by StatoMessaggiVL_VX. A lookup of StatoMessaggiVL on
            ' its own finds nothing.
            Me.Columns.Add(Me.dcStatoMessaggiVK)
            
            ' One Int16 serves both VL and VX. Code that expects a column per suffix has to
            ' map both to StatoMessaggiVL_VX.
            Me.dcStatoMessaggiVL_VX = New System.Data.DataColumn("StatoMessaggiVL_VX", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVL_VX)
            
            Me.dcStatoMessaggiVN = New System.Data.DataColumn("StatoMessaggiVN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVN)
            
            Me.dcStatoMessaggiVS = New System.Data.DataColumn("StatoMessaggiVS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVS)
            
            Me.dcStatoMessaggiVT = New System.Data.DataColumn("StatoMessaggiVT", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVT)
            
            ' StatoMessaggiVV_VZ likewise holds one value for VV and VZ together.
            Me.dcStatoMessaggiVV_VZ = New System.Data.DataColumn("StatoMessaggiVV_VZ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVV_VZ)
            
            Me.dcStatoMessaggiA = New System.Data.DataColumn("StatoMessaggiA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiA and StatoMessaggiD have single-letter suffixes without V, so they are
            ' different columns from StatoMessaggiVA and StatoMessaggiVD.
            Me.Columns.Add(Me.dcStatoMessaggiA)
            
            Me.dcStatoMessaggiD = New System.Data.DataColumn("StatoMessaggiD", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiD)
            
            ' DatVarImpCaFi and OraVarImpCaFi are stored apart from the ImpCaFi triple and
            ' from ImpCasFiscEseguito. Each is written separately.
            Me.dcDatVarImpCaFi = New System.Data.DataColumn("DatVarImpCaFi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarImpCaFi.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarImpCaFi)
            
            Me.dcOraVarImpCaFi = New System.Data.DataColumn("OraVarImpCaFi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarImpCaFi.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarImpCaFi)
            
            Me.dcChkLst_ImpCaFiYes = New System.Data.DataColumn("ChkLst_ImpCaFiYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiYes.MaxLength = 1 
            ' A name search for "ImpCaFi" finds this triple and its date and time pair, but not
            ' ImpCasFiscEseguito, whose spelling differs.
            Me.Columns.Add(Me.dcChkLst_ImpCaFiYes)
            
            Me.dcChkLst_ImpCaFiNo = New System.Data.DataColumn("ChkLst_ImpCaFiNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ImpCaFiNo)
            
            Me.dcChkLst_ImpCaFiUnNec = New System.Data.DataColumn("ChkLst_ImpCaFiUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_ImpCaFiUnNec)
            
            Me.dcChkLst_SpecEnoYes = New System.Data.DataColumn("ChkLst_SpecEnoYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SpecEnoYes.MaxLength = 1 
            ' ChkLst_SpecEnoYes begins the second Spec triple. The first, SpecAgr, is far above,
            ' and SpecOleo comes later.
            Me.Columns.Add(Me.dcChkLst_SpecEnoYes)
            
            Me.dcChkLst_SpecEnoNo = New System.Data.DataColumn("ChkLst_SpecEnoNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SpecEnoNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_SpecEnoNo)
            
            Me.dcChkLst_SpecEnoUnNec = New System.Data.DataColumn("ChkLst_SpecEnoUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SpecEnoUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_SpecEnoUnNec)
            
            ' DatVarISA and OraVarISA are a separate pair. The ChkLst_ISA triple added earlier
            ' does not update them.
            Me.dcDatVarISA = New System.Data.DataColumn("DatVarISA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarISA.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarISA)
            
            Me.dcOraVarISA = New System.Data.DataColumn("OraVarISA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarISA.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarISA)
            
            ' RichQ, CompQ, Comp_VQ, NumVQ, StpQ and StatoMessaggiVQ sit together here, away
            ' from their series. Each still follows its series' type and width.
            Me.dcRichQ = New System.Data.DataColumn("RichQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRichQ.MaxLength = 1 
            ' RichQ is the 24th Rich column and the only one outside the block at ordinals 14 to
            ' 36.
            Me.Columns.Add(Me.dcRichQ)
            
            Me.dcCompQ = New System.Data.DataColumn("CompQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompQ.MaxLength = 1 
            ' CompQ directly follows RichQ, so here the distance from Rich to Comp is one ordinal
            ' instead of 23.
            Me.Columns.Add(Me.dcCompQ)
            
            Me.dcComp_VQ = New System.Data.DataColumn("Comp_VQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_VQ.MaxLength = 1 
            ' Comp_VQ is the 23rd Comp_V column and sits apart from the 22 at ordinals 60 to 81.
            Me.Columns.Add(Me.dcComp_VQ)
            
            Me.dcNumVQ = New System.Data.DataColumn("NumVQ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumVQ is Int16, like NumVG and NumVP.
            Me.Columns.Add(Me.dcNumVQ)
            
            Me.dcStpQ = New System.Data.DataColumn("StpQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStpQ.MaxLength = 1 
            ' StpQ is the 21st Stp column.
            Me.Columns.Add(Me.dcStpQ)
            
            Me.dcStatoMessaggiVQ = New System.Data.DataColumn("StatoMessaggiVQ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiVQ)
            
            ' FlagEsoneroVistoConf is Int16, while EsoneroVistoConf below is a one-character
            ' string. The two differ in type and are set independently.
            Me.dcFlagEsoneroVistoConf = New System.Data.DataColumn("FlagEsoneroVistoConf", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagEsoneroVistoConf)
            
            Me.dcEsoneroVistoConf = New System.Data.DataColumn("EsoneroVistoConf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcEsoneroVistoConf.MaxLength = 1 
            Me.Columns.Add(Me.dcEsoneroVistoConf)
            
            ' SocIvaGruppo is one character. IVATrasfSocIvaGruppo below is Int64 and is not
            ' derived from it.
            Me.dcSocIvaGruppo = New System.Data.DataColumn("SocIvaGruppo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSocIvaGruppo.MaxLength = 1 
            Me.Columns.Add(Me.dcSocIvaGruppo)
            
            ' Int64, like ChkLstB_IvaDov, with the same range and null allowed.
            Me.dcIVATrasfSocIvaGruppo = New System.Data.DataColumn("IVATrasfSocIvaGruppo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The table has exactly two Int64 columns: this one and ChkLstB_IvaDov.
            Me.Columns.Add(Me.dcIVATrasfSocIvaGruppo)
            
            Me.dcStatoMessaggiVP = New System.Data.DataColumn("StatoMessaggiVP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiVP is added after the Q group, apart from the other StatoMessaggi
            ' columns.
            Me.Columns.Add(Me.dcStatoMessaggiVP)
            
            ' DatVarCompVP and OraVarCompVP follow the 8 and 6 pattern and are separate from
            ' Comp_VP.
            Me.dcDatVarCompVP = New System.Data.DataColumn("DatVarCompVP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCompVP.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarCompVP)
            
            Me.dcOraVarCompVP = New System.Data.DataColumn("OraVarCompVP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCompVP.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarCompVP)
            
            ' ImpCasFiscEseguito is one character and independent of the ImpCaFi triple.
            Me.dcImpCasFiscEseguito = New System.Data.DataColumn("ImpCasFiscEseguito", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpCasFiscEseguito.MaxLength = 1 
            Me.Columns.Add(Me.dcImpCasFiscEseguito)
            
            Me.dcChkLst_SpecOleoYes = New System.Data.DataColumn("ChkLst_SpecOleoYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SpecOleoYes.MaxLength = 1 
            ' The SpecOleo triple is the last Yes, No and UnNec triple in the table.
            Me.Columns.Add(Me.dcChkLst_SpecOleoYes)
            
            Me.dcChkLst_SpecOleoNo = New System.Data.DataColumn("ChkLst_SpecOleoNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SpecOleoNo.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_SpecOleoNo)
            
            Me.dcChkLst_SpecOleoUnNec = New System.Data.DataColumn("ChkLst_SpecOleoUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_SpecOleoUnNec.MaxLength = 1 
            Me.Columns.Add(Me.dcChkLst_SpecOleoUnNec)
            
            ' ConsideraVersato is Int16 and allows null, so a reader has to check for DBNull
            ' before converting.
            Me.dcConsideraVersato = New System.Data.DataColumn("ConsideraVersato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConsideraVersato)
            
            ' StatoArchModIva, StatoArchImpegno and StatoArchModIva26PR are independent Int16
            ' columns that allow null.
            Me.dcStatoArchModIva = New System.Data.DataColumn("StatoArchModIva", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoArchModIva)
            
            Me.dcStatoArchImpegno = New System.Data.DataColumn("StatoArchImpegno", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoArchImpegno)
            
            Me.dcStatoArchModIva26PR = New System.Data.DataColumn("StatoArchModIva26PR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoArchModIva26PR)
            
            ' DatVarArch, OraVarArch and SiglaOpArch use the 8, 6 and 10 widths. The 26PR
            ' triple below mirrors them and changes separately.
            Me.dcDatVarArch = New System.Data.DataColumn("DatVarArch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarArch.MaxLength = 8 
            Me.Columns.Add(Me.dcDatVarArch)
            
            Me.dcOraVarArch = New System.Data.DataColumn("OraVarArch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarArch.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarArch)
            
            Me.dcSiglaOpArch = New System.Data.DataColumn("SiglaOpArch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSiglaOpArch.MaxLength = 10 
            Me.Columns.Add(Me.dcSiglaOpArch)
            
            Me.dcDatVarArch26PR = New System.Data.DataColumn("DatVarArch26PR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarArch26PR.MaxLength = 8 
            ' DatVarArch26PR follows SiglaOpArch directly, so the 26PR triple starts where the
            ' base triple ends.
            Me.Columns.Add(Me.dcDatVarArch26PR)
            
            Me.dcOraVarArch26PR = New System.Data.DataColumn("OraVarArch26PR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarArch26PR.MaxLength = 6 
            Me.Columns.Add(Me.dcOraVarArch26PR)
            
            Me.dcSiglaOpArch26PR = New System.Data.DataColumn("SiglaOpArch26PR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSiglaOpArch26PR.MaxLength = 10 
            Me.Columns.Add(Me.dcSiglaOpArch26PR)
            
            ' PubblicaModIva, NotificaModIva and their 26PR variants are four independent
            ' one-character columns.
            Me.dcPubblicaModIva = New System.Data.DataColumn("PubblicaModIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPubblicaModIva.MaxLength = 1 
            Me.Columns.Add(Me.dcPubblicaModIva)
            
            Me.dcNotificaModIva = New System.Data.DataColumn("NotificaModIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNotificaModIva.MaxLength = 1 
            Me.Columns.Add(Me.dcNotificaModIva)
            
            Me.dcPubblicaModIva26PR = New System.Data.DataColumn("PubblicaModIva26PR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPubblicaModIva26PR.MaxLength = 1 
            ' Both 26PR variants come after both base columns, rather than each following its own
            ' base column.
            Me.Columns.Add(Me.dcPubblicaModIva26PR)
            
            Me.dcNotificaModIva26PR = New System.Data.DataColumn("NotificaModIva26PR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNotificaModIva26PR.MaxLength = 1 
            Me.Columns.Add(Me.dcNotificaModIva26PR)
            
            ' AccettProp is one character and allows null, the last such column before the Sys
            ' columns.
            Me.dcAccettProp = New System.Data.DataColumn("AccettProp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccettProp.MaxLength = 1 
            Me.Columns.Add(Me.dcAccettProp)
            
            ' Sys_NumArc is the third member of the primary key. Nothing above sets
            ' AllowDBNull on it, but the primary-key constraint at the end switches null off,
            ' so every row must carry a value of up to 3 characters.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Three characters: "ABC" fits, and "ABCD" throws. Once the key forbids null, an empty
            ' string is still a valid value distinct from DBNull, so it counts as one more
            ' Sys_NumArc value for the uniqueness check.
            Me.dcSys_NumArc.MaxLength = 3 
            ' The unique check compares strings under the table's CaseSensitive setting. If that
            ' is false, which is the DataTable default, keys that differ only in letter case, such
            ' as "ab" and "AB" in ChiavePadre, collide.
            Me.Columns.Add(Me.dcSys_NumArc)
            
            ' Sys_Identity is generated locally. New rows in this table instance get 1, 2, 3
            ' and so on, in the order they are created. Rows that arrive with explicit values
            ' push the counter past the highest value seen: after loading rows numbered 1 to
            ' 40, the next new row gets 41.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AutoIncrement supplies a value for every new row, so this non-null rule only
            ' fails when DBNull is assigned explicitly. The column is not part of the key and
            ' has no unique constraint, so loaded rows that share a Sys_Identity value are
            ' accepted.
            Me.dcSys_Identity.AllowDBNull = false 
            ' AutoIncrement stamps the value when NewRow creates the row, not when Rows.Add runs,
            ' so a row that is created and then discarded still uses up a number. Create three
            ' rows, add only the third, and the added row holds 3.
            Me.dcSys_Identity.AutoIncrement = true 
            ' With seed 1 and step 1, each table instance counts on its own. Two separate
            ' instances both hand out 1 to their first new row.
            Me.dcSys_Identity.AutoIncrementSeed = 1 
            ' With step 1 the values rise by one: 1, 2, 3. The Int32 type caps the counter at
            ' 2,147,483,647.
            Me.dcSys_Identity.AutoIncrementStep = 1 
            ' Sys_Identity is not among the key columns, so Rows.Find cannot locate a row by it.
            Me.Columns.Add(Me.dcSys_Identity)
            
            ' Sys_NumDic refuses DBNull but has no AutoIncrement and no default value. A row
            ' from NewRow therefore holds DBNull here, and Rows.Add throws
            ' NoNullAllowedException until the caller sets a number. It is not in the key, so
            ' many rows may share the same value.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Setting AllowDBNull to false on a column that is not yet in any table always
            ' succeeds. On a table that already held rows with DBNull here, the setter itself
            ' would throw.
            Me.dcSys_NumDic.AllowDBNull = false 
            ' Sys_NumDic is Int32, so it accepts values up to 2,147,483,647, far beyond the 32,767
            ' of the Int16 columns.
            Me.Columns.Add(Me.dcSys_NumDic)
            
            ' This constraint comes after every column has been added, because a constraint
            ' may only name columns that already belong to this table; placed any earlier,
            ' adding it throws. The final true makes it the table's primary key, made of
            ' ChiavePadre, ChiaveCustom and Sys_NumArc in that order. Those three columns then
            ' refuse DBNull. A second row with the same three values raises
            ' ConstraintException, either when it is added or on the edit that creates the
            ' clash.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_088", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
            
        End Sub
    End Class
End Class

' Defines the typed table and typed row for the _F24_001 table of dsTraVer_Dichiarazione, built on
' the framework's DataTableBase and DataRowBase. The table exposes each column as a read-only
' property returning a DataColumn held in a dc field, plus typed wrappers to count, index, create,
' add, remove, enumerate and look up rows by key. NewRow goes through the overridden
' NewRowFromBuilder, whose _F24_001Row constructor caches the owning table. Row properties reach
' their cells by handing that table's column object and column name to base helpers. Option Strict
' Off makes conversion mismatches here surface at run time, not compile time.
Option Strict Off
Option Explicit On


Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _F24_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each ...Column property returns the DataColumn held in its dc field instead of searching
        ''' Columns by name, so repeated calls give the same object. The row class indexes cells
        ''' with these objects through Item, so a getter must hand back the column instance that
        ''' belongs to this very table; a column from another table, even with the same name, would
        ''' make Item fail.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors follow the order of their dc fields, not any pairing of names: DatVar is here
        ''' while OraVarColumn is declared far below, next to Codif. Nothing in this class links the
        ''' two values.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        ''' <summary>
        ''' OldOraVar and OraVar are two separate columns with separate dc fields; this class copies
        ''' nothing from one to the other.
        ''' </summary>
        Public ReadOnly Property OldOraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOldOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' KeyDic is the first of the three values FindByKey passes to Rows.Find, ahead of
        ''' Sys_NumArc and Sys_Storico. The table's primary key must list its columns in that same
        ''' order, or Find compares each value against the wrong column.
        ''' </summary>
        Public ReadOnly Property KeyDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyDic
            End Get
        End Property
        
        ''' <summary>
        ''' Despite the Key prefix, KeyRagSoc is not among the values FindByKey passes to Rows.Find.
        ''' </summary>
        Public ReadOnly Property KeyRagSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyRagSoc
            End Get
        End Property
        
        ''' <summary>
        ''' Like KeyRagSoc, KeyCodFis plays no part in FindByKey; lookups by this column have to go
        ''' through other DataTable means such as Select.
        ''' </summary>
        Public ReadOnly Property KeyCodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property
        
        Public ReadOnly Property SubInsColumn() As System.Data.DataColumn
            Get
                Return Me.dcSubIns
            End Get
        End Property
        
        ''' <summary>
        ''' Modello and Tipo are the two columns whose row properties in this file are typed Short
        ''' and read through GetFieldShort; every other row property here is String.
        ''' </summary>
        Public ReadOnly Property ModelloColumn() As System.Data.DataColumn
            Get
                Return Me.dcModello
            End Get
        End Property
        
        ''' <summary>
        ''' Tipo is distinct from TipoDich, TipoDichIrap, TipoDichCNM and TipoDichSemp770 further
        ''' down; each has its own dc field.
        ''' </summary>
        Public ReadOnly Property TipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property ParIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property
        
        Public ReadOnly Property CodAnagColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnag
            End Get
        End Property
        
        Public ReadOnly Property CognomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcCognome
            End Get
        End Property
        
        Public ReadOnly Property NomeColumn() As System.Data.DataColumn
            Get
                Return Me.dcNome
            End Get
        End Property
        
        Public ReadOnly Property DatNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatNas
            End Get
        End Property
        
        Public ReadOnly Property SessoColumn() As System.Data.DataColumn
            Get
                Return Me.dcSesso
            End Get
        End Property
        
        Public ReadOnly Property CodComNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComNas
            End Get
        End Property
        
        Public ReadOnly Property ComNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcComNas
            End Get
        End Property
        
        Public ReadOnly Property ProNasColumn() As System.Data.DataColumn
            Get
                Return Me.dcProNas
            End Get
        End Property
        
        ''' <summary>
        ''' RagSoc is its own column; KeyRagSoc above is a separate column, and this class keeps no
        ''' link between the two.
        ''' </summary>
        Public ReadOnly Property RagSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcRagSoc
            End Get
        End Property
        
        Public ReadOnly Property NaturaColumn() As System.Data.DataColumn
            Get
                Return Me.dcNatura
            End Get
        End Property
        
        Public ReadOnly Property IndFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndFis
            End Get
        End Property
        
        Public ReadOnly Property CapFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapFis
            End Get
        End Property
        
        Public ReadOnly Property CodComFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComFis
            End Get
        End Property
        
        Public ReadOnly Property ComFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcComFis
            End Get
        End Property
        
        Public ReadOnly Property ProFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcProFis
            End Get
        End Property
        
        Public ReadOnly Property IndLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndLeg
            End Get
        End Property
        
        Public ReadOnly Property CapLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapLeg
            End Get
        End Property
        
        Public ReadOnly Property CodComLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComLeg
            End Get
        End Property
        
        Public ReadOnly Property ComLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcComLeg
            End Get
        End Property
        
        Public ReadOnly Property ProLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcProLeg
            End Get
        End Property
        
        Public ReadOnly Property PreTelColumn() As System.Data.DataColumn
            Get
                Return Me.dcPreTel
            End Get
        End Property
        
        Public ReadOnly Property NumTelColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumTel
            End Get
        End Property
        
        ''' <summary>
        ''' The filler accessors mix casing: FILLER00 and FILLER01 versus Filler02 through Filler09.
        ''' VB identifiers ignore case, so adding a property named, for example, Filler01Column
        ''' would clash with FILLER01Column.
        ''' </summary>
        Public ReadOnly Property Filler02Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property AnnImpNoSolColumn() As System.Data.DataColumn
            Get
                Return Me.dcAnnImpNoSol
            End Get
        End Property
        
        Public ReadOnly Property EMailColumn() As System.Data.DataColumn
            Get
                Return Me.dcEMail
            End Get
        End Property
        
        Public ReadOnly Property FILLER00Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER00
            End Get
        End Property
        
        ''' <summary>
        ''' From CodFisDic through ProResDic the accessors repeat personal-data names from above
        ''' with a Dic suffix. Each is a separate column with its own field, and nothing in this
        ''' class keeps the two sets in step.
        ''' </summary>
        Public ReadOnly Property CodFisDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisDic
            End Get
        End Property
        
        Public ReadOnly Property CaricaDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCaricaDic
            End Get
        End Property
        
        Public ReadOnly Property CognomeDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCognomeDic
            End Get
        End Property
        
        Public ReadOnly Property NomeDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcNomeDic
            End Get
        End Property
        
        Public ReadOnly Property DatNasDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatNasDic
            End Get
        End Property
        
        Public ReadOnly Property SessoDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSessoDic
            End Get
        End Property
        
        Public ReadOnly Property CodComNasDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComNasDic
            End Get
        End Property
        
        Public ReadOnly Property ComNasDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcComNasDic
            End Get
        End Property
        
        Public ReadOnly Property ProNasDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcProNasDic
            End Get
        End Property
        
        Public ReadOnly Property IndResDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndResDic
            End Get
        End Property
        
        Public ReadOnly Property CapResDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapResDic
            End Get
        End Property
        
        Public ReadOnly Property CodComResDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComResDic
            End Get
        End Property
        
        Public ReadOnly Property ComResDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcComResDic
            End Get
        End Property
        
        Public ReadOnly Property ProResDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcProResDic
            End Get
        End Property
        
        Public ReadOnly Property PresentaColumn() As System.Data.DataColumn
            Get
                Return Me.dcPresenta
            End Get
        End Property
        
        Public ReadOnly Property CodCAFColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCAF
            End Get
        End Property
        
        Public ReadOnly Property RifConvColumn() As System.Data.DataColumn
            Get
                Return Me.dcRifConv
            End Get
        End Property
        
        Public ReadOnly Property CodFisSocDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisSocDic
            End Get
        End Property
        
        ''' <summary>
        ''' NonInviareMail, MailInviataTelem and MailInviataAnnIva are exposed only as plain
        ''' columns; this class attaches no rule to them.
        ''' </summary>
        Public ReadOnly Property NonInviareMailColumn() As System.Data.DataColumn
            Get
                Return Me.dcNonInviareMail
            End Get
        End Property
        
        Public ReadOnly Property MailInviataTelemColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataTelem
            End Get
        End Property
        
        Public ReadOnly Property MailInviataAnnIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataAnnIva
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property
        
        Public ReadOnly Property Filler05Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller05
            End Get
        End Property
        
        Public ReadOnly Property FILLER01Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER01
            End Get
        End Property
        
        ''' <summary>
        ''' The prefix/number accessors here and the single Telefono, TelefonoCom, TelefonoComIva
        ''' and FaxCom columns near the end are all independent columns; this class derives none
        ''' from another.
        ''' </summary>
        Public ReadOnly Property PreTelComColumn() As System.Data.DataColumn
            Get
                Return Me.dcPreTelCom
            End Get
        End Property
        
        Public ReadOnly Property NumTelComColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumTelCom
            End Get
        End Property
        
        Public ReadOnly Property PreFaxComColumn() As System.Data.DataColumn
            Get
                Return Me.dcPreFaxCom
            End Get
        End Property
        
        Public ReadOnly Property NumFaxComColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumFaxCom
            End Get
        End Property
        
        Public ReadOnly Property PreTelComIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcPreTelComIva
            End Get
        End Property
        
        Public ReadOnly Property NumTelComIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumTelComIva
            End Get
        End Property
        
        Public ReadOnly Property NatGiuColumn() As System.Data.DataColumn
            Get
                Return Me.dcNatGiu
            End Get
        End Property
        
        Public ReadOnly Property CodAnaDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaDic
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarCarDic
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaDic
            End Get
        End Property
        
        Public ReadOnly Property CodEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property
        
        Public ReadOnly Property DesEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcDesEst
            End Get
        End Property
        
        Public ReadOnly Property NumIdIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumIdIva
            End Get
        End Property
        
        Public ReadOnly Property Filler06Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarCarDic
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaDic
            End Get
        End Property
        
        Public ReadOnly Property Filler07Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property CodifColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodif
            End Get
        End Property
        
        Public ReadOnly Property DesAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcDesAt
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        ''' <summary>
        ''' TraErrorDCam opens an eight-column DCam group: TraError, DataRif, NumVer and Magg, then
        ''' the N-suffixed DataRif, NumVer and Magg, and finally Var. Code that walks the group by
        ''' name has to use this exact set.
        ''' </summary>
        Public ReadOnly Property TraErrorDCamColumn() As System.Data.DataColumn
            Get
                Return Me.dcTraErrorDCam
            End Get
        End Property
        
        Public ReadOnly Property DataRifDCamColumn() As System.Data.DataColumn
            Get
                Return Me.dcDataRifDCam
            End Get
        End Property
        
        Public ReadOnly Property NumVerDCamColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumVerDCam
            End Get
        End Property
        
        Public ReadOnly Property MaggDCamColumn() As System.Data.DataColumn
            Get
                Return Me.dcMaggDCam
            End Get
        End Property
        
        ''' <summary>
        ''' The N-suffixed DCam columns mirror DataRifDCam, NumVerDCam and MaggDCam as separate
        ''' columns; a change to one column is not reflected in its twin by anything in this class.
        ''' </summary>
        Public ReadOnly Property DataRifDCamNColumn() As System.Data.DataColumn
            Get
                Return Me.dcDataRifDCamN
            End Get
        End Property
        
        Public ReadOnly Property NumVerDCamNColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumVerDCamN
            End Get
        End Property
        
        Public ReadOnly Property MaggDCamNColumn() As System.Data.DataColumn
            Get
                Return Me.dcMaggDCamN
            End Get
        End Property
        
        Public ReadOnly Property VarDCamColumn() As System.Data.DataColumn
            Get
                Return Me.dcVarDCam
            End Get
        End Property
        
        ''' <summary>
        ''' The IVS1 group repeats the DCam layout with six columns, TraError, DataRif, NumVer,
        ''' DataRifN, NumVerN and Var, without the Magg pair; IVS2, IVS3 and IVS4 follow with the
        ''' same six names and suffixes 2 to 4.
        ''' </summary>
        Public ReadOnly Property TraErrorIVS1Column() As System.Data.DataColumn
            Get
                Return Me.dcTraErrorIVS1
            End Get
        End Property
        
        Public ReadOnly Property DataRifIVS1Column() As System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS1
            End Get
        End Property
        
        Public ReadOnly Property NumVerIVS1Column() As System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS1
            End Get
        End Property
        
        Public ReadOnly Property DataRifIVS1NColumn() As System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS1N
            End Get
        End Property
        
        Public ReadOnly Property NumVerIVS1NColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS1N
            End Get
        End Property
        
        Public ReadOnly Property VarIVS1Column() As System.Data.DataColumn
            Get
                Return Me.dcVarIVS1
            End Get
        End Property
        
        Public ReadOnly Property TraErrorIVS2Column() As System.Data.DataColumn
            Get
                Return Me.dcTraErrorIVS2
            End Get
        End Property
        
        Public ReadOnly Property DataRifIVS2Column() As System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS2
            End Get
        End Property
        
        Public ReadOnly Property NumVerIVS2Column() As System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS2
            End Get
        End Property
        
        Public ReadOnly Property DataRifIVS2NColumn() As System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS2N
            End Get
        End Property
        
        Public ReadOnly Property NumVerIVS2NColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS2N
            End Get
        End Property
        
        Public ReadOnly Property VarIVS2Column() As System.Data.DataColumn
            Get
                Return Me.dcVarIVS2
            End Get
        End Property
        
        Public ReadOnly Property TraErrorIVS3Column() As System.Data.DataColumn
            Get
                Return Me.dcTraErrorIVS3
            End Get
        End Property
        
        Public ReadOnly Property DataRifIVS3Column() As System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS3
            End Get
        End Property
        
        Public ReadOnly Property NumVerIVS3Column() As System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS3
            End Get
        End Property
        
        Public ReadOnly Property DataRifIVS3NColumn() As System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS3N
            End Get
        End Property
        
        Public ReadOnly Property NumVerIVS3NColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS3N
            End Get
        End Property
        
        Public ReadOnly Property VarIVS3Column() As System.Data.DataColumn
            Get
                Return Me.dcVarIVS3
            End Get
        End Property
        
        Public ReadOnly Property TraErrorIVS4Column() As System.Data.DataColumn
            Get
                Return Me.dcTraErrorIVS4
            End Get
        End Property
        
        Public ReadOnly Property DataRifIVS4Column() As System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS4
            End Get
        End Property
        
        Public ReadOnly Property NumVerIVS4Column() As System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS4
            End Get
        End Property
        
        Public ReadOnly Property DataRifIVS4NColumn() As System.Data.DataColumn
            Get
                Return Me.dcDataRifIVS4N
            End Get
        End Property
        
        Public ReadOnly Property NumVerIVS4NColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumVerIVS4N
            End Get
        End Property
        
        Public ReadOnly Property VarIVS4Column() As System.Data.DataColumn
            Get
                Return Me.dcVarIVS4
            End Get
        End Property
        
        ''' <summary>
        ''' From here to OraVarIVSColumn the accessors come in seven Dat/Ora pairs, for AccIci9,
        ''' SalIci9, Irap1, Irap2, DCam, IvaPar and IVS. Each half of a pair is an independent
        ''' column.
        ''' </summary>
        Public ReadOnly Property DatVarAccIci9Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarAccIci9
            End Get
        End Property
        
        Public ReadOnly Property OraVarAccIci9Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarAccIci9
            End Get
        End Property
        
        Public ReadOnly Property DatVarSalIci9Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarSalIci9
            End Get
        End Property
        
        Public ReadOnly Property OraVarSalIci9Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarSalIci9
            End Get
        End Property
        
        Public ReadOnly Property DatVarIrap1Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarIrap1
            End Get
        End Property
        
        Public ReadOnly Property OraVarIrap1Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarIrap1
            End Get
        End Property
        
        Public ReadOnly Property DatVarIrap2Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarIrap2
            End Get
        End Property
        
        Public ReadOnly Property OraVarIrap2Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarIrap2
            End Get
        End Property
        
        Public ReadOnly Property DatVarDCamColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarDCam
            End Get
        End Property
        
        Public ReadOnly Property OraVarDCamColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarDCam
            End Get
        End Property
        
        Public ReadOnly Property DatVarIvaParColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarIvaPar
            End Get
        End Property
        
        Public ReadOnly Property OraVarIvaParColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarIvaPar
            End Get
        End Property
        
        Public ReadOnly Property DatVarIVSColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarIVS
            End Get
        End Property
        
        Public ReadOnly Property OraVarIVSColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarIVS
            End Get
        End Property
        
        ''' <summary>
        ''' PeriodoOld and Periodo, much further down, are separate columns; this class copies
        ''' nothing between them.
        ''' </summary>
        Public ReadOnly Property PeriodoOldColumn() As System.Data.DataColumn
            Get
                Return Me.dcPeriodoOld
            End Get
        End Property
        
        ''' <summary>
        ''' DatRif1 to DatRif4 alternate with NumRif1 to NumRif4, giving four numbered date/number
        ''' pairs of independent columns.
        ''' </summary>
        Public ReadOnly Property DatRif1Column() As System.Data.DataColumn
            Get
                Return Me.dcDatRif1
            End Get
        End Property
        
        Public ReadOnly Property NumRif1Column() As System.Data.DataColumn
            Get
                Return Me.dcNumRif1
            End Get
        End Property
        
        Public ReadOnly Property DatRif2Column() As System.Data.DataColumn
            Get
                Return Me.dcDatRif2
            End Get
        End Property
        
        Public ReadOnly Property NumRif2Column() As System.Data.DataColumn
            Get
                Return Me.dcNumRif2
            End Get
        End Property
        
        Public ReadOnly Property DatRif3Column() As System.Data.DataColumn
            Get
                Return Me.dcDatRif3
            End Get
        End Property
        
        Public ReadOnly Property NumRif3Column() As System.Data.DataColumn
            Get
                Return Me.dcNumRif3
            End Get
        End Property
        
        Public ReadOnly Property DatRif4Column() As System.Data.DataColumn
            Get
                Return Me.dcDatRif4
            End Get
        End Property
        
        Public ReadOnly Property NumRif4Column() As System.Data.DataColumn
            Get
                Return Me.dcNumRif4
            End Get
        End Property
        
        Public ReadOnly Property CodFisCoobColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisCoob
            End Get
        End Property
        
        ''' <summary>
        ''' CodIdCood keeps its spelling as the column's accessor name; renaming it breaks every
        ''' caller bound to that name.
        ''' </summary>
        Public ReadOnly Property CodIdCoodColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodIdCood
            End Get
        End Property
        
        ''' <summary>
        ''' TipoDich here, and PrgTipoDichRed, PrgTipoDichIrap and PrgTipoDichCNM below, are plain
        ''' columns; no relation between them is enforced in this class.
        ''' </summary>
        Public ReadOnly Property TipoDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property
        
        Public ReadOnly Property PrgTipoDichRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichRed
            End Get
        End Property
        
        Public ReadOnly Property ReddIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddIrap
            End Get
        End Property
        
        Public ReadOnly Property PrgTipoDichIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichIrap
            End Get
        End Property
        
        Public ReadOnly Property TipoDichSemp770Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDichSemp770
            End Get
        End Property
        
        Public ReadOnly Property CorrIntParz770Column() As System.Data.DataColumn
            Get
                Return Me.dcCorrIntParz770
            End Get
        End Property
        
        Public ReadOnly Property TipoDichIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDichIrap
            End Get
        End Property
        
        Public ReadOnly Property TipoDichCNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDichCNM
            End Get
        End Property
        
        ''' <summary>
        ''' ImpDal and ImpAl are two independent columns; this class checks no ordering between
        ''' them.
        ''' </summary>
        Public ReadOnly Property ImpDalColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpDal
            End Get
        End Property
        
        Public ReadOnly Property ImpAlColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpAl
            End Get
        End Property
        
        Public ReadOnly Property SimulazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property
        
        Public ReadOnly Property PrgTipoDichCNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichCNM
            End Get
        End Property
        
        ''' <summary>
        ''' From CodAnaSocDic through ProLegDic the accessors repeat the address names used earlier
        ''' with a Dic suffix, again as columns of their own.
        ''' </summary>
        Public ReadOnly Property CodAnaSocDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaSocDic
            End Get
        End Property
        
        Public ReadOnly Property DenSocDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcDenSocDic
            End Get
        End Property
        
        Public ReadOnly Property IndFisDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndFisDic
            End Get
        End Property
        
        Public ReadOnly Property CapFisDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapFisDic
            End Get
        End Property
        
        Public ReadOnly Property CodComFisDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComFisDic
            End Get
        End Property
        
        Public ReadOnly Property ComFisDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcComFisDic
            End Get
        End Property
        
        Public ReadOnly Property ProFisDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcProFisDic
            End Get
        End Property
        
        Public ReadOnly Property IndLegDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndLegDic
            End Get
        End Property
        
        Public ReadOnly Property CapLegDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapLegDic
            End Get
        End Property
        
        Public ReadOnly Property CodComLegDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComLegDic
            End Get
        End Property
        
        Public ReadOnly Property ComLegDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcComLegDic
            End Get
        End Property
        
        Public ReadOnly Property ProLegDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcProLegDic
            End Get
        End Property
        
        Public ReadOnly Property CapSocialeColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapSociale
            End Get
        End Property
        
        Public ReadOnly Property VariazioneCodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcVariazioneCodFis
            End Get
        End Property
        
        Public ReadOnly Property PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcPeriodo
            End Get
        End Property
        
        Public ReadOnly Property BolliPeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBolliPeriodo
            End Get
        End Property
        
        Public ReadOnly Property Filler08Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller08
            End Get
        End Property
        
        Public ReadOnly Property Filler09Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller09
            End Get
        End Property
        
        ''' <summary>
        ''' The five StatoOTPF24 accessors are independent columns with identical accessor code;
        ''' each has its own field.
        ''' </summary>
        Public ReadOnly Property StatoOTPF24IncPagColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoOTPF24IncPag
            End Get
        End Property
        
        Public ReadOnly Property StatoOTPF24RevIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoOTPF24RevInc
            End Get
        End Property
        
        Public ReadOnly Property StatoOTPF24SommeIscrColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoOTPF24SommeIscr
            End Get
        End Property
        
        Public ReadOnly Property StatoOTPF24ElideInPaColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoOTPF24ElideInPa
            End Get
        End Property
        
        Public ReadOnly Property StatoOTPF24ElideReInColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoOTPF24ElideReIn
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_NumArc and Sys_Storico are the second and third values FindByKey supplies to
        ''' Rows.Find, after KeyDic.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_StoricoColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Storico
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_Identity is not part of the key FindByKey searches on, so a value held here cannot
        ''' be used with FindByKey.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property TelefonoColumn() As System.Data.DataColumn
            Get
                Return Me.dcTelefono
            End Get
        End Property
        
        Public ReadOnly Property TelefonoComIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcTelefonoComIva
            End Get
        End Property
        
        Public ReadOnly Property TelefonoComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTelefonoCom
            End Get
        End Property
        
        Public ReadOnly Property FaxComColumn() As System.Data.DataColumn
            Get
                Return Me.dcFaxCom
            End Get
        End Property
        
        Public ReadOnly Property NumIns_PFColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumIns_PF
            End Get
        End Property
        
        Public ReadOnly Property StatoLavColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoLav
            End Get
        End Property
        
        Public ReadOnly Property PaceFiscaleColumn() As System.Data.DataColumn
            Get
                Return Me.dcPaceFiscale
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so an index
        ''' below Count can still reach a deleted row whose field properties then throw
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes the Rows collection by position; an index below zero or not below Count throws
        ''' IndexOutOfRangeException from Rows. The cast holds because rows in this table are built
        ''' by NewRowFromBuilder, and Rows.Add rejects rows that belong to another table.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _F24_001Row
            Get
                Return CType(Me.Rows(index),_F24_001Row)
            End Get
        End Property
        
        ''' <summary>
        ''' MyBase.Clone copies the schema, not the data, into a new instance of this same type.
        ''' That is why the cast to _F24_001DataTable below succeeds.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _F24_001DataTable = CType(MyBase.Clone,_F24_001DataTable)
            ' The column properties read per-instance dc fields, so InitVars is run on the copy
            ' before it is returned; without it the copy's fields would stay as the base clone
            ' left them, not set from the copy's own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' NewRow builds a detached row with this table's schema by calling the overridden
        ''' NewRowFromBuilder, so the cast to _F24_001Row succeeds. The row is not in Rows, not
        ''' counted and not findable until Add_F24_001Row attaches it.
        ''' </summary>
        Public Function New_F24_001Row() As _F24_001Row
            Return CType(Me.NewRow,_F24_001Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once, the same as Delete followed by AcceptChanges. No
        ''' Deleted row is left behind for change tracking, so use the row's Delete method when the
        ''' removal must be seen as a deletion later. Passing a row not in this table throws.
        ''' </summary>
        Public Sub Remove_F24_001Row(ByVal row As _F24_001Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Rows.Add attaches a row made by New_F24_001Row. It throws if the row already belongs to
        ''' a table. With a primary key set, it also throws a ConstraintException when another row
        ''' already holds the same KeyDic, Sys_NumArc and Sys_Storico.
        ''' </summary>
        Public Sub Add_F24_001Row(ByVal row As _F24_001Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates the Rows collection, so items come out typed as Object; For Each over this
        ''' table can still declare the loop variable as _F24_001Row because every row was built by
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' DataTable calls this from NewRow and when it loads rows, which makes every row in this
        ''' table an _F24_001Row. That is what the casts in Item, New_F24_001Row and FindByKey rely
        ''' on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _F24_001Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type DataTable uses when it builds typed row arrays, so arrays such as
        ''' the result of Select are made as _F24_001Row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_F24_001Row)
        End Function
        
        ''' <summary>
        ''' Lookup by the three-part key in the order KeyDic, Sys_NumArc, Sys_Storico. For example,
        ''' ("A","1","0") finds the row whose key columns hold exactly those values. It returns
        ''' Nothing when no row matches, and Rows.Find throws MissingPrimaryKeyException if the
        ''' table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Sys_NumArc As String, ByVal Sys_Storico As String) As _F24_001Row
            ' The values go in an Object array whose order must match the table's PrimaryKey
            ' columns; CType of a Nothing result is simply Nothing, so callers must test the
            ' return before use.
            Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_NumArc, Sys_Storico}),_F24_001Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    '------------------------------------------------------------------------------
    '--------------      C L A S S   D E C L A R A T I O N      ------------------
    '------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _F24_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        'table to which this row belongs to
        Private dtF24_001 As _F24_001DataTable
        
        ''' <summary>
        ''' Friend, so rows are built only by this assembly, through NewRowFromBuilder; the
        ''' DataRowBuilder ties the new row to the table that called it.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table under its typed class so every property can reach its column
            ' objects without a cast on each access. Should Table not be an _F24_001DataTable,
            ' this cast throws here rather than later.
            Me.dtF24_001 = CType(Me.Table,_F24_001DataTable)
        End Sub
        
        ''' <summary>
        ''' Each row property follows one shape: the getter hands Item(column) and the column's name
        ''' to a base GetField helper, and the setter hands Item(column), the new value and the
        ''' column's name to SetField. The column comes from the table cached in the constructor.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Item is indexed with the DataColumn object from the cached table, not with a
                ' name string, so it skips the name lookup. The name is still passed along for the
                ' helper's own use.
                Return Me.GetFieldString(Me.Item(Me.dtF24_001.FLAGColumn), Me.dtF24_001.FLAGColumn.ColumnName)
            End Get
            Set
                ' Reading Item(column) here requires a row that is not Deleted; on a deleted row
                ' Item throws DeletedRowInaccessibleException before SetField runs. The getters
                ' have the same limit.
                Me.SetField(Me.Item(Me.dtF24_001.FLAGColumn), value, Me.dtF24_001.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_001.DatVarColumn), Me.dtF24_001.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_001.DatVarColumn), value, Me.dtF24_001.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OldOraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_001.OldOraVarColumn), Me.dtF24_001.OldOraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_001.OldOraVarColumn), value, Me.dtF24_001.OldOraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_001.FlagEditColumn), Me.dtF24_001.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_001.FlagEditColumn), value, Me.dtF24_001.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' KeyDic is one of the three key values FindByKey matches. If the table has a primary key,
        ''' a changed value that duplicates another row's KeyDic, Sys_NumArc and Sys_Storico
        ''' combination is rejected once it reaches the row.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_001.KeyDicColumn), Me.dtF24_001.KeyDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_001.KeyDicColumn), value, Me.dtF24_001.KeyDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_001.KeyRagSocColumn), Me.dtF24_001.KeyRagSocColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_001.KeyRagSocColumn), value, Me.dtF24_001.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_001.KeyCodFisColumn), Me.dtF24_001.KeyCodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_001.KeyCodFisColumn), value, Me.dtF24_001.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property SubIns() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtF24_001.SubInsColumn), Me.dtF24_001.SubInsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_001.SubInsColumn), value, Me.dtF24_001.SubInsColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Short, unlike the String properties, and read through GetFieldShort. Under Option Strict
        ''' Off a caller can assign a String or wider number here and the conversion happens, or
        ''' fails, at run time.
        ''' </summary>
        Public Property Modello() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtF24_001.ModelloColumn), Me.dtF24_001.ModelloColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_001.ModelloColumn), value, Me.dtF24_001.ModelloColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short pattern as Modello, through GetFieldShort and SetField, and the last row
        ''' property in this file.
        ''' </summary>
        Public Property Tipo() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtF24_001.TipoColumn), Me.dtF24_001.TipoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtF24_001.TipoColumn), value, Me.dtF24_001.TipoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

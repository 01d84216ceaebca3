Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase
Imports Microsoft.VisualBasic

Partial Public Class dsTmpTraPF
    Inherits DataSetBase
    
    Partial Public Class X803RGDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each ...Column property below returns the DataColumn kept in its field, without lookup
        ''' or copying. The same object comes back on every call, so it can index a row, or be
        ''' passed to ExtTipoCampoOrg, ExtLenCampoOrg and ExtLenDec, without depending on the
        ''' column's name. Renaming a property here does not rename the column in the table.
        ''' </summary>
        Public ReadOnly Property X803_DB7402023TCOColumn() As DataColumn
            Get
                ' Until a column has been stored in the field it holds Nothing, and this getter
                ' then returns Nothing without error. The error only shows later, when that
                ' Nothing is used to index a row, which throws ArgumentNullException.
                Return Me.dcX803_DB7402023TCO
            End Get
        End Property
        
        Public ReadOnly Property X803_FLAGColumn() As DataColumn
            Get
                ' A row read through this column gives DBNull.Value when no value is set.
                ' Converting DBNull.Value to a number or string with CType throws
                ' InvalidCastException, so test the row's IsNull with this column before
                ' converting.
                Return Me.dcX803_FLAG
            End Get
        End Property
        
        Public ReadOnly Property X803_ChiaveColumn() As DataColumn
            Get
                ' Filter and sort strings given to Select or a DataView name the column by its
                ' ColumnName, which need not match the text of this property's name. Those strings
                ' are therefore not kept in step with this property.
                Return Me.dcX803_Chiave
            End Get
        End Property
        
        Public ReadOnly Property X803_CodFisColumn() As DataColumn
            Get
                ' When MaxLength is set on a string column, assigning a longer string through this
                ' column throws ArgumentException and the row keeps its old value. MaxLength has
                ' no effect on columns of other data types.
                Return Me.dcX803_CodFis
            End Get
        End Property
        
        Public ReadOnly Property X803_SubInsColumn() As DataColumn
            Get
                ' A row from NewX803RGRow starts with the returned column's DefaultValue. Changing
                ' DefaultValue therefore affects only rows created after the change and leaves
                ' existing rows as they are.
                Return Me.dcX803_SubIns
            End Get
        End Property
        
        Public ReadOnly Property X803_ImpDalColumn() As DataColumn
            Get
                ' Assigning a value that the column cannot convert to its DataType throws
                ' ArgumentException, and the row's value stays unchanged. For example, this
                ' happens when a non-numeric string is stored into a numeric column.
                Return Me.dcX803_ImpDal
            End Get
        End Property
        
        Public ReadOnly Property X803_ImpAlColumn() As DataColumn
            Get
                ' A row added with AddX803RGRow and not yet accepted has no Original version.
                ' Reading it through this column with DataRowVersion.Original throws
                ' VersionNotFoundException, and HasVersion can tell this beforehand.
                Return Me.dcX803_ImpAl
            End Get
        End Property
        
        Public ReadOnly Property X803_SimulazioneColumn() As DataColumn
            Get
                ' This column belongs to this table alone. Indexing a row of any other table with
                ' it throws ArgumentException, and that includes a table made by Clone, so rows of
                ' a copy must be read with the copy's own getters.
                Return Me.dcX803_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X803_TipoDichColumn() As DataColumn
            Get
                ' Setting ColumnName on the returned object renames the column in its table, and
                ' this getter keeps returning it. Code that reaches the column by the old name
                ' string then throws.
                Return Me.dcX803_TipoDich
            End Get
        End Property
        
        Public ReadOnly Property X803_RipCodifColumn() As DataColumn
            Get
                ' The returned column's DataType can be changed only while the table has no rows.
                ' Once any row holds data, setting it throws.
                Return Me.dcX803_RipCodif
            End Get
        End Property
        
        Public ReadOnly Property X803_G1DesAtColumn() As DataColumn
            Get
                ' Setting AllowDBNull to False on the returned column throws if any row in the
                ' table already holds DBNull for it. After that, assigning DBNull.Value through
                ' this column to a row in the table throws NoNullAllowedException.
                Return Me.dcX803_G1DesAt
            End Get
        End Property
        
        Public ReadOnly Property X803_G1CodifColumn() As DataColumn
            Get
                ' For a row marked deleted, a read through this column with
                ' DataRowVersion.Original still works, while the default Current read throws. This
                ' is how to see what a deleted row held before AcceptChanges.
                Return Me.dcX803_G1Codif
            End Get
        End Property
        
        Public ReadOnly Property X803_TraStudiColumn() As DataColumn
            Get
                ' If the column is removed from Columns, this getter still returns the same
                ' object, now with its Table set to Nothing. Using it to index a row then throws
                ' ArgumentException.
                Return Me.dcX803_TraStudi
            End Get
        End Property
        
        Public ReadOnly Property X803_CausaEsclStudiColumn() As DataColumn
            Get
                ' Entries added to the returned column's ExtendedProperties are the ones
                ' ExtTipoCampoOrg, ExtLenCampoOrg and ExtLenDec read for it. Writing them here
                ' therefore changes what those three report for this column.
                Return Me.dcX803_CausaEsclStudi
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAttGColumn() As DataColumn
            Get
                ' Ordinal on the returned column gives its zero-based position in Columns. Neither
                ' the order of these getters nor any number in their names tells what that
                ' position is.
                Return Me.dcX803_VarAttG
            End Get
        End Property
        
        Public ReadOnly Property X803_CodComColumn() As DataColumn
            Get
                ' Columns.IndexOf with the returned column gives -1 when the column is not part of
                ' this table. That check can be made before the column is used to index rows.
                Return Me.dcX803_CodCom
            End Get
        End Property
        
        Public ReadOnly Property X803_ComAtColumn() As DataColumn
            Get
                ' On a row in state Unchanged, assigning through this column turns the state to
                ' Modified. On a row in state Added, the state stays Added.
                Return Me.dcX803_ComAt
            End Get
        End Property
        
        Public ReadOnly Property X803_IndAtColumn() As DataColumn
            Get
                ' Once ReadOnly is set to True on the returned column, assignments through it
                ' throw ReadOnlyException for rows already in the table.
                Return Me.dcX803_IndAt
            End Get
        End Property
        
        Public ReadOnly Property X803_CapAtColumn() As DataColumn
            Get
                ' Setting Unique on the returned column throws if two rows already share a value
                ' in it. From then on, an assignment or an AddX803RGRow that would repeat a value
                ' throws ConstraintException.
                Return Me.dcX803_CapAt
            End Get
        End Property
        
        Public ReadOnly Property X803_ProAtColumn() As DataColumn
            Get
                ' Caption on the returned column is display text only. Changing it leaves
                ' ColumnName, name lookups and filter strings as they were.
                Return Me.dcX803_ProAt
            End Get
        End Property
        
        Public ReadOnly Property X803_DatCessAttColumn() As DataColumn
            Get
                ' Between BeginEdit and EndEdit on a row, values assigned through this column are
                ' held as the Proposed version. CancelEdit drops them and leaves Current as it was
                ' before the edit.
                Return Me.dcX803_DatCessAtt
            End Get
        End Property
        
        Public ReadOnly Property X803_BarArtColumn() As DataColumn
            Get
                Return Me.dcX803_BarArt
            End Get
        End Property
        
        Public ReadOnly Property X803_RegForfSuccColumn() As DataColumn
            Get
                ' Setting Expression on the returned column makes its values computed from other
                ' columns and makes the column read-only. Assigning through it then throws.
                Return Me.dcX803_RegForfSucc
            End Get
        End Property
        
        Public ReadOnly Property X803_AzCongColumn() As DataColumn
            Get
                Return Me.dcX803_AzCong
            End Get
        End Property
        
        Public ReadOnly Property X803_ImpFamColumn() As DataColumn
            Get
                ' A DataView RowFilter or Sort on a string column compares text, not numbers. For
                ' example "10" orders before "9", because "1" comes before "9".
                Return Me.dcX803_ImpFam
            End Get
        End Property
        
        Public ReadOnly Property X803_RicArt85_DedForfColumn() As DataColumn
            Get
                Return Me.dcX803_RicArt85_DedForf
            End Get
        End Property
        
        Public ReadOnly Property X803_RicArt85_FlagDedColumn() As DataColumn
            Get
                Return Me.dcX803_RicArt85_FlagDed
            End Get
        End Property
        
        Public ReadOnly Property X803_RicaviAggioColumn() As DataColumn
            Get
                ' For a modified row, RejectChanges restores the Original value that a read
                ' through this column returned before the change. For an Added row, RejectChanges
                ' removes the row and lowers Count by one.
                Return Me.dcX803_RicaviAggio
            End Get
        End Property
        
        Public ReadOnly Property X803_RicArt85_c2Column() As DataColumn
            Get
                Return Me.dcX803_RicArt85_c2
            End Get
        End Property
        
        Public ReadOnly Property X803_RicArt85_c1Column() As DataColumn
            Get
                ' Setting ColumnMapping to MappingType.Hidden on the returned column leaves it out
                ' of the XML that WriteXml produces, while its values stay in the rows.
                Return Me.dcX803_RicArt85_c1
            End Get
        End Property
        
        Public ReadOnly Property X803_AltriRicaviColumn() As DataColumn
            Get
                Return Me.dcX803_AltriRicavi
            End Get
        End Property
        
        Public ReadOnly Property X803_PlusvCessPartecipColumn() As DataColumn
            Get
                ' A DefaultValue that cannot be converted to the column's DataType throws when it
                ' is set, so a bad default is caught before any row is created with it.
                Return Me.dcX803_PlusvCessPartecip
            End Get
        End Property
        
        Public ReadOnly Property X803_AltriRicArt85c1Column() As DataColumn
            Get
                Return Me.dcX803_AltriRicArt85c1
            End Get
        End Property
        
        Public ReadOnly Property X803_RicAltroColumn() As DataColumn
            Get
                Return Me.dcX803_RicAltro
            End Get
        End Property
        
        Public ReadOnly Property X803_PlusvRamoAz_c1Column() As DataColumn
            Get
                ' Every assignment through this column raises ColumnChanging before the value is
                ' stored. A handler that throws there cancels the assignment, and the row keeps
                ' its old value.
                Return Me.dcX803_PlusvRamoAz_c1
            End Get
        End Property
        
        Public ReadOnly Property X803_IncrLavInterniColumn() As DataColumn
            Get
                Return Me.dcX803_IncrLavInterni
            End Get
        End Property
        
        Public ReadOnly Property X803_UtPerdLeaseBackColumn() As DataColumn
            Get
                Return Me.dcX803_UtPerdLeaseBack
            End Get
        End Property
        
        Public ReadOnly Property X803_PlusvPartImpColumn() As DataColumn
            Get
                Return Me.dcX803_PlusvPartImp
            End Get
        End Property
        
        Public ReadOnly Property X803_AltriCompPosColumn() As DataColumn
            Get
                Return Me.dcX803_AltriCompPos
            End Get
        End Property
        
        Public ReadOnly Property X803_CompPosDivAltriPFColumn() As DataColumn
            Get
                Return Me.dcX803_CompPosDivAltriPF
            End Get
        End Property
        
        ''' <summary>
        ''' The numbers in the VarAumVal names jump, from 01 to 04 to 06 and so on, so they are not
        ''' ordinals or positions. Code that walks these columns must name each getter rather than
        ''' count.
        ''' </summary>
        Public ReadOnly Property X803_VarAumVal01Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal01
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal04Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal04
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal06Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal06
            End Get
        End Property
        
        Public ReadOnly Property X803_RedditoDaTrustColumn() As DataColumn
            Get
                Return Me.dcX803_RedditoDaTrust
            End Get
        End Property
        
        Public ReadOnly Property X803_RecRetiImpreseColumn() As DataColumn
            Get
                Return Me.dcX803_RecRetiImprese
            End Get
        End Property
        
        Public ReadOnly Property X803_TraPlusvColumn() As DataColumn
            Get
                Return Me.dcX803_TraPlusv
            End Get
        End Property
        
        Public ReadOnly Property X803_PlusvResidenzaEsteroColumn() As DataColumn
            Get
                Return Me.dcX803_PlusvResidenzaEstero
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal12Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal12
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal13Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal13
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal14Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal14
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal15Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal15
            End Get
        End Property
        
        ''' <summary>
        ''' Filler columns are exposed like every other column. They are part of the column set and
        ''' are copied by Clone along with the rest.
        ''' </summary>
        Public ReadOnly Property X803_Filler14Column() As DataColumn
            Get
                Return Me.dcX803_Filler14
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal20Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal20
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal21Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal21
            End Get
        End Property
        
        Public ReadOnly Property X803_EsistInizialiArt92Column() As DataColumn
            Get
                Return Me.dcX803_EsistInizialiArt92
            End Get
        End Property
        
        Public ReadOnly Property X803_EsistInizialiArt93Column() As DataColumn
            Get
                Return Me.dcX803_EsistInizialiArt93
            End Get
        End Property
        
        Public ReadOnly Property X803_EsistInizialiArt94Column() As DataColumn
            Get
                Return Me.dcX803_EsistInizialiArt94
            End Get
        End Property
        
        Public ReadOnly Property X803_CostiMatPrimeColumn() As DataColumn
            Get
                Return Me.dcX803_CostiMatPrime
            End Get
        End Property
        
        Public ReadOnly Property X803_CostiAggFissoColumn() As DataColumn
            Get
                Return Me.dcX803_CostiAggFisso
            End Get
        End Property
        
        Public ReadOnly Property X803_CostiAggDistrColumn() As DataColumn
            Get
                Return Me.dcX803_CostiAggDistr
            End Get
        End Property
        
        Public ReadOnly Property X803_CostiDistrColumn() As DataColumn
            Get
                Return Me.dcX803_CostiDistr
            End Get
        End Property
        
        Public ReadOnly Property X803_CompNoAffColumn() As DataColumn
            Get
                Return Me.dcX803_CompNoAff
            End Get
        End Property
        
        Public ReadOnly Property X803_CompNoAffNoAmmColumn() As DataColumn
            Get
                Return Me.dcX803_CompNoAffNoAmm
            End Get
        End Property
        
        Public ReadOnly Property X803_FondiPrevColumn() As DataColumn
            Get
                Return Me.dcX803_FondiPrev
            End Get
        End Property
        
        Public ReadOnly Property X803_AltreSpLavDipColumn() As DataColumn
            Get
                Return Me.dcX803_AltreSpLavDip
            End Get
        End Property
        
        Public ReadOnly Property X803_SpeTrasCorrColumn() As DataColumn
            Get
                Return Me.dcX803_SpeTrasCorr
            End Get
        End Property
        
        Public ReadOnly Property X803_DedComplessivaColumn() As DataColumn
            Get
                Return Me.dcX803_DedComplessiva
            End Get
        End Property
        
        Public ReadOnly Property X803_G15DiCuiProfColumn() As DataColumn
            Get
                Return Me.dcX803_G15DiCuiProf
            End Get
        End Property
        
        ''' <summary>
        ''' Filler14 comes before Filler01 in this list, and later numbers are spread through it.
        ''' The numbers in the Filler names therefore say nothing about list order or Ordinal.
        ''' </summary>
        Public ReadOnly Property X803_Filler01Column() As DataColumn
            Get
                Return Me.dcX803_Filler01
            End Get
        End Property
        
        Public ReadOnly Property X803_G15CoCoCoColumn() As DataColumn
            Get
                Return Me.dcX803_G15CoCoCo
            End Get
        End Property
        
        Public ReadOnly Property X803_UtiliAssociatiColumn() As DataColumn
            Get
                Return Me.dcX803_UtiliAssociati
            End Get
        End Property
        
        Public ReadOnly Property X803_QuoteAmmortamentoColumn() As DataColumn
            Get
                Return Me.dcX803_QuoteAmmortamento
            End Get
        End Property
        
        Public ReadOnly Property X803_AmmBeniMobiliColumn() As DataColumn
            Get
                Return Me.dcX803_AmmBeniMobili
            End Get
        End Property
        
        Public ReadOnly Property X803_BeniNoSupEuro516Column() As DataColumn
            Get
                Return Me.dcX803_BeniNoSupEuro516
            End Get
        End Property
        
        Public ReadOnly Property X803_CanoniLocFinanziariaColumn() As DataColumn
            Get
                Return Me.dcX803_CanoniLocFinanziaria
            End Get
        End Property
        
        Public ReadOnly Property X803_NumAutoMotoColumn() As DataColumn
            Get
                Return Me.dcX803_NumAutoMoto
            End Get
        End Property
        
        Public ReadOnly Property X803_DedForfAutColumn() As DataColumn
            Get
                Return Me.dcX803_DedForfAut
            End Get
        End Property
        
        Public ReadOnly Property X803_DedAutoRegioneColumn() As DataColumn
            Get
                Return Me.dcX803_DedAutoRegione
            End Get
        End Property
        
        Public ReadOnly Property X803_CostiGodiTerziColumn() As DataColumn
            Get
                Return Me.dcX803_CostiGodiTerzi
            End Get
        End Property
        
        Public ReadOnly Property X803_CanoniImmobiliColumn() As DataColumn
            Get
                Return Me.dcX803_CanoniImmobili
            End Get
        End Property
        
        Public ReadOnly Property X803_BeniLocNoFinColumn() As DataColumn
            Get
                Return Me.dcX803_BeniLocNoFin
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler02Column() As DataColumn
            Get
                Return Me.dcX803_Filler02
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges with DataRowState.Modified includes a row when any of its columns changed. An
        ''' assignment through this column alone is enough to include the row.
        ''' </summary>
        Public ReadOnly Property X803_MinusvOrdColumn() As DataColumn
            Get
                Return Me.dcX803_MinusvOrd
            End Get
        End Property
        
        Public ReadOnly Property X803_MinusvCessPartColumn() As DataColumn
            Get
                Return Me.dcX803_MinusvCessPart
            End Get
        End Property
        
        Public ReadOnly Property X803_AltreSpPiuEsDedColumn() As DataColumn
            Get
                Return Me.dcX803_AltreSpPiuEsDed
            End Get
        End Property
        
        Public ReadOnly Property X803_SpeRappDed100Column() As DataColumn
            Get
                Return Me.dcX803_SpeRappDed100
            End Get
        End Property
        
        Public ReadOnly Property X803_SpeDedParzialeColumn() As DataColumn
            Get
                Return Me.dcX803_SpeDedParziale
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler03Column() As DataColumn
            Get
                Return Me.dcX803_Filler03
            End Get
        End Property
        
        Public ReadOnly Property X803_SpeAlbColumn() As DataColumn
            Get
                Return Me.dcX803_SpeAlb
            End Get
        End Property
        
        Public ReadOnly Property X803_AltreSpDedRicaviColumn() As DataColumn
            Get
                Return Me.dcX803_AltreSpDedRicavi
            End Get
        End Property
        
        Public ReadOnly Property X803_SpManutDedEsColumn() As DataColumn
            Get
                Return Me.dcX803_SpManutDedEs
            End Get
        End Property
        
        Public ReadOnly Property X803_CompNegDivAltriPFColumn() As DataColumn
            Get
                Return Me.dcX803_CompNegDivAltriPF
            End Get
        End Property
        
        Public ReadOnly Property X803_ManFabImmobColumn() As DataColumn
            Get
                Return Me.dcX803_ManFabImmob
            End Get
        End Property
        
        ''' <summary>
        ''' AcceptChanges copies each Current value, this column's included, into Original. After
        ''' that, RejectChanges no longer goes back past that point.
        ''' </summary>
        Public ReadOnly Property X803_SpAcqServiziColumn() As DataColumn
            Get
                Return Me.dcX803_SpAcqServizi
            End Get
        End Property
        
        Public ReadOnly Property X803_AltriCostiServColumn() As DataColumn
            Get
                Return Me.dcX803_AltriCostiServ
            End Get
        End Property
        
        Public ReadOnly Property X803_CostiGodBeniTerziColumn() As DataColumn
            Get
                Return Me.dcX803_CostiGodBeniTerzi
            End Get
        End Property
        
        Public ReadOnly Property X803_ContributiSoloLavColumn() As DataColumn
            Get
                Return Me.dcX803_ContributiSoloLav
            End Get
        End Property
        
        Public ReadOnly Property X803_AmmCostiPlurColumn() As DataColumn
            Get
                Return Me.dcX803_AmmCostiPlur
            End Get
        End Property
        
        Public ReadOnly Property X803_AccOneriDivColumn() As DataColumn
            Get
                Return Me.dcX803_AccOneriDiv
            End Get
        End Property
        
        Public ReadOnly Property X803_UtiPerdCambiDedColumn() As DataColumn
            Get
                Return Me.dcX803_UtiPerdCambiDed
            End Get
        End Property
        
        Public ReadOnly Property X803_PerdCreditiDedColumn() As DataColumn
            Get
                Return Me.dcX803_PerdCreditiDed
            End Get
        End Property
        
        Public ReadOnly Property X803_RivGiornaliCancColumn() As DataColumn
            Get
                Return Me.dcX803_RivGiornaliCanc
            End Get
        End Property
        
        Public ReadOnly Property X803_SpPromozionaliColumn() As DataColumn
            Get
                Return Me.dcX803_SpPromozionali
            End Get
        End Property
        
        Public ReadOnly Property X803_CompNegTrasfColumn() As DataColumn
            Get
                Return Me.dcX803_CompNegTrasf
            End Get
        End Property
        
        Public ReadOnly Property X803_MinConvProdColumn() As DataColumn
            Get
                Return Me.dcX803_MinConvProd
            End Get
        End Property
        
        ''' <summary>
        ''' Reading through this column with DataRowVersion.Proposed works only inside BeginEdit.
        ''' Outside an edit the row has no Proposed version, and the read throws
        ''' VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property X803_ImposteTasseColumn() As DataColumn
            Get
                Return Me.dcX803_ImposteTasse
            End Get
        End Property
        
        Public ReadOnly Property X803_OneriDivGestColumn() As DataColumn
            Get
                Return Me.dcX803_OneriDivGest
            End Get
        End Property
        
        Public ReadOnly Property X803_AltriCompNegColumn() As DataColumn
            Get
                Return Me.dcX803_AltriCompNeg
            End Get
        End Property
        
        ''' <summary>
        ''' As with the VarAumVal group, the numbers in the VarDimVal names are not consecutive.
        ''' They also do not follow list order, since VarDimVal30 comes only after VarDimVal38
        ''' further down.
        ''' </summary>
        Public ReadOnly Property X803_VarDimVal02Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal02
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal04Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal04
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal06Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal06
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal12Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal12
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal20Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal20
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal22Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal22
            End Get
        End Property
        
        Public ReadOnly Property X803_ImuDedColumn() As DataColumn
            Get
                Return Me.dcX803_ImuDed
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal26Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal26
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal27Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal27
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal28Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal28
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal29Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal29
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler15Column() As DataColumn
            Get
                Return Me.dcX803_Filler15
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler16Column() As DataColumn
            Get
                Return Me.dcX803_Filler16
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal34Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal34
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal35Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal35
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal36Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal36
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal37Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal37
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal38Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal38
            End Get
        End Property
        
        Public ReadOnly Property X803_BonusCapColumn() As DataColumn
            Get
                Return Me.dcX803_BonusCap
            End Get
        End Property
        
        Public ReadOnly Property X803_PatentBox_c2Column() As DataColumn
            Get
                Return Me.dcX803_PatentBox_c2
            End Get
        End Property
        
        Public ReadOnly Property X803_EsNaviPescaC3Column() As DataColumn
            Get
                Return Me.dcX803_EsNaviPescaC3
            End Get
        End Property
        
        Public ReadOnly Property X803_ReddPart_c1Column() As DataColumn
            Get
                Return Me.dcX803_ReddPart_c1
            End Get
        End Property
        
        Public ReadOnly Property X803_PerdPart_c1Column() As DataColumn
            Get
                Return Me.dcX803_PerdPart_c1
            End Get
        End Property
        
        Public ReadOnly Property X803_ProvEse_c1Column() As DataColumn
            Get
                Return Me.dcX803_ProvEse_c1
            End Get
        End Property
        
        Public ReadOnly Property X803_PlusvAziendaTitColumn() As DataColumn
            Get
                Return Me.dcX803_PlusvAziendaTit
            End Get
        End Property
        
        Public ReadOnly Property X803_AV_CreFondC1Column() As DataColumn
            Get
                Return Me.dcX803_AV_CreFondC1
            End Get
        End Property
        
        Public ReadOnly Property X803_AV_CreEsteroC1Column() As DataColumn
            Get
                Return Me.dcX803_AV_CreEsteroC1
            End Get
        End Property
        
        Public ReadOnly Property X803_AV_CreAltriC1Column() As DataColumn
            Get
                Return Me.dcX803_AV_CreAltriC1
            End Get
        End Property
        
        Public ReadOnly Property X803_G35c5ManColumn() As DataColumn
            Get
                Return Me.dcX803_G35c5Man
            End Get
        End Property
        
        Public ReadOnly Property X803_AV_RitC1Column() As DataColumn
            Get
                Return Me.dcX803_AV_RitC1
            End Get
        End Property
        
        Public ReadOnly Property X803_AV_EccTrasC1Column() As DataColumn
            Get
                Return Me.dcX803_AV_EccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property X803_AV_AccTrasC1Column() As DataColumn
            Get
                Return Me.dcX803_AV_AccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property X803_AV_ImpEstereC1Column() As DataColumn
            Get
                Return Me.dcX803_AV_ImpEstereC1
            End Get
        End Property
        
        Public ReadOnly Property X803_InsusRimanenzeColumn() As DataColumn
            Get
                Return Me.dcX803_InsusRimanenze
            End Get
        End Property
        
        Public ReadOnly Property X803_RimFinaliArt92Column() As DataColumn
            Get
                Return Me.dcX803_RimFinaliArt92
            End Get
        End Property
        
        Public ReadOnly Property X803_RimFinaliArt93Column() As DataColumn
            Get
                Return Me.dcX803_RimFinaliArt93
            End Get
        End Property
        
        Public ReadOnly Property X803_RimFinaliArt94Column() As DataColumn
            Get
                Return Me.dcX803_RimFinaliArt94
            End Get
        End Property
        
        Public ReadOnly Property X803_RimFinAggiColumn() As DataColumn
            Get
                Return Me.dcX803_RimFinAggi
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler04Column() As DataColumn
            Get
                Return Me.dcX803_Filler04
            End Get
        End Property
        
        ''' <summary>
        ''' The S25 and S26 groups each expose four separate columns, c1 to c4. Nothing in this
        ''' class links, totals or checks them against each other.
        ''' </summary>
        Public ReadOnly Property X803_S25_c1NumColumn() As DataColumn
            Get
                Return Me.dcX803_S25_c1Num
            End Get
        End Property
        
        Public ReadOnly Property X803_S25_c2ImpColumn() As DataColumn
            Get
                Return Me.dcX803_S25_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property X803_S25_c3NumColumn() As DataColumn
            Get
                Return Me.dcX803_S25_c3Num
            End Get
        End Property
        
        Public ReadOnly Property X803_S25_c4ImpColumn() As DataColumn
            Get
                Return Me.dcX803_S25_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property X803_S26_c1NumColumn() As DataColumn
            Get
                Return Me.dcX803_S26_c1Num
            End Get
        End Property
        
        Public ReadOnly Property X803_S26_c2ImpColumn() As DataColumn
            Get
                Return Me.dcX803_S26_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property X803_S26_c3NumColumn() As DataColumn
            Get
                Return Me.dcX803_S26_c3Num
            End Get
        End Property
        
        Public ReadOnly Property X803_S26_c4ImpColumn() As DataColumn
            Get
                Return Me.dcX803_S26_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property X803_SpNewCostEsPrecColumn() As DataColumn
            Get
                Return Me.dcX803_SpNewCostEsPrec
            End Get
        End Property
        
        Public ReadOnly Property X803_SpNewCostEsCorrColumn() As DataColumn
            Get
                Return Me.dcX803_SpNewCostEsCorr
            End Get
        End Property
        
        Public ReadOnly Property X803_S32PossessoDocColumn() As DataColumn
            Get
                Return Me.dcX803_S32PossessoDoc
            End Get
        End Property
        
        Public ReadOnly Property X803_S32CompPositiviColumn() As DataColumn
            Get
                Return Me.dcX803_S32CompPositivi
            End Get
        End Property
        
        Public ReadOnly Property X803_S32CompNegativiColumn() As DataColumn
            Get
                Return Me.dcX803_S32CompNegativi
            End Get
        End Property
        
        ''' <summary>
        ''' Item with a DataColumn reaches the value through the column object itself. Unlike Item
        ''' with a string, it keeps working after the column is renamed.
        ''' </summary>
        Public ReadOnly Property X803_S40TotRitColumn() As DataColumn
            Get
                Return Me.dcX803_S40TotRit
            End Get
        End Property
        
        Public ReadOnly Property X803_S118_c2MinusvColumn() As DataColumn
            Get
                Return Me.dcX803_S118_c2Minusv
            End Get
        End Property
        
        Public ReadOnly Property X803_S119_c2MinusvColumn() As DataColumn
            Get
                Return Me.dcX803_S119_c2Minusv
            End Get
        End Property
        
        Public ReadOnly Property X803_S119_c4MinusvColumn() As DataColumn
            Get
                Return Me.dcX803_S119_c4Minusv
            End Get
        End Property
        
        Public ReadOnly Property X803_S119_c5DividColumn() As DataColumn
            Get
                Return Me.dcX803_S119_c5Divid
            End Get
        End Property
        
        Public ReadOnly Property X803_TraVariazioneColumn() As DataColumn
            Get
                Return Me.dcX803_TraVariazione
            End Get
        End Property
        
        Public ReadOnly Property X803_S120VarCritValColumn() As DataColumn
            Get
                Return Me.dcX803_S120VarCritVal
            End Get
        End Property
        
        Public ReadOnly Property X803_TotaleErogColumn() As DataColumn
            Get
                Return Me.dcX803_TotaleErog
            End Get
        End Property
        
        ''' <summary>
        ''' Each ErogLib getter returns a column of its own. Nothing in this class adds them up or
        ''' compares them with the TotaleErog column.
        ''' </summary>
        Public ReadOnly Property X803_ErogLibLettAColumn() As DataColumn
            Get
                Return Me.dcX803_ErogLibLettA
            End Get
        End Property
        
        Public ReadOnly Property X803_ErogLibLettBColumn() As DataColumn
            Get
                Return Me.dcX803_ErogLibLettB
            End Get
        End Property
        
        Public ReadOnly Property X803_ErogLibLettDColumn() As DataColumn
            Get
                Return Me.dcX803_ErogLibLettD
            End Get
        End Property
        
        Public ReadOnly Property X803_ErogLibLettGColumn() As DataColumn
            Get
                Return Me.dcX803_ErogLibLettG
            End Get
        End Property
        
        Public ReadOnly Property X803_ErogLibLettHColumn() As DataColumn
            Get
                Return Me.dcX803_ErogLibLettH
            End Get
        End Property
        
        Public ReadOnly Property X803_ErogLibLettOColumn() As DataColumn
            Get
                Return Me.dcX803_ErogLibLettO
            End Get
        End Property
        
        Public ReadOnly Property X803_ErogLibLettO_terColumn() As DataColumn
            Get
                Return Me.dcX803_ErogLibLettO_ter
            End Get
        End Property
        
        Public ReadOnly Property X803_ErogLibLettDedColumn() As DataColumn
            Get
                Return Me.dcX803_ErogLibLettDed
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler05Column() As DataColumn
            Get
                Return Me.dcX803_Filler05
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler06Column() As DataColumn
            Get
                Return Me.dcX803_Filler06
            End Get
        End Property
        
        Public ReadOnly Property X803_EsIniOpereColumn() As DataColumn
            Get
                Return Me.dcX803_EsIniOpere
            End Get
        End Property
        
        Public ReadOnly Property X803_EsistenzeIniAggiColumn() As DataColumn
            Get
                Return Me.dcX803_EsistenzeIniAggi
            End Get
        End Property
        
        Public ReadOnly Property X803_EsIniMerci_TotColumn() As DataColumn
            Get
                Return Me.dcX803_EsIniMerci_Tot
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler07Column() As DataColumn
            Get
                Return Me.dcX803_Filler07
            End Get
        End Property
        
        Public ReadOnly Property X803_BeniLocFinColumn() As DataColumn
            Get
                Return Me.dcX803_BeniLocFin
            End Get
        End Property
        
        Public ReadOnly Property X803_AltriBeniStrumColumn() As DataColumn
            Get
                Return Me.dcX803_AltriBeniStrum
            End Get
        End Property
        
        ''' <summary>
        ''' A row's ItemArray lists values in Ordinal order. The value for this column sits at this
        ''' column's Ordinal, not at this getter's place in the list.
        ''' </summary>
        Public ReadOnly Property X803_EsenteIvaColumn() As DataColumn
            Get
                Return Me.dcX803_EsenteIva
            End Get
        End Property
        
        Public ReadOnly Property X803_VolAffColumn() As DataColumn
            Get
                Return Me.dcX803_VolAff
            End Get
        End Property
        
        Public ReadOnly Property X803_F32_StudiBColumn() As DataColumn
            Get
                Return Me.dcX803_F32_StudiB
            End Get
        End Property
        
        Public ReadOnly Property X803_AltreOpColumn() As DataColumn
            Get
                Return Me.dcX803_AltreOp
            End Get
        End Property
        
        Public ReadOnly Property X803_IvaColumn() As DataColumn
            Get
                Return Me.dcX803_Iva
            End Get
        End Property
        
        Public ReadOnly Property X803_SplitPaymentColumn() As DataColumn
            Get
                Return Me.dcX803_SplitPayment
            End Get
        End Property
        
        Public ReadOnly Property X803_IvaDiCuiAnniPrecColumn() As DataColumn
            Get
                Return Me.dcX803_IvaDiCuiAnniPrec
            End Get
        End Property
        
        Public ReadOnly Property X803_IvaDiCuiAnnoCorrColumn() As DataColumn
            Get
                Return Me.dcX803_IvaDiCuiAnnoCorr
            End Get
        End Property
        
        Public ReadOnly Property X803_IvaIntrattenimentoColumn() As DataColumn
            Get
                Return Me.dcX803_IvaIntrattenimento
            End Get
        End Property
        
        Public ReadOnly Property X803_F35_StudiCColumn() As DataColumn
            Get
                Return Me.dcX803_F35_StudiC
            End Get
        End Property
        
        Public ReadOnly Property X803_AltraIvaColumn() As DataColumn
            Get
                Return Me.dcX803_AltraIva
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler08Column() As DataColumn
            Get
                Return Me.dcX803_Filler08
            End Get
        End Property
        
        ''' <summary>
        ''' Like every other getter here, this returns the field as it stands and does no check of
        ''' its own, so what it yields depends only on what was put in the field.
        ''' </summary>
        Public ReadOnly Property X803_FlagCompColumn() As DataColumn
            Get
                Return Me.dcX803_FlagComp
            End Get
        End Property
        
        ''' <summary>
        ''' The four CompPosZ getters return four separate columns. No total or check across them is
        ''' kept in this class.
        ''' </summary>
        Public ReadOnly Property X803_CompPosZ901Column() As DataColumn
            Get
                Return Me.dcX803_CompPosZ901
            End Get
        End Property
        
        Public ReadOnly Property X803_CompPosZ902Column() As DataColumn
            Get
                Return Me.dcX803_CompPosZ902
            End Get
        End Property
        
        Public ReadOnly Property X803_CompPosZ903Column() As DataColumn
            Get
                Return Me.dcX803_CompPosZ903
            End Get
        End Property
        
        Public ReadOnly Property X803_CompPosZ904Column() As DataColumn
            Get
                Return Me.dcX803_CompPosZ904
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal22Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal22
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal24Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal24
            End Get
        End Property
        
        Public ReadOnly Property X803_VarAumVal25Column() As DataColumn
            Get
                Return Me.dcX803_VarAumVal25
            End Get
        End Property
        
        ''' <summary>
        ''' VarDimVal30 sits here, apart from the rest of its group, so finding a getter by scanning
        ''' for its numeric neighbours does not work.
        ''' </summary>
        Public ReadOnly Property X803_VarDimVal30Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal30
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal41Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal42Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal42
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal43Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal43
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal44Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal44
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal45Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal45
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only access, like every getter here. Callers can change the returned column's
        ''' settings but cannot swap in a different column through this property.
        ''' </summary>
        Public ReadOnly Property X803_DocumentazioneColumn() As DataColumn
            Get
                Return Me.dcX803_Documentazione
            End Get
        End Property
        
        Public ReadOnly Property X803_NaviRegrIntColumn() As DataColumn
            Get
                Return Me.dcX803_NaviRegrInt
            End Get
        End Property
        
        Public ReadOnly Property X803_RicVendPrestColumn() As DataColumn
            Get
                ' Assigning DBNull.Value through this column clears the value when the column
                ' allows nulls. The row then reads back DBNull.Value, not Nothing.
                Return Me.dcX803_RicVendPrest
            End Get
        End Property
        
        Public ReadOnly Property X803_AltriRicProvColumn() As DataColumn
            Get
                Return Me.dcX803_AltriRicProv
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler09Column() As DataColumn
            Get
                Return Me.dcX803_Filler09
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler10Column() As DataColumn
            Get
                Return Me.dcX803_Filler10
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal46Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal46
            End Get
        End Property
        
        Public ReadOnly Property X803_VarDimVal47Column() As DataColumn
            Get
                Return Me.dcX803_VarDimVal47
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler11Column() As DataColumn
            Get
                Return Me.dcX803_Filler11
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler12Column() As DataColumn
            Get
                Return Me.dcX803_Filler12
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler13Column() As DataColumn
            Get
                Return Me.dcX803_Filler13
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler17Column() As DataColumn
            Get
                Return Me.dcX803_Filler17
            End Get
        End Property
        
        Public ReadOnly Property X803_Filler18Column() As DataColumn
            Get
                ' Filler columns take part in RowState changes like any other column. Writing to
                ' this one marks an Unchanged row Modified, and the row then appears in
                ' GetChanges.
                Return Me.dcX803_Filler18
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted. It is
        ''' therefore not always the number of readable rows, and it is 0 for an empty table.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' For example, three rows added and then accepted give 3. Calling Delete on one
                ' still leaves 3 until AcceptChanges, and then the count is 2. Delete on a row
                ' still in state Added removes it at once, so three unaccepted rows with one
                ' deleted give 2 straight away. A loop from 0 to Count - 1 over Item can therefore
                ' meet deleted rows and should check RowState first.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based. An index below 0 or at or above Count throws IndexOutOfRangeException. The
        ''' row at an index can be one marked deleted, and its values then throw when read.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X803RGRow
            Get
                ' The cast is safe for any row of this table, because NewRowFromBuilder is the
                ' only place rows are created for it.
                Return CType(Me.Rows(index),X803RGRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an empty copy with the same columns and extended properties. The base Clone
        ''' copies the schema but no rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The cast holds because the base Clone builds the new table as the same runtime type
            ' as this one.
            Dim cln As X803RGDataTable = CType(MyBase.Clone,X803RGDataTable)
            ' InitVars runs on the copy before it is handed out, so the copy is set up for its own
            ' Columns collection rather than left as the base Clone produced it.
            cln.InitVars
            ' The copy starts with Count 0. Rows of this table cannot be passed to the copy's
            ' AddX803RGRow, because Rows.Add throws for a row that already belongs to another
            ' table. ImportRow copies a row's values and state instead, building the new row
            ' through the copy's NewRowFromBuilder. DataTable.Copy and GetChanges also start from
            ' Clone, so they too return this table type with InitVars already run.
            Return cln
        End Function
        
        ''' <summary>
        ''' The new row gets column defaults but is detached. It is not counted, indexed or
        ''' enumerated until it is passed to AddX803RGRow.
        ''' </summary>
        Public Function NewX803RGRow() As X803RGRow
            ' NewRow builds the row through NewRowFromBuilder, which is why the cast holds. It
            ' fills each column from its DefaultValue, or with DBNull where none is set. With
            ' Count at 4, Count is still 4 after this call and becomes 5 only once the row is
            ' added.
            Return CType(Me.NewRow,X803RGRow)
        End Function
        
        ''' <summary>
        ''' Takes the row out of Rows at once instead of marking it deleted, so no pending deletion
        ''' is left for a later save to act on. Nothing or a row not in this table throws instead of
        ''' being ignored.
        ''' </summary>
        Public Sub RemoveX803RGRow(ByVal row As X803RGRow)
            ' The row becomes Detached and Count drops by one at once. Later rows move down: with
            ' rows at 0, 1 and 2, removing the one at 0 puts the former row 1 at index 0 and
            ' leaves Count at 2. A loop that counts upward while removing therefore skips rows, so
            ' loop from Count - 1 down to 0. The detached row keeps this table as its Table and
            ' can be passed to AddX803RGRow again.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The row must come from NewX803RGRow of this same table and must not already be added.
        ''' Nothing, a row of another table or a row added twice throws. A value breaking a column
        ''' or table constraint also throws, and then the row is not added.
        ''' </summary>
        Public Sub AddX803RGRow(ByVal row As X803RGRow)
            ' The row is appended. With Count at 2 before the call, the new row is Item(2) and
            ' Count becomes 3. Its RowState becomes Added, so it appears in GetChanges until
            ' AcceptChanges, and RejectChanges removes it again.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets For Each run directly over the table. Items come back typed as Object, so callers
        ''' cast to X803RGRow. Rows marked deleted but not yet accepted are still enumerated, and
        ''' reading their values throws.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Rows come back in the same order as Item(0) to Item(Count - 1). A row taken out with
            ' RemoveX803RGRow is no longer part of the sequence.
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The framework calls this for every row the table builds: NewRow, loads, imports and
        ''' merges. Because of this, every row in Rows is an X803RGRow, and the casts in Item and
        ''' NewX803RGRow cannot fail for rows of this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataRowBuilder has no public constructor, so this method runs only when the
            ' framework itself builds a row. The builder is passed on unchanged, and the new row
            ' is not yet in Rows when this method returns.
            Return New X803RGRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder creates. The framework uses it when it
        ''' builds arrays of this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' DataTable.Select creates its result array with this type, so the result can be
            ' converted with CType to an X803RGRow array. For example, a Select matching two rows
            ' gives an array of length 2 whose items need no cast one by one.
            Return GetType(X803RGRow)
        End Function
        
        ''' <summary>
        ''' Reads this column's "ExtTipoCampoOrg" entry from its ExtendedProperties. A missing key
        ''' yields Nothing, which CType turns into 0, so an absent entry cannot be told apart from a
        ''' stored 0. A value that cannot be converted to Integer throws InvalidCastException, and a
        ''' Nothing column throws NullReferenceException. The column is not checked to belong to
        ''' this table, so a column of any table can be passed.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As System.Int32
            Get
                ' Keys in ExtendedProperties are matched exactly, so this string must match the
                ' one used when the entry was stored.
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' Same contract as ExtTipoCampoOrg, but for the "ExtLenCampoOrg" entry. An absent entry
        ''' reads as 0, not as an error, so a caller using it as a length must treat 0 as "not set".
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As System.Int32
            Get
                ' CType from Object follows Visual Basic conversion rules. A stored String "15"
                ' gives 15, a String "15.7" gives 16, a Double 2.5 gives 2 because halves round to
                ' the even number, and Boolean True gives -1. The column does not enforce this
                ' length itself; only MaxLength limits string length.
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' Same contract as ExtTipoCampoOrg, but for the "ExtLenDec" entry. An absent entry reads
        ''' as 0, which looks like a column with no decimal places. For example, a column stored
        ''' with ExtLenCampoOrg 15 and ExtLenDec 2 reports 15 and 2, while one with neither entry
        ''' reports 0 and 0.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As System.Int32
            Get
                ' The DataColumn enforces no scale of its own, so this value is never applied to
                ' stored data. A Decimal 1.234 stays 1.234 in a column whose entry says 2, and any
                ' rounding to that many places has to be done by the caller.
                Return CType(dc.ExtendedProperties("ExtLenDec"),Integer)
            End Get
        End Property
    End Class
    
End Class

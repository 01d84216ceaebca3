' Defines the typed table `_F24_070DataTable` and its row type `_F24_070Row`, nested in the
' `dsTraVer_Dichiarazione` dataset. `InitClass` builds the schema: ordered columns with fixed
' types and string length caps, plus a unique constraint on `ChiavePadre` and `Sys_Storico` that
' doubles as the primary key. `InitVars` re-binds the private column fields by name to whatever
' columns the table instance holds, and `Clone` relies on this. Rows are created through
' `NewRowFromBuilder`, which is why `New_F24_070Row`, the indexer and `FindByKey` can cast results
' to `_F24_070Row`. Each row caches its owning table so its properties can reach the column
' objects and route reads and writes through the `DataRowBase` helpers.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _F24_070DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Points every dc field at the column of the same name already in `Me.Columns`, instead of
        ''' creating columns. The lookup is by exact name: `DataColumnCollection`'s string indexer
        ''' returns Nothing for a missing name, so a schema without one of these columns leaves that
        ''' field, and the matching `...Column` property, as Nothing rather than failing here.
        ''' </summary>
        Friend Sub InitVars()
            ' Must be run on any instance whose columns were not created by `InitClass` on that
            ' same instance, as `Clone` does. Otherwise the typed accessors would not refer to
            ' this table's own columns.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcNoChiusa = Me.Columns("NoChiusa")
            Me.dcGestAnagra = Me.Columns("GestAnagra")
            Me.dcCodBanca = Me.Columns("CodBanca")
            Me.dcModVer = Me.Columns("ModVer")
            Me.dcCodComCon = Me.Columns("CodComCon")
            Me.dcConces = Me.Columns("Conces")
            Me.dcCodAbi = Me.Columns("CodAbi")
            Me.dcCodCab = Me.Columns("CodCab")
            Me.dcUffCen = Me.Columns("UffCen")
            Me.dcCodComUff = Me.Columns("CodComUff")
            Me.dcComUff = Me.Columns("ComUff")
            Me.dcProUff = Me.Columns("ProUff")
            Me.dcCapUff = Me.Columns("CapUff")
            Me.dcLuogo = Me.Columns("Luogo")
            Me.dcCodUff = Me.Columns("CodUff")
            Me.dcCodCon = Me.Columns("CodCon")
            Me.dcDataRif = Me.Columns("DataRif")
            Me.dcNumVer = Me.Columns("NumVer")
            Me.dcFiller07 = Me.Columns("Filler07")
            Me.dcUtiCred = Me.Columns("UtiCred")
            Me.dcFiller01 = Me.Columns("Filler01")
            ' `PathFileOld` and `PathFile` are separate columns bound independently. Renaming
            ' either in `InitClass` requires the same change here, or the field stays Nothing.
            Me.dcPathFileOld = Me.Columns("PathFileOld")
            Me.dcFreeBarF = Me.Columns("FreeBarF")
            Me.dcAccesso4Quadro = Me.Columns("Accesso4Quadro")
            Me.dcProfTel = Me.Columns("ProfTel")
            Me.dcTipoCons = Me.Columns("TipoCons")
            Me.dcFiller02 = Me.Columns("Filler02")
            Me.dcAvvertenze = Me.Columns("Avvertenze")
            Me.dcAutAddebito = Me.Columns("AutAddebito")
            Me.dcCopia1 = Me.Columns("Copia1")
            Me.dcCopia2 = Me.Columns("Copia2")
            Me.dcCopia3 = Me.Columns("Copia3")
            Me.dcCopia4 = Me.Columns("Copia4")
            Me.dcFiller03 = Me.Columns("Filler03")
            Me.dcSceltaAccesso = Me.Columns("SceltaAccesso")
            Me.dcFiller04 = Me.Columns("Filler04")
            Me.dcNoAggRiep = Me.Columns("NoAggRiep")
            Me.dcGestNote = Me.Columns("GestNote")
            Me.dcFiller06 = Me.Columns("Filler06")
            Me.dcUtilCred = Me.Columns("UtilCred")
            Me.dcNomeFileCirc = Me.Columns("NomeFileCirc")
            Me.dcDescrizioneCirc = Me.Columns("DescrizioneCirc")
            Me.dcSetDataUni = Me.Columns("SetDataUni")
            Me.dcCopiaFacSimile = Me.Columns("CopiaFacSimile")
            Me.dcNascondiAtt = Me.Columns("NascondiAtt")
            Me.dcFiller05 = Me.Columns("Filler05")
            Me.dcPathFile = Me.Columns("PathFile")
            Me.dcF24Sempl = Me.Columns("F24Sempl")
            Me.dcNoStampaCoordinate = Me.Columns("NoStampaCoordinate")
            Me.dcNoStampaDataVer = Me.Columns("NoStampaDataVer")
            Me.dcTipoConsZERO = Me.Columns("TipoConsZERO")
            Me.dcTipoCons1000 = Me.Columns("TipoCons1000")
            Me.dcCodiceFornitoreZERO = Me.Columns("CodiceFornitoreZERO")
            Me.dcOpzDaVers = Me.Columns("OpzDaVers")
            Me.dcAnnoStaTOK = Me.Columns("AnnoStaTOK")
            Me.dcTokPrecedenza = Me.Columns("TokPrecedenza")
            Me.dcUnicoAddebito = Me.Columns("UnicoAddebito")
            Me.dcNumVerFE = Me.Columns("NumVerFE")
            Me.dcAutomatismiIRAP = Me.Columns("AutomatismiIRAP")
            Me.dcPrefissoTok = Me.Columns("PrefissoTok")
            Me.dcBolliTokSoloAgg = Me.Columns("BolliTokSoloAgg")
            ' The two `Sys_` fields bound here are the second key part and the auto-increment
            ' counter defined near the end of `InitClass`.
            Me.dcSys_Storico = Me.Columns("Sys_Storico")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcAnnoTras = Me.Columns("AnnoTras")
            Me.dcPercorsoCSVZoom = Me.Columns("PercorsoCSVZoom")
        End Sub
        
        ''' <summary>
        ''' Creates each column, sets its length cap and adds it to `Me.Columns`, so the order of
        ''' the Add calls fixes each column's ordinal. Inserting a column in the middle shifts the
        ''' ordinals of all later ones. The final step adds the key constraint, which needs both key
        ''' columns to exist already.
        ''' </summary>
        Private Sub InitClass()
            ' Every column uses `MappingType.Element` with no expression, so it is stored data and
            ' is written as an XML element when the dataset is serialized.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' On a string column `MaxLength` is enforced on assignment. Here any value of 2 or
            ' more characters is rejected with an `ArgumentException`, and Nothing or `DBNull` is
            ' still allowed.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters is the limit: a 6-character value is stored, a 7-character one throws
            ' when set.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            ' `ChiavePadre` is the first key column. It is capped at 3 characters, so it can take
            ' at most one key value per 3-character code for each `Sys_Storico` value.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 3
            ' The "PK" extended property only tags the column. Key enforcement comes from the
            ' `UniqueConstraint` added at the end of `InitClass`, and this tag is set on exactly
            ' the two columns that constraint covers.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            ' Int16 columns hold values from -32768 to 32767. Assigning 40000 fails the conversion
            ' and is rejected instead of being truncated.
            Me.dcNoChiusa = New DataColumn("NoChiusa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNoChiusa)
            Me.dcGestAnagra = New DataColumn("GestAnagra", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcGestAnagra)
            ' `CodBanca`, `CodAbi` and `CodCab` are strings, not numbers, so leading zeros in a
            ' 5-character code such as "01234" are kept as typed.
            Me.dcCodBanca = New DataColumn("CodBanca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodBanca.MaxLength = 3
            Me.Columns.Add(Me.dcCodBanca)
            Me.dcModVer = New DataColumn("ModVer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcModVer)
            Me.dcCodComCon = New DataColumn("CodComCon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComCon.MaxLength = 4
            Me.Columns.Add(Me.dcCodComCon)
            Me.dcConces = New DataColumn("Conces", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConces.MaxLength = 28
            Me.Columns.Add(Me.dcConces)
            Me.dcCodAbi = New DataColumn("CodAbi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAbi.MaxLength = 5
            Me.Columns.Add(Me.dcCodAbi)
            Me.dcCodCab = New DataColumn("CodCab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCab.MaxLength = 5
            Me.Columns.Add(Me.dcCodCab)
            Me.dcUffCen = New DataColumn("UffCen", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUffCen)
            Me.dcCodComUff = New DataColumn("CodComUff", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComUff.MaxLength = 4
            Me.Columns.Add(Me.dcCodComUff)
            Me.dcComUff = New DataColumn("ComUff", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComUff.MaxLength = 25
            Me.Columns.Add(Me.dcComUff)
            Me.dcProUff = New DataColumn("ProUff", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProUff.MaxLength = 2
            Me.Columns.Add(Me.dcProUff)
            Me.dcCapUff = New DataColumn("CapUff", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCapUff.MaxLength = 5
            Me.Columns.Add(Me.dcCapUff)
            Me.dcLuogo = New DataColumn("Luogo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcLuogo.MaxLength = 40
            Me.Columns.Add(Me.dcLuogo)
            Me.dcCodUff = New DataColumn("CodUff", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodUff.MaxLength = 3
            Me.Columns.Add(Me.dcCodUff)
            Me.dcCodCon = New DataColumn("CodCon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCon.MaxLength = 3
            Me.Columns.Add(Me.dcCodCon)
            Me.dcDataRif = New DataColumn("DataRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataRif.MaxLength = 6
            Me.Columns.Add(Me.dcDataRif)
            Me.dcNumVer = New DataColumn("NumVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVer.MaxLength = 2
            Me.Columns.Add(Me.dcNumVer)
            ' The `Filler` columns are mixed in type: `Filler07` and `Filler06` are Int16, the
            ' others are strings of 1 or 12 characters. Values written to them must match each
            ' column's own type.
            Me.dcFiller07 = New DataColumn("Filler07", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller07)
            Me.dcUtiCred = New DataColumn("UtiCred", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtiCred)
            Me.dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller01.MaxLength = 12
            Me.Columns.Add(Me.dcFiller01)
            Me.dcPathFileOld = New DataColumn("PathFileOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPathFileOld.MaxLength = 50
            Me.Columns.Add(Me.dcPathFileOld)
            Me.dcFreeBarF = New DataColumn("FreeBarF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFreeBarF.MaxLength = 1
            Me.Columns.Add(Me.dcFreeBarF)
            Me.dcAccesso4Quadro = New DataColumn("Accesso4Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAccesso4Quadro)
            Me.dcProfTel = New DataColumn("ProfTel", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProfTel.MaxLength = 3
            Me.Columns.Add(Me.dcProfTel)
            Me.dcTipoCons = New DataColumn("TipoCons", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoCons)
            Me.dcFiller02 = New DataColumn("Filler02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller02.MaxLength = 1
            Me.Columns.Add(Me.dcFiller02)
            Me.dcAvvertenze = New DataColumn("Avvertenze", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAvvertenze.MaxLength = 1
            Me.Columns.Add(Me.dcAvvertenze)
            Me.dcAutAddebito = New DataColumn("AutAddebito", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAutAddebito.MaxLength = 1
            Me.Columns.Add(Me.dcAutAddebito)
            Me.dcCopia1 = New DataColumn("Copia1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCopia1.MaxLength = 1
            Me.Columns.Add(Me.dcCopia1)
            Me.dcCopia2 = New DataColumn("Copia2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCopia2.MaxLength = 1
            Me.Columns.Add(Me.dcCopia2)
            Me.dcCopia3 = New DataColumn("Copia3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCopia3.MaxLength = 1
            Me.Columns.Add(Me.dcCopia3)
            Me.dcCopia4 = New DataColumn("Copia4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCopia4.MaxLength = 1
            Me.Columns.Add(Me.dcCopia4)
            Me.dcFiller03 = New DataColumn("Filler03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller03.MaxLength = 1
            Me.Columns.Add(Me.dcFiller03)
            Me.dcSceltaAccesso = New DataColumn("SceltaAccesso", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSceltaAccesso)
            Me.dcFiller04 = New DataColumn("Filler04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller04.MaxLength = 1
            Me.Columns.Add(Me.dcFiller04)
            Me.dcNoAggRiep = New DataColumn("NoAggRiep", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoAggRiep.MaxLength = 1
            Me.Columns.Add(Me.dcNoAggRiep)
            Me.dcGestNote = New DataColumn("GestNote", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcGestNote)
            Me.dcFiller06 = New DataColumn("Filler06", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller06)
            Me.dcUtilCred = New DataColumn("UtilCred", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtilCred)
            Me.dcNomeFileCirc = New DataColumn("NomeFileCirc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeFileCirc.MaxLength = 50
            Me.Columns.Add(Me.dcNomeFileCirc)
            Me.dcDescrizioneCirc = New DataColumn("DescrizioneCirc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizioneCirc.MaxLength = 50
            Me.Columns.Add(Me.dcDescrizioneCirc)
            Me.dcSetDataUni = New DataColumn("SetDataUni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSetDataUni)
            Me.dcCopiaFacSimile = New DataColumn("CopiaFacSimile", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCopiaFacSimile.MaxLength = 1
            Me.Columns.Add(Me.dcCopiaFacSimile)
            Me.dcNascondiAtt = New DataColumn("NascondiAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNascondiAtt.MaxLength = 1
            Me.Columns.Add(Me.dcNascondiAtt)
            Me.dcFiller05 = New DataColumn("Filler05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller05.MaxLength = 1
            Me.Columns.Add(Me.dcFiller05)
            ' `PathFile` allows 80 characters while `PathFileOld` allows 50. A 60-character path
            ' fits only the newer column.
            Me.dcPathFile = New DataColumn("PathFile", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPathFile.MaxLength = 80
            Me.Columns.Add(Me.dcPathFile)
            Me.dcF24Sempl = New DataColumn("F24Sempl", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF24Sempl)
            Me.dcNoStampaCoordinate = New DataColumn("NoStampaCoordinate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoStampaCoordinate.MaxLength = 1
            Me.Columns.Add(Me.dcNoStampaCoordinate)
            Me.dcNoStampaDataVer = New DataColumn("NoStampaDataVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNoStampaDataVer.MaxLength = 1
            Me.Columns.Add(Me.dcNoStampaDataVer)
            Me.dcTipoConsZERO = New DataColumn("TipoConsZERO", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoConsZERO)
            Me.dcTipoCons1000 = New DataColumn("TipoCons1000", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoCons1000)
            Me.dcCodiceFornitoreZERO = New DataColumn("CodiceFornitoreZERO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodiceFornitoreZERO.MaxLength = 3
            Me.Columns.Add(Me.dcCodiceFornitoreZERO)
            Me.dcOpzDaVers = New DataColumn("OpzDaVers", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOpzDaVers)
            Me.dcAnnoStaTOK = New DataColumn("AnnoStaTOK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnoStaTOK.MaxLength = 4
            Me.Columns.Add(Me.dcAnnoStaTOK)
            Me.dcTokPrecedenza = New DataColumn("TokPrecedenza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTokPrecedenza)
            Me.dcUnicoAddebito = New DataColumn("UnicoAddebito", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUnicoAddebito)
            Me.dcNumVerFE = New DataColumn("NumVerFE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumVerFE.MaxLength = 2
            Me.Columns.Add(Me.dcNumVerFE)
            Me.dcAutomatismiIRAP = New DataColumn("AutomatismiIRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAutomatismiIRAP)
            Me.dcPrefissoTok = New DataColumn("PrefissoTok", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPrefissoTok.MaxLength = 3
            Me.Columns.Add(Me.dcPrefissoTok)
            Me.dcBolliTokSoloAgg = New DataColumn("BolliTokSoloAgg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBolliTokSoloAgg.MaxLength = 1
            Me.Columns.Add(Me.dcBolliTokSoloAgg)
            ' `Sys_Storico` is the second key column and holds a single character. With
            ' `ChiavePadre` it forms the key, so one `ChiavePadre` can appear in several rows only
            ' if each row has a different `Sys_Storico`.
            Me.dcSys_Storico = New DataColumn("Sys_Storico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Storico.MaxLength = 1
            Me.dcSys_Storico.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcSys_Storico)
            ' `Sys_Identity` is generated by the table, not keyed on. With seed 1 and step 1,
            ' successive rows created in a fresh table get 1, 2, 3 and so on. `AllowDBNull` False
            ' means a row cannot be added with this value cleared.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcAnnoTras = New DataColumn("AnnoTras", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnoTras.MaxLength = 4
            Me.Columns.Add(Me.dcAnnoTras)
            ' `PercorsoCSVZoom` has the largest cap in the table, 160 characters, and it is the
            ' last column added, so it has the highest ordinal.
            Me.dcPercorsoCSVZoom = New DataColumn("PercorsoCSVZoom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcPercorsoCSVZoom.MaxLength = 160
            Me.Columns.Add(Me.dcPercorsoCSVZoom)
            ' The third argument, True, makes this constraint the table's primary key in the order
            ' `ChiavePadre`, `Sys_Storico`. `Rows.Find` in `FindByKey` depends on that key. Making
            ' them the key also makes both columns non-nullable. Adding a row that repeats an
            ' existing pair throws a `ConstraintException`, and adding one with either part null
            ' throws a `NoNullAllowedException`.
            Me.Constraints.Add(New UniqueConstraint("UqcF24_070", New DataColumn() {Me.dcChiavePadre, Me.dcSys_Storico}, True))
        End Sub
        
        ''' <summary>
        ''' Each `...Column` property simply returns the field bound by `InitClass` or `InitVars`.
        ''' Rows use these properties, not names, to index their values, so a field left as Nothing
        ''' breaks the matching row property.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the first key column, which `FindByKey` expects as its first argument.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property NoChiusaColumn() As DataColumn
            Get
                Return Me.dcNoChiusa
            End Get
        End Property
        
        Public ReadOnly Property GestAnagraColumn() As DataColumn
            Get
                Return Me.dcGestAnagra
            End Get
        End Property
        
        Public ReadOnly Property CodBancaColumn() As DataColumn
            Get
                Return Me.dcCodBanca
            End Get
        End Property
        
        Public ReadOnly Property ModVerColumn() As DataColumn
            Get
                Return Me.dcModVer
            End Get
        End Property
        
        Public ReadOnly Property CodComConColumn() As DataColumn
            Get
                Return Me.dcCodComCon
            End Get
        End Property
        
        Public ReadOnly Property ConcesColumn() As DataColumn
            Get
                Return Me.dcConces
            End Get
        End Property
        
        Public ReadOnly Property CodAbiColumn() As DataColumn
            Get
                Return Me.dcCodAbi
            End Get
        End Property
        
        Public ReadOnly Property CodCabColumn() As DataColumn
            Get
                Return Me.dcCodCab
            End Get
        End Property
        
        Public ReadOnly Property UffCenColumn() As DataColumn
            Get
                Return Me.dcUffCen
            End Get
        End Property
        
        Public ReadOnly Property CodComUffColumn() As DataColumn
            Get
                Return Me.dcCodComUff
            End Get
        End Property
        
        Public ReadOnly Property ComUffColumn() As DataColumn
            Get
                Return Me.dcComUff
            End Get
        End Property
        
        Public ReadOnly Property ProUffColumn() As DataColumn
            Get
                Return Me.dcProUff
            End Get
        End Property
        
        Public ReadOnly Property CapUffColumn() As DataColumn
            Get
                Return Me.dcCapUff
            End Get
        End Property
        
        Public ReadOnly Property LuogoColumn() As DataColumn
            Get
                Return Me.dcLuogo
            End Get
        End Property
        
        Public ReadOnly Property CodUffColumn() As DataColumn
            Get
                Return Me.dcCodUff
            End Get
        End Property
        
        Public ReadOnly Property CodConColumn() As DataColumn
            Get
                Return Me.dcCodCon
            End Get
        End Property
        
        Public ReadOnly Property DataRifColumn() As DataColumn
            Get
                Return Me.dcDataRif
            End Get
        End Property
        
        Public ReadOnly Property NumVerColumn() As DataColumn
            Get
                Return Me.dcNumVer
            End Get
        End Property
        
        Public ReadOnly Property Filler07Column() As DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property
        
        Public ReadOnly Property UtiCredColumn() As DataColumn
            Get
                Return Me.dcUtiCred
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property PathFileOldColumn() As DataColumn
            Get
                Return Me.dcPathFileOld
            End Get
        End Property
        
        Public ReadOnly Property FreeBarFColumn() As DataColumn
            Get
                Return Me.dcFreeBarF
            End Get
        End Property
        
        Public ReadOnly Property Accesso4QuadroColumn() As DataColumn
            Get
                Return Me.dcAccesso4Quadro
            End Get
        End Property
        
        Public ReadOnly Property ProfTelColumn() As DataColumn
            Get
                Return Me.dcProfTel
            End Get
        End Property
        
        Public ReadOnly Property TipoConsColumn() As DataColumn
            Get
                Return Me.dcTipoCons
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property AvvertenzeColumn() As DataColumn
            Get
                Return Me.dcAvvertenze
            End Get
        End Property
        
        Public ReadOnly Property AutAddebitoColumn() As DataColumn
            Get
                Return Me.dcAutAddebito
            End Get
        End Property
        
        Public ReadOnly Property Copia1Column() As DataColumn
            Get
                Return Me.dcCopia1
            End Get
        End Property
        
        Public ReadOnly Property Copia2Column() As DataColumn
            Get
                Return Me.dcCopia2
            End Get
        End Property
        
        Public ReadOnly Property Copia3Column() As DataColumn
            Get
                Return Me.dcCopia3
            End Get
        End Property
        
        Public ReadOnly Property Copia4Column() As DataColumn
            Get
                Return Me.dcCopia4
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property SceltaAccessoColumn() As DataColumn
            Get
                Return Me.dcSceltaAccesso
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property
        
        Public ReadOnly Property NoAggRiepColumn() As DataColumn
            Get
                Return Me.dcNoAggRiep
            End Get
        End Property
        
        Public ReadOnly Property GestNoteColumn() As DataColumn
            Get
                Return Me.dcGestNote
            End Get
        End Property
        
        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property
        
        Public ReadOnly Property UtilCredColumn() As DataColumn
            Get
                Return Me.dcUtilCred
            End Get
        End Property
        
        Public ReadOnly Property NomeFileCircColumn() As DataColumn
            Get
                Return Me.dcNomeFileCirc
            End Get
        End Property
        
        Public ReadOnly Property DescrizioneCircColumn() As DataColumn
            Get
                Return Me.dcDescrizioneCirc
            End Get
        End Property
        
        Public ReadOnly Property SetDataUniColumn() As DataColumn
            Get
                Return Me.dcSetDataUni
            End Get
        End Property
        
        Public ReadOnly Property CopiaFacSimileColumn() As DataColumn
            Get
                Return Me.dcCopiaFacSimile
            End Get
        End Property
        
        Public ReadOnly Property NascondiAttColumn() As DataColumn
            Get
                Return Me.dcNascondiAtt
            End Get
        End Property
        
        Public ReadOnly Property Filler05Column() As DataColumn
            Get
                Return Me.dcFiller05
            End Get
        End Property
        
        Public ReadOnly Property PathFileColumn() As DataColumn
            Get
                Return Me.dcPathFile
            End Get
        End Property
        
        Public ReadOnly Property F24SemplColumn() As DataColumn
            Get
                Return Me.dcF24Sempl
            End Get
        End Property
        
        Public ReadOnly Property NoStampaCoordinateColumn() As DataColumn
            Get
                Return Me.dcNoStampaCoordinate
            End Get
        End Property
        
        Public ReadOnly Property NoStampaDataVerColumn() As DataColumn
            Get
                Return Me.dcNoStampaDataVer
            End Get
        End Property
        
        Public ReadOnly Property TipoConsZEROColumn() As DataColumn
            Get
                Return Me.dcTipoConsZERO
            End Get
        End Property
        
        Public ReadOnly Property TipoCons1000Column() As DataColumn
            Get
                Return Me.dcTipoCons1000
            End Get
        End Property
        
        Public ReadOnly Property CodiceFornitoreZEROColumn() As DataColumn
            Get
                Return Me.dcCodiceFornitoreZERO
            End Get
        End Property
        
        Public ReadOnly Property OpzDaVersColumn() As DataColumn
            Get
                Return Me.dcOpzDaVers
            End Get
        End Property
        
        Public ReadOnly Property AnnoStaTOKColumn() As DataColumn
            Get
                Return Me.dcAnnoStaTOK
            End Get
        End Property
        
        Public ReadOnly Property TokPrecedenzaColumn() As DataColumn
            Get
                Return Me.dcTokPrecedenza
            End Get
        End Property
        
        Public ReadOnly Property UnicoAddebitoColumn() As DataColumn
            Get
                Return Me.dcUnicoAddebito
            End Get
        End Property
        
        Public ReadOnly Property NumVerFEColumn() As DataColumn
            Get
                Return Me.dcNumVerFE
            End Get
        End Property
        
        Public ReadOnly Property AutomatismiIRAPColumn() As DataColumn
            Get
                Return Me.dcAutomatismiIRAP
            End Get
        End Property
        
        Public ReadOnly Property PrefissoTokColumn() As DataColumn
            Get
                Return Me.dcPrefissoTok
            End Get
        End Property
        
        Public ReadOnly Property BolliTokSoloAggColumn() As DataColumn
            Get
                Return Me.dcBolliTokSoloAgg
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the second key column, which `FindByKey` expects as its second argument.
        ''' </summary>
        Public ReadOnly Property Sys_StoricoColumn() As DataColumn
            Get
                Return Me.dcSys_Storico
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the auto-increment column. Its values come from the table's counter and are not
        ''' part of the key.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property AnnoTrasColumn() As DataColumn
            Get
                Return Me.dcAnnoTras
            End Get
        End Property
        
        Public ReadOnly Property PercorsoCSVZoomColumn() As DataColumn
            Get
                Return Me.dcPercorsoCSVZoom
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in `Rows`, including rows marked Deleted but not yet accepted, because
        ''' `DataRowCollection` keeps those until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given zero-based position to the typed row. Because
        ''' `NewRowFromBuilder` creates every row as `_F24_070Row`, the cast holds. An index outside
        ''' 0 to Count - 1 throws from the `Rows` collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _F24_070Row
            Get
                Return CType(Me.Rows(index),_F24_070Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Copies the schema only, not the rows. The base `Clone` produces a new instance of this
        ''' class with its own column objects.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _F24_070DataTable = CType(MyBase.Clone,_F24_070DataTable)
            ' Re-binds the clone's dc fields by name to the clone's own columns, so
            ' `cln.FLAGColumn` and the rest refer to columns of `cln` and not of this table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a detached row built through `NewRowFromBuilder`, with the table's defaults and
        ''' its next `Sys_Identity` value. It is not in `Rows` and is not counted until passed to
        ''' `Add_F24_070Row`.
        ''' </summary>
        Public Function New_F24_070Row() As _F24_070Row
            Return CType(Me.NewRow,_F24_070Row)
        End Function
        
        ''' <summary>
        ''' `Rows.Remove` takes the row out of the collection at once instead of leaving it marked
        ''' Deleted, so no pending deletion is kept for it. A row that does not belong to this table
        ''' makes the call throw.
        ''' </summary>
        Public Sub Remove_F24_070Row(ByVal row As _F24_070Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The key constraint and the non-null rules are checked here. A duplicate (`ChiavePadre`,
        ''' `Sys_Storico`) pair or a null key part throws, and the row is not added. A row created
        ''' by another table also makes the call throw.
        ''' </summary>
        Public Sub Add_F24_070Row(ByVal row As _F24_070Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets the table be used directly in For Each. Items come out typed as Object in `Rows`
        ''' order and can be cast to `_F24_070Row`.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The table calls this whenever it materializes a row, through `NewRow`, loading or
        ''' importing, so every row in this table is a `_F24_070Row` and its constructor caches the
        ''' table reference.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _F24_070Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base `DataTable` which row class it produces, consistent with
        ''' `NewRowFromBuilder`.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_F24_070Row)
        End Function
        
        ''' <summary>
        ''' Looks up a row by its full primary key. The arguments must be in key order,
        ''' `ChiavePadre` first. For example, `FindByKey("A01", "0")` returns the row whose
        ''' `ChiavePadre` is "A01" and `Sys_Storico` is "0", or Nothing if no such row exists.
        ''' Passing them swapped simply finds nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal Sys_Storico As String) As _F24_070Row
            ' `Rows.Find` uses the primary key set by the constraint in `InitClass`. Rows marked
            ' Deleted are not returned.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, Sys_Storico}),_F24_070Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _F24_070Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Owning table, cached once at construction so each property can reach its column without
        ''' casting `Me.Table` again.
        ''' </summary>
        Private dtF24_070 As _F24_070DataTable
        
        ''' <summary>
        ''' Called only from `NewRowFromBuilder` with the builder the table supplies. The builder
        ''' ties the row to its table, which is why `Me.Table` is already valid on the next line.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because this constructor runs only for rows of
            ' `_F24_070DataTable`. The reference stays fixed for the row's lifetime.
            Me.dtF24_070 = CType(Me.Table,_F24_070DataTable)
        End Sub
        
        ''' <summary>
        ''' The getter passes the raw stored value and the column name to `GetFieldString`, which
        ''' produces the String returned to callers. The setter passes the current value, the new
        ''' value and the name to `SetField`.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' `Me(column)` reads the current version of the stored value, which is `DBNull`
                ' when the field is unset. The column name travels along with it into
                ' `GetFieldString`.
                Return MyBase.GetFieldString(Me(Me.dtF24_070.FLAGColumn), Me.dtF24_070.FLAGColumn.ColumnName)
            End Get
            Set
                ' Besides `SetField`, the column's own rules from `InitClass` still apply when a
                ' value is stored, so a value longer than 1 character is rejected.
                MyBase.SetField(Me(Me.dtF24_070.FLAGColumn), value, Me.dtF24_070.FLAGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write path as `FLAG`, bound to the `DatVar` column with its 6-character
        ''' cap.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_070.DatVarColumn), Me.dtF24_070.DatVarColumn.ColumnName)
            End Get
            Set
                ' The old stored value is read before the new one is applied and is passed to
                ' `SetField` as its first argument, so the call receives both values along with
                ' the column name.
                MyBase.SetField(Me(Me.dtF24_070.DatVarColumn), value, Me.dtF24_070.DatVarColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

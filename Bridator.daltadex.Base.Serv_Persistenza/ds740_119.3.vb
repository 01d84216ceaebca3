' A typed data set whose nested table and row classes give strongly typed access to one record
' layout. The table exposes each column as a DataColumn property, and the row reads and writes its
' fields through the base row class's helpers. Every cast to the row type here relies on
' NewRowFromBuilder, which makes the table build _740_119Row objects. Each row caches its owning
' table when it is constructed and uses that table's column properties for every field access. Key
' lookups go through FindByKey, which needs the table's primary key to be the five values it
' passes, in the same order.
Partial Public Class ds740_119
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_119DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column accessor returns its cached DataColumn field as it is, so callers can index
        ''' rows or build filters without looking columns up by name. An unassigned field comes back
        ''' as Nothing, because the getters do no checking of their own.
        ''' </summary>
        Public ReadOnly Property S401CodRegBaseColumn() As DataColumn
            Get
                ' S401CodRegBase opens a contiguous run of S401 columns that ends at
                ' S401ImpAiutoSpet. S401Obbiettivo sits apart from this run, further down among
                ' the S347 and S402 columns.
                Return dcS401CodRegBase
            End Get
        End Property
        ''' <summary>
        ''' The property is read-only, so the column object cannot be swapped through it. The
        ''' returned instance's own settings, such as Caption or DefaultValue, can still be changed,
        ''' and that change affects every user of the table.
        ''' </summary>
        Public ReadOnly Property S401QuadroColumn() As DataColumn
            Get
                Return dcS401Quadro
            End Get
        End Property
        Public ReadOnly Property S401TipoNormaColumn() As DataColumn
            Get
                Return dcS401TipoNorma
            End Get
        End Property
        Public ReadOnly Property S401AnnoColumn() As DataColumn
            Get
                Return dcS401Anno
            End Get
        End Property
        Public ReadOnly Property S401NumeroColumn() As DataColumn
            Get
                Return dcS401Numero
            End Get
        End Property
        Public ReadOnly Property S401ArticoloColumn() As DataColumn
            Get
                Return dcS401Articolo
            End Get
        End Property
        Public ReadOnly Property S401EstensioneColumn() As DataColumn
            Get
                Return dcS401Estensione
            End Get
        End Property
        ''' <summary>
        ''' S401Comma_Num, S401Comma_Est and S401Comma_Let share the Comma prefix and differ only in
        ''' suffix. Each has its own accessor, and no combined value is built from them here.
        ''' </summary>
        Public ReadOnly Property S401Comma_NumColumn() As DataColumn
            Get
                Return dcS401Comma_Num
            End Get
        End Property
        Public ReadOnly Property S401Comma_EstColumn() As DataColumn
            Get
                Return dcS401Comma_Est
            End Get
        End Property
        Public ReadOnly Property S401Comma_LetColumn() As DataColumn
            Get
                Return dcS401Comma_Let
            End Get
        End Property
        Public ReadOnly Property S401CodCarColumn() As DataColumn
            Get
                Return dcS401CodCar
            End Get
        End Property
        Public ReadOnly Property S401CodForGiuColumn() As DataColumn
            Get
                Return dcS401CodForGiu
            End Get
        End Property
        Public ReadOnly Property S401DimImpresaColumn() As DataColumn
            Get
                Return dcS401DimImpresa
            End Get
        End Property
        Public ReadOnly Property S401CodAttColumn() As DataColumn
            Get
                Return dcS401CodAtt
            End Get
        End Property
        Public ReadOnly Property S401SettoreColumn() As DataColumn
            Get
                Return dcS401Settore
            End Get
        End Property
        Public ReadOnly Property S401TipoSIEGColumn() As DataColumn
            Get
                Return dcS401TipoSIEG
            End Get
        End Property
        Public ReadOnly Property S401ImportoColumn() As DataColumn
            Get
                Return dcS401Importo
            End Get
        End Property
        ''' <summary>
        ''' S401DataIni and S401DataFin are exposed as two independent columns. Nothing in these
        ''' getters relates them or checks their order.
        ''' </summary>
        Public ReadOnly Property S401DataIniColumn() As DataColumn
            Get
                Return dcS401DataIni
            End Get
        End Property
        Public ReadOnly Property S401DataFinColumn() As DataColumn
            Get
                Return dcS401DataFin
            End Get
        End Property
        ''' <summary>
        ''' S401CodRegProg is a separate column from S401CodRegBase at the top of the run. Each
        ''' accessor returns only its own field.
        ''' </summary>
        Public ReadOnly Property S401CodRegProgColumn() As DataColumn
            Get
                Return dcS401CodRegProg
            End Get
        End Property
        Public ReadOnly Property S401CodComColumn() As DataColumn
            Get
                Return dcS401CodCom
            End Get
        End Property
        Public ReadOnly Property S401TipologiaCostiColumn() As DataColumn
            Get
                Return dcS401TipologiaCosti
            End Get
        End Property
        Public ReadOnly Property S401CostiAgevColumn() As DataColumn
            Get
                Return dcS401CostiAgev
            End Get
        End Property
        Public ReadOnly Property S401IntAiutoColumn() As DataColumn
            Get
                Return dcS401IntAiuto
            End Get
        End Property
        Public ReadOnly Property S401ImpAiutoSpetColumn() As DataColumn
            Get
                Return dcS401ImpAiutoSpet
            End Get
        End Property
        ''' <summary>
        ''' S402ParIva1 through S402ParIva6 are six parallel columns, each with its own accessor.
        ''' Code that handles all six must name every property, because the accessors give no index
        ''' over the set.
        ''' </summary>
        Public ReadOnly Property S402ParIva1Column() As DataColumn
            Get
                Return dcS402ParIva1
            End Get
        End Property
        Public ReadOnly Property S402ParIva2Column() As DataColumn
            Get
                Return dcS402ParIva2
            End Get
        End Property
        Public ReadOnly Property S402ParIva3Column() As DataColumn
            Get
                Return dcS402ParIva3
            End Get
        End Property
        Public ReadOnly Property S402ParIva4Column() As DataColumn
            Get
                Return dcS402ParIva4
            End Get
        End Property
        Public ReadOnly Property S402ParIva5Column() As DataColumn
            Get
                Return dcS402ParIva5
            End Get
        End Property
        Public ReadOnly Property S402ParIva6Column() As DataColumn
            Get
                Return dcS402ParIva6
            End Get
        End Property
        Public ReadOnly Property S430AccSoggIsaColumn() As DataColumn
            Get
                Return dcS430AccSoggIsa
            End Get
        End Property
        ''' <summary>
        ''' S490 has no suffix, unlike the S491 to S495 columns further down, which carry CodZES,
        ''' PerImp, Reddito, Importo and similar suffixes.
        ''' </summary>
        Public ReadOnly Property S490Column() As DataColumn
            Get
                Return dcS490
            End Get
        End Property
        ''' <summary>
        ''' S6c8 and S7c8 start two parallel sets that continue later with c9, c10, c10A, c11 and
        ''' c12. Both the S6 and the S7 set have the same suffixes.
        ''' </summary>
        Public ReadOnly Property S6c8Column() As DataColumn
            Get
                Return dcS6c8
            End Get
        End Property
        Public ReadOnly Property S7c8Column() As DataColumn
            Get
                Return dcS7c8
            End Get
        End Property
        ''' <summary>
        ''' S8Ecc3 and S9Ecc3 are a matching pair that differ only in the leading S number.
        ''' </summary>
        Public ReadOnly Property S8Ecc3Column() As DataColumn
            Get
                Return dcS8Ecc3
            End Get
        End Property
        Public ReadOnly Property S9Ecc3Column() As DataColumn
            Get
                Return dcS9Ecc3
            End Get
        End Property
        ''' <summary>
        ''' The S36 columns form a contiguous run of ten accessors, from S36Riconosciuto to
        ''' S36Riversato.
        ''' </summary>
        Public ReadOnly Property S36RiconosciutoColumn() As DataColumn
            Get
                Return dcS36Riconosciuto
            End Get
        End Property
        Public ReadOnly Property S36ResiduoPrecColumn() As DataColumn
            Get
                Return dcS36ResiduoPrec
            End Get
        End Property
        Public ReadOnly Property S36RicevutoColumn() As DataColumn
            Get
                Return dcS36Ricevuto
            End Get
        End Property
        ''' <summary>
        ''' S36TotCredAttr is a column in its own right. This getter only returns it, and any
        ''' summing of the other S36 values into it happens outside these accessors.
        ''' </summary>
        Public ReadOnly Property S36TotCredAttrColumn() As DataColumn
            Get
                Return dcS36TotCredAttr
            End Get
        End Property
        Public ReadOnly Property S36UtilizzatoColumn() As DataColumn
            Get
                Return dcS36Utilizzato
            End Get
        End Property
        Public ReadOnly Property S36CedutoColumn() As DataColumn
            Get
                Return dcS36Ceduto
            End Get
        End Property
        Public ReadOnly Property S36RimborsoColumn() As DataColumn
            Get
                Return dcS36Rimborso
            End Get
        End Property
        Public ReadOnly Property S36TrasferitoColumn() As DataColumn
            Get
                Return dcS36Trasferito
            End Get
        End Property
        Public ReadOnly Property S36ResiduoColumn() As DataColumn
            Get
                Return dcS36Residuo
            End Get
        End Property
        Public ReadOnly Property S36RiversatoColumn() As DataColumn
            Get
                Return dcS36Riversato
            End Get
        End Property
        ''' <summary>
        ''' S147Comunicazione and S147IdRuling are the only two S147 columns, and they are adjacent.
        ''' </summary>
        Public ReadOnly Property S147ComunicazioneColumn() As DataColumn
            Get
                Return dcS147Comunicazione
            End Get
        End Property
        Public ReadOnly Property S147IdRulingColumn() As DataColumn
            Get
                Return dcS147IdRuling
            End Get
        End Property
        ''' <summary>
        ''' The S347 columns come in two runs. These four are here, and S347SocialBonus through
        ''' S347SpeSanRat appear later. S347Unificato is placed on its own after S6c9 and S7c9.
        ''' </summary>
        Public ReadOnly Property S347ICasaUnder36Column() As DataColumn
            Get
                Return dcS347ICasaUnder36
            End Get
        End Property
        Public ReadOnly Property S347SanifColumn() As DataColumn
            Get
                Return dcS347Sanif
            End Get
        End Property
        Public ReadOnly Property S347DepuratoriColumn() As DataColumn
            Get
                Return dcS347Depuratori
            End Get
        End Property
        Public ReadOnly Property S347DedErogLib19Column() As DataColumn
            Get
                Return dcS347DedErogLib19
            End Get
        End Property
        ''' <summary>
        ''' S401Obbiettivo belongs by name to the S401 group, but it is declared here, after the
        ''' first S347 run.
        ''' </summary>
        Public ReadOnly Property S401ObbiettivoColumn() As DataColumn
            Get
                Return dcS401Obbiettivo
            End Get
        End Property
        ''' <summary>
        ''' S402AssImprUnica belongs by name to the S402 group and stands apart from the six ParIva
        ''' columns.
        ''' </summary>
        Public ReadOnly Property S402AssImprUnicaColumn() As DataColumn
            Get
                Return dcS402AssImprUnica
            End Get
        End Property
        ''' <summary>
        ''' S493ZES_Reddito, S493ZES_ReddAttr and S493ZES_Totale use an underscore before their
        ''' suffixes, as S495_RecAtt and S495_Totale do.
        ''' </summary>
        Public ReadOnly Property S493ZES_RedditoColumn() As DataColumn
            Get
                Return dcS493ZES_Reddito
            End Get
        End Property
        Public ReadOnly Property S493ZES_ReddAttrColumn() As DataColumn
            Get
                Return dcS493ZES_ReddAttr
            End Get
        End Property
        Public ReadOnly Property S493ZES_TotaleColumn() As DataColumn
            Get
                Return dcS493ZES_Totale
            End Get
        End Property
        ''' <summary>
        ''' S530, S531 and S532 each have the same seven suffixes in the same order: Beni,
        ''' Personale, Ammortamenti, AltriCosti, CostiExtra, CodFisForn and Comma10b. The accessor
        ''' for a given suffix in one set has a counterpart in each of the other two.
        ''' </summary>
        Public ReadOnly Property S530BeniColumn() As DataColumn
            Get
                Return dcS530Beni
            End Get
        End Property
        Public ReadOnly Property S530PersonaleColumn() As DataColumn
            Get
                Return dcS530Personale
            End Get
        End Property
        Public ReadOnly Property S530AmmortamentiColumn() As DataColumn
            Get
                Return dcS530Ammortamenti
            End Get
        End Property
        Public ReadOnly Property S530AltriCostiColumn() As DataColumn
            Get
                Return dcS530AltriCosti
            End Get
        End Property
        Public ReadOnly Property S530CostiExtraColumn() As DataColumn
            Get
                Return dcS530CostiExtra
            End Get
        End Property
        Public ReadOnly Property S530CodFisFornColumn() As DataColumn
            Get
                Return dcS530CodFisForn
            End Get
        End Property
        Public ReadOnly Property S530Comma10bColumn() As DataColumn
            Get
                Return dcS530Comma10b
            End Get
        End Property
        ''' <summary>
        ''' S531 repeats the S530 layout exactly. Only the leading number tells the two sets apart.
        ''' </summary>
        Public ReadOnly Property S531BeniColumn() As DataColumn
            Get
                Return dcS531Beni
            End Get
        End Property
        Public ReadOnly Property S531PersonaleColumn() As DataColumn
            Get
                Return dcS531Personale
            End Get
        End Property
        Public ReadOnly Property S531AmmortamentiColumn() As DataColumn
            Get
                Return dcS531Ammortamenti
            End Get
        End Property
        Public ReadOnly Property S531AltriCostiColumn() As DataColumn
            Get
                Return dcS531AltriCosti
            End Get
        End Property
        Public ReadOnly Property S531CostiExtraColumn() As DataColumn
            Get
                Return dcS531CostiExtra
            End Get
        End Property
        Public ReadOnly Property S531CodFisFornColumn() As DataColumn
            Get
                Return dcS531CodFisForn
            End Get
        End Property
        Public ReadOnly Property S531Comma10bColumn() As DataColumn
            Get
                Return dcS531Comma10b
            End Get
        End Property
        ''' <summary>
        ''' S532 is the third copy of the same seven-column layout.
        ''' </summary>
        Public ReadOnly Property S532BeniColumn() As DataColumn
            Get
                Return dcS532Beni
            End Get
        End Property
        Public ReadOnly Property S532PersonaleColumn() As DataColumn
            Get
                Return dcS532Personale
            End Get
        End Property
        Public ReadOnly Property S532AmmortamentiColumn() As DataColumn
            Get
                Return dcS532Ammortamenti
            End Get
        End Property
        Public ReadOnly Property S532AltriCostiColumn() As DataColumn
            Get
                Return dcS532AltriCosti
            End Get
        End Property
        Public ReadOnly Property S532CostiExtraColumn() As DataColumn
            Get
                Return dcS532CostiExtra
            End Get
        End Property
        Public ReadOnly Property S532CodFisFornColumn() As DataColumn
            Get
                Return dcS532CodFisForn
            End Get
        End Property
        Public ReadOnly Property S532Comma10bColumn() As DataColumn
            Get
                Return dcS532Comma10b
            End Get
        End Property
        ''' <summary>
        ''' S11Limitata and S11Piena are an adjacent pair of columns.
        ''' </summary>
        Public ReadOnly Property S11LimitataColumn() As DataColumn
            Get
                Return dcS11Limitata
            End Get
        End Property
        Public ReadOnly Property S11PienaColumn() As DataColumn
            Get
                Return dcS11Piena
            End Get
        End Property
        ''' <summary>
        ''' Filler21 is exposed like every other column, and nothing in this class treats it
        ''' differently.
        ''' </summary>
        Public ReadOnly Property Filler21Column() As DataColumn
            Get
                Return dcFiller21
            End Get
        End Property
        ''' <summary>
        ''' The S37 group has three columns: S37EccRecACEInn, S37CodFis and S37TotEccRecACEInn. As
        ''' with the S36 total, nothing here computes the total column from the others.
        ''' </summary>
        Public ReadOnly Property S37EccRecACEInnColumn() As DataColumn
            Get
                Return dcS37EccRecACEInn
            End Get
        End Property
        Public ReadOnly Property S37CodFisColumn() As DataColumn
            Get
                Return dcS37CodFis
            End Get
        End Property
        Public ReadOnly Property S37TotEccRecACEInnColumn() As DataColumn
            Get
                Return dcS37TotEccRecACEInn
            End Get
        End Property
        Public ReadOnly Property S347SocialBonusColumn() As DataColumn
            Get
                Return dcS347SocialBonus
            End Get
        End Property
        Public ReadOnly Property S347AttFisAdaColumn() As DataColumn
            Get
                Return dcS347AttFisAda
            End Get
        End Property
        Public ReadOnly Property S347SisAccIntColumn() As DataColumn
            Get
                Return dcS347SisAccInt
            End Get
        End Property
        ''' <summary>
        ''' S347BRIDATOR30 and S347BRIDATOR60 are two separate columns that differ only in their
        ''' numeric suffix.
        ''' </summary>
        Public ReadOnly Property S347BRIDATOR30Column() As DataColumn
            Get
                Return dcS347BRIDATOR30
            End Get
        End Property
        Public ReadOnly Property S347BRIDATOR60Column() As DataColumn
            Get
                Return dcS347BRIDATOR60
            End Get
        End Property
        Public ReadOnly Property S347SpeSanRatColumn() As DataColumn
            Get
                Return dcS347SpeSanRat
            End Get
        End Property
        ''' <summary>
        ''' S491 and S492 are parallel three-column sets with the suffixes CodZES, PerImp and
        ''' Reddito. S494 reuses CodZES and adds Anno and seven Importo columns.
        ''' </summary>
        Public ReadOnly Property S491CodZESColumn() As DataColumn
            Get
                Return dcS491CodZES
            End Get
        End Property
        Public ReadOnly Property S491PerImpColumn() As DataColumn
            Get
                Return dcS491PerImp
            End Get
        End Property
        Public ReadOnly Property S491RedditoColumn() As DataColumn
            Get
                Return dcS491Reddito
            End Get
        End Property
        Public ReadOnly Property S492CodZESColumn() As DataColumn
            Get
                Return dcS492CodZES
            End Get
        End Property
        Public ReadOnly Property S492PerImpColumn() As DataColumn
            Get
                Return dcS492PerImp
            End Get
        End Property
        Public ReadOnly Property S492RedditoColumn() As DataColumn
            Get
                Return dcS492Reddito
            End Get
        End Property
        ''' <summary>
        ''' S6c9 and S7c9 continue the S6 and S7 sets begun with c8.
        ''' </summary>
        Public ReadOnly Property S6c9Column() As DataColumn
            Get
                Return dcS6c9
            End Get
        End Property
        Public ReadOnly Property S7c9Column() As DataColumn
            Get
                Return dcS7c9
            End Get
        End Property
        Public ReadOnly Property S347UnificatoColumn() As DataColumn
            Get
                Return dcS347Unificato
            End Get
        End Property
        ''' <summary>
        ''' S494CodZES and S494Anno come before the numbered S494 amounts.
        ''' </summary>
        Public ReadOnly Property S494CodZESColumn() As DataColumn
            Get
                Return dcS494CodZES
            End Get
        End Property
        Public ReadOnly Property S494AnnoColumn() As DataColumn
            Get
                Return dcS494Anno
            End Get
        End Property
        ''' <summary>
        ''' S494Importo1 through S494Importo7 are seven positional columns, reachable only one by
        ''' one through their own properties.
        ''' </summary>
        Public ReadOnly Property S494Importo1Column() As DataColumn
            Get
                Return dcS494Importo1
            End Get
        End Property
        Public ReadOnly Property S494Importo2Column() As DataColumn
            Get
                Return dcS494Importo2
            End Get
        End Property
        Public ReadOnly Property S494Importo3Column() As DataColumn
            Get
                Return dcS494Importo3
            End Get
        End Property
        Public ReadOnly Property S494Importo4Column() As DataColumn
            Get
                Return dcS494Importo4
            End Get
        End Property
        Public ReadOnly Property S494Importo5Column() As DataColumn
            Get
                Return dcS494Importo5
            End Get
        End Property
        Public ReadOnly Property S494Importo6Column() As DataColumn
            Get
                Return dcS494Importo6
            End Get
        End Property
        Public ReadOnly Property S494Importo7Column() As DataColumn
            Get
                Return dcS494Importo7
            End Get
        End Property
        ''' <summary>
        ''' S495_RecAtt and S495_Totale close the S49x columns.
        ''' </summary>
        Public ReadOnly Property S495_RecAttColumn() As DataColumn
            Get
                Return dcS495_RecAtt
            End Get
        End Property
        Public ReadOnly Property S495_TotaleColumn() As DataColumn
            Get
                Return dcS495_Totale
            End Get
        End Property
        ''' <summary>
        ''' The S6 columns c10, c10A, c11 and c12 come before the matching S7 run. The c10A variant
        ''' sits between c10 and c11 in both sets.
        ''' </summary>
        Public ReadOnly Property S6c10Column() As DataColumn
            Get
                Return dcS6c10
            End Get
        End Property
        Public ReadOnly Property S6c10AColumn() As DataColumn
            Get
                Return dcS6c10A
            End Get
        End Property
        Public ReadOnly Property S6c11Column() As DataColumn
            Get
                Return dcS6c11
            End Get
        End Property
        Public ReadOnly Property S6c12Column() As DataColumn
            Get
                Return dcS6c12
            End Get
        End Property
        Public ReadOnly Property S7c10Column() As DataColumn
            Get
                Return dcS7c10
            End Get
        End Property
        Public ReadOnly Property S7c10AColumn() As DataColumn
            Get
                Return dcS7c10A
            End Get
        End Property
        Public ReadOnly Property S7c11Column() As DataColumn
            Get
                Return dcS7c11
            End Get
        End Property
        Public ReadOnly Property S7c12Column() As DataColumn
            Get
                Return dcS7c12
            End Get
        End Property
        ''' <summary>
        ''' S533CodIde_c1 through S533CodIde_c6 are six parallel columns with a _c position suffix,
        ''' as with the ParIva and Importo runs.
        ''' </summary>
        Public ReadOnly Property S533CodIde_c1Column() As DataColumn
            Get
                Return dcS533CodIde_c1
            End Get
        End Property
        Public ReadOnly Property S533CodIde_c2Column() As DataColumn
            Get
                Return dcS533CodIde_c2
            End Get
        End Property
        Public ReadOnly Property S533CodIde_c3Column() As DataColumn
            Get
                Return dcS533CodIde_c3
            End Get
        End Property
        Public ReadOnly Property S533CodIde_c4Column() As DataColumn
            Get
                Return dcS533CodIde_c4
            End Get
        End Property
        Public ReadOnly Property S533CodIde_c5Column() As DataColumn
            Get
                Return dcS533CodIde_c5
            End Get
        End Property
        Public ReadOnly Property S533CodIde_c6Column() As DataColumn
            Get
                Return dcS533CodIde_c6
            End Get
        End Property
        ''' <summary>
        ''' S550 through S554 are five copies of one twelve-column layout. It has TipoBeni, Causa
        ''' and ValPrec, a Cont group (ValIni, Incr, Decr, ValFin, ValRealizzo) and a Fisc group
        ''' (ValIni, Incr, Decr, ValFin). The getters check no relation among the Ini, Incr, Decr
        ''' and Fin columns.
        ''' </summary>
        Public ReadOnly Property S550TipoBeniColumn() As DataColumn
            Get
                Return dcS550TipoBeni
            End Get
        End Property
        Public ReadOnly Property S550CausaColumn() As DataColumn
            Get
                Return dcS550Causa
            End Get
        End Property
        Public ReadOnly Property S550ValPrecColumn() As DataColumn
            Get
                Return dcS550ValPrec
            End Get
        End Property
        Public ReadOnly Property S550ContValIniColumn() As DataColumn
            Get
                Return dcS550ContValIni
            End Get
        End Property
        Public ReadOnly Property S550ContIncrColumn() As DataColumn
            Get
                Return dcS550ContIncr
            End Get
        End Property
        Public ReadOnly Property S550ContDecrColumn() As DataColumn
            Get
                Return dcS550ContDecr
            End Get
        End Property
        Public ReadOnly Property S550ContValFinColumn() As DataColumn
            Get
                Return dcS550ContValFin
            End Get
        End Property
        Public ReadOnly Property S550ContValRealizzoColumn() As DataColumn
            Get
                Return dcS550ContValRealizzo
            End Get
        End Property
        ''' <summary>
        ''' The Fisc group has one column fewer than the Cont group, because it has no ValRealizzo
        ''' counterpart.
        ''' </summary>
        Public ReadOnly Property S550FiscValIniColumn() As DataColumn
            Get
                Return dcS550FiscValIni
            End Get
        End Property
        Public ReadOnly Property S550FiscIncrColumn() As DataColumn
            Get
                Return dcS550FiscIncr
            End Get
        End Property
        Public ReadOnly Property S550FiscDecrColumn() As DataColumn
            Get
                Return dcS550FiscDecr
            End Get
        End Property
        Public ReadOnly Property S550FiscValFinColumn() As DataColumn
            Get
                Return dcS550FiscValFin
            End Get
        End Property
        ''' <summary>
        ''' S551 repeats the S550 layout column for column.
        ''' </summary>
        Public ReadOnly Property S551TipoBeniColumn() As DataColumn
            Get
                Return dcS551TipoBeni
            End Get
        End Property
        Public ReadOnly Property S551CausaColumn() As DataColumn
            Get
                Return dcS551Causa
            End Get
        End Property
        Public ReadOnly Property S551ValPrecColumn() As DataColumn
            Get
                Return dcS551ValPrec
            End Get
        End Property
        Public ReadOnly Property S551ContValIniColumn() As DataColumn
            Get
                Return dcS551ContValIni
            End Get
        End Property
        Public ReadOnly Property S551ContIncrColumn() As DataColumn
            Get
                Return dcS551ContIncr
            End Get
        End Property
        Public ReadOnly Property S551ContDecrColumn() As DataColumn
            Get
                Return dcS551ContDecr
            End Get
        End Property
        Public ReadOnly Property S551ContValFinColumn() As DataColumn
            Get
                Return dcS551ContValFin
            End Get
        End Property
        Public ReadOnly Property S551ContValRealizzoColumn() As DataColumn
            Get
                Return dcS551ContValRealizzo
            End Get
        End Property
        Public ReadOnly Property S551FiscValIniColumn() As DataColumn
            Get
                Return dcS551FiscValIni
            End Get
        End Property
        Public ReadOnly Property S551FiscIncrColumn() As DataColumn
            Get
                Return dcS551FiscIncr
            End Get
        End Property
        Public ReadOnly Property S551FiscDecrColumn() As DataColumn
            Get
                Return dcS551FiscDecr
            End Get
        End Property
        Public ReadOnly Property S551FiscValFinColumn() As DataColumn
            Get
                Return dcS551FiscValFin
            End Get
        End Property
        ''' <summary>
        ''' S552 is the third copy of the twelve-column layout.
        ''' </summary>
        Public ReadOnly Property S552TipoBeniColumn() As DataColumn
            Get
                Return dcS552TipoBeni
            End Get
        End Property
        Public ReadOnly Property S552CausaColumn() As DataColumn
            Get
                Return dcS552Causa
            End Get
        End Property
        Public ReadOnly Property S552ValPrecColumn() As DataColumn
            Get
                Return dcS552ValPrec
            End Get
        End Property
        Public ReadOnly Property S552ContValIniColumn() As DataColumn
            Get
                Return dcS552ContValIni
            End Get
        End Property
        Public ReadOnly Property S552ContIncrColumn() As DataColumn
            Get
                Return dcS552ContIncr
            End Get
        End Property
        Public ReadOnly Property S552ContDecrColumn() As DataColumn
            Get
                Return dcS552ContDecr
            End Get
        End Property
        Public ReadOnly Property S552ContValFinColumn() As DataColumn
            Get
                Return dcS552ContValFin
            End Get
        End Property
        Public ReadOnly Property S552ContValRealizzoColumn() As DataColumn
            Get
                Return dcS552ContValRealizzo
            End Get
        End Property
        Public ReadOnly Property S552FiscValIniColumn() As DataColumn
            Get
                Return dcS552FiscValIni
            End Get
        End Property
        Public ReadOnly Property S552FiscIncrColumn() As DataColumn
            Get
                Return dcS552FiscIncr
            End Get
        End Property
        Public ReadOnly Property S552FiscDecrColumn() As DataColumn
            Get
                Return dcS552FiscDecr
            End Get
        End Property
        Public ReadOnly Property S552FiscValFinColumn() As DataColumn
            Get
                Return dcS552FiscValFin
            End Get
        End Property
        ''' <summary>
        ''' S553 is the fourth copy of the twelve-column layout.
        ''' </summary>
        Public ReadOnly Property S553TipoBeniColumn() As DataColumn
            Get
                Return dcS553TipoBeni
            End Get
        End Property
        Public ReadOnly Property S553CausaColumn() As DataColumn
            Get
                Return dcS553Causa
            End Get
        End Property
        Public ReadOnly Property S553ValPrecColumn() As DataColumn
            Get
                Return dcS553ValPrec
            End Get
        End Property
        Public ReadOnly Property S553ContValIniColumn() As DataColumn
            Get
                Return dcS553ContValIni
            End Get
        End Property
        Public ReadOnly Property S553ContIncrColumn() As DataColumn
            Get
                Return dcS553ContIncr
            End Get
        End Property
        Public ReadOnly Property S553ContDecrColumn() As DataColumn
            Get
                Return dcS553ContDecr
            End Get
        End Property
        Public ReadOnly Property S553ContValFinColumn() As DataColumn
            Get
                Return dcS553ContValFin
            End Get
        End Property
        Public ReadOnly Property S553ContValRealizzoColumn() As DataColumn
            Get
                Return dcS553ContValRealizzo
            End Get
        End Property
        Public ReadOnly Property S553FiscValIniColumn() As DataColumn
            Get
                Return dcS553FiscValIni
            End Get
        End Property
        Public ReadOnly Property S553FiscIncrColumn() As DataColumn
            Get
                Return dcS553FiscIncr
            End Get
        End Property
        Public ReadOnly Property S553FiscDecrColumn() As DataColumn
            Get
                Return dcS553FiscDecr
            End Get
        End Property
        Public ReadOnly Property S553FiscValFinColumn() As DataColumn
            Get
                Return dcS553FiscValFin
            End Get
        End Property
        ''' <summary>
        ''' S554 is the last copy of the twelve-column layout.
        ''' </summary>
        Public ReadOnly Property S554TipoBeniColumn() As DataColumn
            Get
                Return dcS554TipoBeni
            End Get
        End Property
        Public ReadOnly Property S554CausaColumn() As DataColumn
            Get
                Return dcS554Causa
            End Get
        End Property
        Public ReadOnly Property S554ValPrecColumn() As DataColumn
            Get
                Return dcS554ValPrec
            End Get
        End Property
        Public ReadOnly Property S554ContValIniColumn() As DataColumn
            Get
                Return dcS554ContValIni
            End Get
        End Property
        Public ReadOnly Property S554ContIncrColumn() As DataColumn
            Get
                Return dcS554ContIncr
            End Get
        End Property
        Public ReadOnly Property S554ContDecrColumn() As DataColumn
            Get
                Return dcS554ContDecr
            End Get
        End Property
        Public ReadOnly Property S554ContValFinColumn() As DataColumn
            Get
                Return dcS554ContValFin
            End Get
        End Property
        Public ReadOnly Property S554ContValRealizzoColumn() As DataColumn
            Get
                Return dcS554ContValRealizzo
            End Get
        End Property
        Public ReadOnly Property S554FiscValIniColumn() As DataColumn
            Get
                Return dcS554FiscValIni
            End Get
        End Property
        Public ReadOnly Property S554FiscIncrColumn() As DataColumn
            Get
                Return dcS554FiscIncr
            End Get
        End Property
        Public ReadOnly Property S554FiscDecrColumn() As DataColumn
            Get
                Return dcS554FiscDecr
            End Get
        End Property
        Public ReadOnly Property S554FiscValFinColumn() As DataColumn
            Get
                Return dcS554FiscValFin
            End Get
        End Property
        ''' <summary>
        ''' Sys_Identity is not among the values FindByKey passes, unlike Sys_ProcessId and
        ''' Sys_UserNumber.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Sys_ProcessId is the fourth value in FindByKey's key array, passed as an Integer.
        ''' </summary>
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        ''' <summary>
        ''' Sys_UserNumber is the fifth and last value in FindByKey's key array.
        ''' </summary>
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted, which the collection keeps
        ''' until AcceptChanges. Rows made by New_740_119Row are not counted until Add_740_119Row
        ''' places them in the table.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based positional access into Rows. With 3 rows, Item(2) is the last row, and
        ''' Item(3) throws from the underlying collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_119Row
            Get
                ' The cast holds for every row in the table, because NewRowFromBuilder is where
                ' the table creates its row objects.
                Return CType(Rows(index), _740_119Row)
            End Get
        End Property

        ''' <summary>
        ''' Returns a copy of the table's structure, not its rows.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' MyBase.Clone creates the new instance, and the cast relies on that instance being of
            ' this table type.
            Dim cln As _740_119DataTable = CType(MyBase.Clone, _740_119DataTable)
            ' InitVars runs on the copy before it is returned, so the copy's per-column fields are
            ' set up before any caller uses its accessors.
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_119Row() As _740_119Row
            ' NewRow goes through NewRowFromBuilder below, so the cast cannot fail. The new row
            ' has the table's schema and default values, but it stays detached, outside Rows and
            ' Count, until Add_740_119Row.
            Return CType(NewRow, _740_119Row)
        End Function

        Public Sub Remove_740_119Row(ByVal row As _740_119Row)
            ' Rows.Remove deletes the row and accepts the change in one step. The row ends up
            ' Detached, with no pending deletion left for a later update to send.
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_119Row(ByVal row As _740_119Row)
            ' The added row becomes Added. Rows.Add throws if the row already belongs to a table.
            ' It also throws a ConstraintException when a primary key is set and the row's key
            ' values duplicate those of a row already present.
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Gives For Each support by returning the Rows enumerator. Items come back typed as
        ''' Object, so each must be cast to _740_119Row, which every row of this table is.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, whether through NewRow, loading or
        ''' importing. That makes every row object in this table a _740_119Row, which the casts in
        ''' Item, New_740_119Row and FindByKey depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_119Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class to use as the element type of the row arrays it creates,
        ''' such as those returned by Select, so those arrays can be cast to _740_119Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_119Row)
        End Function

        ''' <summary>
        ''' Packs the five values in a fixed order and asks Rows.Find for the match. The table's
        ''' PrimaryKey must list the corresponding columns in exactly this order. Find throws when
        ''' no primary key is set, or when the key has a different number of columns than the five
        ''' values passed. For example, FindByKey("A","B","C",7,3) searches for {"A","B","C",7,3}.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_119Row
            ' When no row matches, Find returns Nothing and the cast passes it through, so a miss
            ' shows up as Nothing rather than as an exception.
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_119Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_119Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The constructor is Friend, so rows cannot be built from outside the assembly.
        ''' NewRowFromBuilder is the caller shown, and the base constructor attaches the row to the
        ''' builder's table before Me.Table is read.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table, typed as _740_119DataTable, so each property below reaches
            ' its column accessor without casting Me.Table every time. The cast throws
            ' InvalidCastException if the builder belongs to a table of another type.
            dt740_119 = CType(Me.Table, _740_119DataTable)
        End Sub

        ''' <summary>
        ''' Every String property follows one pattern. The getter reads the current cell through the
        ''' row's DataColumn indexer and passes that value, with the column's name, to the base
        ''' GetFieldString, whose result is returned.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Reading the current value of a Deleted row through the indexer throws before
                ' GetFieldString is reached.
                Return MyBase.GetFieldString(Me(dt740_119.FLAGColumn), dt740_119.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) is evaluated as an argument, so the setter reads the current cell
                ' before assigning. SetField receives the old value, the new Value and the column
                ' name. On a Deleted row that read throws, so SetField never runs.
                MyBase.SetField(Me(dt740_119.FLAGColumn), Value, dt740_119.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVar is held as a String, and this accessor does no date parsing or formatting.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_119.DatVarColumn), dt740_119.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_119.DatVarColumn), Value, dt740_119.DatVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' OraVar is also a String, and no time conversion happens here.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_119.OraVarColumn), dt740_119.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_119.OraVarColumn), Value, dt740_119.OraVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FlagEdit uses the same string pattern as FLAG, through its own column.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_119.FlagEditColumn), dt740_119.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_119.FlagEditColumn), Value, dt740_119.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre is the first value FindByKey matches on. Changing it on a row already in the
        ''' table moves that row to a different key.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_119.ChiavePadreColumn), dt740_119.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_119.ChiavePadreColumn), Value, dt740_119.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiaveCustom is the second value FindByKey matches on, so editing it has the same effect
        ''' on lookups as editing ChiavePadre.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_119.ChiaveCustomColumn), dt740_119.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_119.ChiaveCustomColumn), Value, dt740_119.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiaveMov is the third and last string value in FindByKey's key.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_119.ChiaveMovColumn), dt740_119.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_119.ChiaveMovColumn), Value, dt740_119.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S1QuaRif uses the same string pattern and is not part of FindByKey's key.
        ''' </summary>
        Public Property S1QuaRif() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_119.S1QuaRifColumn), dt740_119.S1QuaRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_119.S1QuaRifColumn), Value, dt740_119.S1QuaRifColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S2PlusvRat_c1 is the one Long property in the row class. It reads through GetFieldlong
        ''' instead of GetFieldString and passes an extra False argument that the string getters do
        ''' not.
        ''' </summary>
        Public Property S2PlusvRat_c1() As Long
            Get
                ' GetFieldlong receives the raw cell value, the column name and False, and its
                ' Long result is returned unchanged.
                Return MyBase.GetFieldlong(Me(dt740_119.S2PlusvRat_c1Column), dt740_119.S2PlusvRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter uses the same SetField call as the String properties, so the old cell
                ' value is read first here too. Only the type of Value differs.
                MyBase.SetField(Me(dt740_119.S2PlusvRat_c1Column), Value, dt740_119.S2PlusvRat_c1Column.ColumnName)
            End Set
        End Property
    End Class

End Class

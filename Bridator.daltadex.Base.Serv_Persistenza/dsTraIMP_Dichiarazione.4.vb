' Defines the schema and typed access for one in-memory table and its row class. InitClass builds
' every column and a three-column unique key, InitVars rebinds the cached column fields by name,
' and Clone calls InitVars so a copied table reads its own columns. The table's row-factory
' overrides make every row it creates an _IMP_044Row. That row caches its owning table once at
' construction and routes each property read or write through base-class field helpers, using that
' table's column objects. Rows flow from New_IMP_044Row through Add_IMP_044Row, where constraints
' are checked, and back out through Item, enumeration or FindByKey.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _IMP_044DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Rebinds each cached column field to the column of the same name already present in
        ''' Columns, without creating anything. A name that is not found leaves its field Nothing,
        ''' so later accessors for that column would fail. It must run whenever the column objects
        ''' come from somewhere other than InitClass, as in Clone below, and the names here must
        ''' stay identical to those given in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            ' Each lookup uses the DataColumnCollection string indexer, which tries an exact-case
            ' match first and falls back to a case-insensitive one, so the order of these
            ' assignments does not affect the result.
            Me.dcPlusvAut_daAltA_c1 = MyBase.Columns("PlusvAut_daAltA_c1")
            Me.dcPlusvAut_daAltA_c2 = MyBase.Columns("PlusvAut_daAltA_c2")
            Me.dcPlusvRamoAz_c1 = MyBase.Columns("PlusvRamoAz_c1")
            Me.dcPlusvNoRateizz_c1 = MyBase.Columns("PlusvNoRateizz_c1")
            Me.dcPlusvNoRateizz_c2 = MyBase.Columns("PlusvNoRateizz_c2")
            Me.dcContrNoRateizz = MyBase.Columns("ContrNoRateizz")
            Me.dcContrAut_daAltA = MyBase.Columns("ContrAut_daAltA")
            Me.dcCompAmmArt95c5 = MyBase.Columns("CompAmmArt95c5")
            Me.dcCompNoSoci = MyBase.Columns("CompNoSoci")
            Me.dcCompProf = MyBase.Columns("CompProf")
            Me.dcCompCoCoCo = MyBase.Columns("CompCoCoCo")
            Me.dcSpesePiuEs = MyBase.Columns("SpesePiuEs")
            Me.dcSpManutComp = MyBase.Columns("SpManutComp")
            Me.dcPlusvRat_c1 = MyBase.Columns("PlusvRat_c1")
            Me.dcPlusvRat_c2 = MyBase.Columns("PlusvRat_c2")
            Me.dcQuotaPlusv_c1 = MyBase.Columns("QuotaPlusv_c1")
            Me.dcQuotaPlusv_c2 = MyBase.Columns("QuotaPlusv_c2")
            Me.dcContrRat_c1 = MyBase.Columns("ContrRat_c1")
            Me.dcQuotaContr_c2 = MyBase.Columns("QuotaContr_c2")
            Me.dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            Me.dcCalc_G = MyBase.Columns("Calc_G")
            Me.dcRicArt85_c2 = MyBase.Columns("RicArt85_c2")
            Me.dcAltriRicavi = MyBase.Columns("AltriRicavi")
            Me.dcEsistInizialiArt92 = MyBase.Columns("EsistInizialiArt92")
            Me.dcEsistInizialiArt93 = MyBase.Columns("EsistInizialiArt93")
            Me.dcCostiMatPrime = MyBase.Columns("CostiMatPrime")
            Me.dcSpeRappDed100 = MyBase.Columns("SpeRappDed100")
            Me.dcSpeDedParziale = MyBase.Columns("SpeDedParziale")
            Me.dcSpeDedParziale75 = MyBase.Columns("SpeDedParziale75")
            Me.dcRicGestCaratt = MyBase.Columns("RicGestCaratt")
            Me.dcRapprLimDed = MyBase.Columns("RapprLimDed")
            Me.dcSpeAlb = MyBase.Columns("SpeAlb")
            Me.dcSpeAlbDed = MyBase.Columns("SpeAlbDed")
            Me.dcRegForfSucc = MyBase.Columns("RegForfSucc")
            Me.dcSpPubblicita = MyBase.Columns("SpPubblicita")
            Me.dcCompPosDivAltAPF = MyBase.Columns("CompPosDivAltAPF")
            Me.dcCompNegDivAltAPF = MyBase.Columns("CompNegDivAltAPF")
            Me.dcCausaEsclStudi = MyBase.Columns("CausaEsclStudi")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        ''' <summary>
        ''' Builds the table's schema from scratch. Each column is created, given its type and
        ''' limits, and added to Columns in this order, which fixes the column ordinals. The unique
        ''' key is added last because the constraint needs all three of its columns already in the
        ''' table. It also fills the same dc fields that InitVars rebinds, so after InitClass the
        ''' accessors work without calling InitVars.
        ''' </summary>
        Private Sub InitClass()
            ' String columns carry a MaxLength, and assigning a longer value to a row throws. FLAG
            ' therefore accepts at most one character: a value such as "AB" is rejected when
            ' stored.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds up to 6 characters and OraVar, below, up to 4. Both are plain strings,
            ' so no date or time validation happens at this level.
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 6
            ' The PK extended property is metadata only and the table does not enforce it. Key
            ' uniqueness comes from the constraint added at the end of InitClass, whose key also
            ' includes Sys_NumArc.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom holds up to 3 characters and ChiavePadre above up to 6, so FindByKey
            ' values longer than these can never match a stored row.
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Amount columns use Int64 with no default value, so a new row holds DBNull in them
            ' until set. How the getters below turn that DBNull into a Long is decided by
            ' GetFieldlong.
            Me.dcPlusvAut_daAltA_c1 = New System.Data.DataColumn("PlusvAut_daAltA_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPlusvAut_daAltA_c1)
            Me.dcPlusvAut_daAltA_c2 = New System.Data.DataColumn("PlusvAut_daAltA_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPlusvAut_daAltA_c2)
            Me.dcPlusvRamoAz_c1 = New System.Data.DataColumn("PlusvRamoAz_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPlusvRamoAz_c1)
            Me.dcPlusvNoRateizz_c1 = New System.Data.DataColumn("PlusvNoRateizz_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPlusvNoRateizz_c1)
            Me.dcPlusvNoRateizz_c2 = New System.Data.DataColumn("PlusvNoRateizz_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPlusvNoRateizz_c2)
            Me.dcContrNoRateizz = New System.Data.DataColumn("ContrNoRateizz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcContrNoRateizz)
            Me.dcContrAut_daAltA = New System.Data.DataColumn("ContrAut_daAltA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcContrAut_daAltA)
            Me.dcCompAmmArt95c5 = New System.Data.DataColumn("CompAmmArt95c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCompAmmArt95c5)
            Me.dcCompNoSoci = New System.Data.DataColumn("CompNoSoci", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCompNoSoci)
            Me.dcCompProf = New System.Data.DataColumn("CompProf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCompProf)
            Me.dcCompCoCoCo = New System.Data.DataColumn("CompCoCoCo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCompCoCoCo)
            Me.dcSpesePiuEs = New System.Data.DataColumn("SpesePiuEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpesePiuEs)
            Me.dcSpManutComp = New System.Data.DataColumn("SpManutComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpManutComp)
            Me.dcPlusvRat_c1 = New System.Data.DataColumn("PlusvRat_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPlusvRat_c1)
            Me.dcPlusvRat_c2 = New System.Data.DataColumn("PlusvRat_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPlusvRat_c2)
            Me.dcQuotaPlusv_c1 = New System.Data.DataColumn("QuotaPlusv_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuotaPlusv_c1)
            Me.dcQuotaPlusv_c2 = New System.Data.DataColumn("QuotaPlusv_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuotaPlusv_c2)
            Me.dcContrRat_c1 = New System.Data.DataColumn("ContrRat_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcContrRat_c1)
            Me.dcQuotaContr_c2 = New System.Data.DataColumn("QuotaContr_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuotaContr_c2)
            Me.dcForzaQuadro = New System.Data.DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(Me.dcForzaQuadro)
            ' Calc_G is Int16, so values outside -32768..32767 cannot be stored in it.
            ' CausaEsclStudi further down uses the same type.
            Me.dcCalc_G = New System.Data.DataColumn("Calc_G", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_G)
            Me.dcRicArt85_c2 = New System.Data.DataColumn("RicArt85_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRicArt85_c2)
            Me.dcAltriRicavi = New System.Data.DataColumn("AltriRicavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriRicavi)
            Me.dcEsistInizialiArt92 = New System.Data.DataColumn("EsistInizialiArt92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEsistInizialiArt92)
            Me.dcEsistInizialiArt93 = New System.Data.DataColumn("EsistInizialiArt93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEsistInizialiArt93)
            Me.dcCostiMatPrime = New System.Data.DataColumn("CostiMatPrime", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCostiMatPrime)
            Me.dcSpeRappDed100 = New System.Data.DataColumn("SpeRappDed100", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeRappDed100)
            Me.dcSpeDedParziale = New System.Data.DataColumn("SpeDedParziale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeDedParziale)
            Me.dcSpeDedParziale75 = New System.Data.DataColumn("SpeDedParziale75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeDedParziale75)
            Me.dcRicGestCaratt = New System.Data.DataColumn("RicGestCaratt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRicGestCaratt)
            Me.dcRapprLimDed = New System.Data.DataColumn("RapprLimDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRapprLimDed)
            Me.dcSpeAlb = New System.Data.DataColumn("SpeAlb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeAlb)
            Me.dcSpeAlbDed = New System.Data.DataColumn("SpeAlbDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpeAlbDed)
            ' RegForfSucc is a one-character string placed between Int64 columns. The ordinal
            ' order set here is what positional access and the element order of XML output follow.
            Me.dcRegForfSucc = New System.Data.DataColumn("RegForfSucc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRegForfSucc.MaxLength = 1
            MyBase.Columns.Add(Me.dcRegForfSucc)
            Me.dcSpPubblicita = New System.Data.DataColumn("SpPubblicita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSpPubblicita)
            Me.dcCompPosDivAltAPF = New System.Data.DataColumn("CompPosDivAltAPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCompPosDivAltAPF)
            Me.dcCompNegDivAltAPF = New System.Data.DataColumn("CompNegDivAltAPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCompNegDivAltAPF)
            Me.dcCausaEsclStudi = New System.Data.DataColumn("CausaEsclStudi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCausaEsclStudi)
            ' Sys_NumArc is a string of at most 5 characters and the third part of the unique key.
            ' Two rows may therefore share ChiavePadre and ChiaveCustom as long as Sys_NumArc
            ' differs.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 5
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity may not be null and is filled automatically. With seed 1 and step 1 the
            ' table hands out 1, 2, 3 and so on to new rows unless a value is assigned explicitly.
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic also rejects null but has neither auto-increment nor a default. Callers
            ' must assign it before Add_IMP_044Row, otherwise adding the row throws.
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True marks this constraint as the table's primary key, which is what lets
            ' Rows.Find in FindByKey work with ChiavePadre, ChiaveCustom and Sys_NumArc in that
            ' order. Adding a second row with the same three values throws a ConstraintException
            ' while constraints are enforced.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIMP_044", New System.Data.DataColumn () {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, true))
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns the DataColumn cached by InitClass or InitVars, letting
        ''' the row accessors and callers reach a column without a name lookup. It returns Nothing
        ''' if InitVars could not find that column.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property PlusvAut_daAltA_c1Column() As System.Data.DataColumn
            Get
                Return dcPlusvAut_daAltA_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvAut_daAltA_c2Column() As System.Data.DataColumn
            Get
                Return dcPlusvAut_daAltA_c2
            End Get
        End Property
        
        Public ReadOnly Property PlusvRamoAz_c1Column() As System.Data.DataColumn
            Get
                Return dcPlusvRamoAz_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvNoRateizz_c1Column() As System.Data.DataColumn
            Get
                Return dcPlusvNoRateizz_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvNoRateizz_c2Column() As System.Data.DataColumn
            Get
                Return dcPlusvNoRateizz_c2
            End Get
        End Property
        
        Public ReadOnly Property ContrNoRateizzColumn() As System.Data.DataColumn
            Get
                Return dcContrNoRateizz
            End Get
        End Property
        
        Public ReadOnly Property ContrAut_daAltAColumn() As System.Data.DataColumn
            Get
                Return dcContrAut_daAltA
            End Get
        End Property
        
        Public ReadOnly Property CompAmmArt95c5Column() As System.Data.DataColumn
            Get
                Return dcCompAmmArt95c5
            End Get
        End Property
        
        Public ReadOnly Property CompNoSociColumn() As System.Data.DataColumn
            Get
                Return dcCompNoSoci
            End Get
        End Property
        
        Public ReadOnly Property CompProfColumn() As System.Data.DataColumn
            Get
                Return dcCompProf
            End Get
        End Property
        
        Public ReadOnly Property CompCoCoCoColumn() As System.Data.DataColumn
            Get
                Return dcCompCoCoCo
            End Get
        End Property
        
        Public ReadOnly Property SpesePiuEsColumn() As System.Data.DataColumn
            Get
                Return dcSpesePiuEs
            End Get
        End Property
        
        Public ReadOnly Property SpManutCompColumn() As System.Data.DataColumn
            Get
                Return dcSpManutComp
            End Get
        End Property
        
        Public ReadOnly Property PlusvRat_c1Column() As System.Data.DataColumn
            Get
                Return dcPlusvRat_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvRat_c2Column() As System.Data.DataColumn
            Get
                Return dcPlusvRat_c2
            End Get
        End Property
        
        Public ReadOnly Property QuotaPlusv_c1Column() As System.Data.DataColumn
            Get
                Return dcQuotaPlusv_c1
            End Get
        End Property
        
        Public ReadOnly Property QuotaPlusv_c2Column() As System.Data.DataColumn
            Get
                Return dcQuotaPlusv_c2
            End Get
        End Property
        
        Public ReadOnly Property ContrRat_c1Column() As System.Data.DataColumn
            Get
                Return dcContrRat_c1
            End Get
        End Property
        
        Public ReadOnly Property QuotaContr_c2Column() As System.Data.DataColumn
            Get
                Return dcQuotaContr_c2
            End Get
        End Property
        
        Public ReadOnly Property ForzaQuadroColumn() As System.Data.DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property Calc_GColumn() As System.Data.DataColumn
            Get
                Return dcCalc_G
            End Get
        End Property
        
        Public ReadOnly Property RicArt85_c2Column() As System.Data.DataColumn
            Get
                Return dcRicArt85_c2
            End Get
        End Property
        
        Public ReadOnly Property AltriRicaviColumn() As System.Data.DataColumn
            Get
                Return dcAltriRicavi
            End Get
        End Property
        
        Public ReadOnly Property EsistInizialiArt92Column() As System.Data.DataColumn
            Get
                Return dcEsistInizialiArt92
            End Get
        End Property
        
        Public ReadOnly Property EsistInizialiArt93Column() As System.Data.DataColumn
            Get
                Return dcEsistInizialiArt93
            End Get
        End Property
        
        Public ReadOnly Property CostiMatPrimeColumn() As System.Data.DataColumn
            Get
                Return dcCostiMatPrime
            End Get
        End Property
        
        Public ReadOnly Property SpeRappDed100Column() As System.Data.DataColumn
            Get
                Return dcSpeRappDed100
            End Get
        End Property
        
        Public ReadOnly Property SpeDedParzialeColumn() As System.Data.DataColumn
            Get
                Return dcSpeDedParziale
            End Get
        End Property
        
        Public ReadOnly Property SpeDedParziale75Column() As System.Data.DataColumn
            Get
                Return dcSpeDedParziale75
            End Get
        End Property
        
        Public ReadOnly Property RicGestCarattColumn() As System.Data.DataColumn
            Get
                Return dcRicGestCaratt
            End Get
        End Property
        
        Public ReadOnly Property RapprLimDedColumn() As System.Data.DataColumn
            Get
                Return dcRapprLimDed
            End Get
        End Property
        
        Public ReadOnly Property SpeAlbColumn() As System.Data.DataColumn
            Get
                Return dcSpeAlb
            End Get
        End Property
        
        Public ReadOnly Property SpeAlbDedColumn() As System.Data.DataColumn
            Get
                Return dcSpeAlbDed
            End Get
        End Property
        
        Public ReadOnly Property RegForfSuccColumn() As System.Data.DataColumn
            Get
                Return dcRegForfSucc
            End Get
        End Property
        
        Public ReadOnly Property SpPubblicitaColumn() As System.Data.DataColumn
            Get
                Return dcSpPubblicita
            End Get
        End Property
        
        Public ReadOnly Property CompPosDivAltAPFColumn() As System.Data.DataColumn
            Get
                Return dcCompPosDivAltAPF
            End Get
        End Property
        
        Public ReadOnly Property CompNegDivAltAPFColumn() As System.Data.DataColumn
            Get
                Return dcCompNegDivAltAPF
            End Get
        End Property
        
        Public ReadOnly Property CausaEsclStudiColumn() As System.Data.DataColumn
            Get
                Return dcCausaEsclStudi
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        
        ''' <summary>
        ''' The column returned here auto-increments, so its values come from the seed and step set
        ''' in InitClass unless a caller assigned one explicitly.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, which still includes rows marked Deleted until their changes are
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at the given position in Rows, cast to the typed row. The cast holds
        ''' because NewRowFromBuilder creates only _IMP_044Row instances, and an index outside
        ''' 0..Count-1 throws from the Rows indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IMP_044Row
            Get
                Return CType(Me.Rows(index),_IMP_044Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides DataTable.Clone so the copy, which has the schema but no rows, also gets
        ''' usable typed column fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IMP_044DataTable = CType(MyBase.Clone,_IMP_044DataTable)
            ' InitVars points the clone's cached column fields at the clone's own columns by name.
            ' Its accessors and rows then do not refer to the original table's column objects.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Creates a detached row with this table's schema and default values. It is not part of
        ''' Rows until passed to Add_IMP_044Row, so Count, Item and FindByKey do not see it yet.
        ''' </summary>
        Public Function New_IMP_044Row() As _IMP_044Row
            Return CType(Me.NewRow,_IMP_044Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table immediately instead of marking it Deleted, so
        ''' no pending deletion is left for later change processing. Removing a row that is not in
        ''' this table throws.
        ''' </summary>
        Public Sub Remove_IMP_044Row(ByVal row As _IMP_044Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' This is where the unique key and non-null rules are checked. A duplicate
        ''' ChiavePadre/ChiaveCustom/Sys_NumArc triple or an unset Sys_NumDic throws here, as does a
        ''' row that already belongs to a table.
        ''' </summary>
        Public Sub Add_IMP_044Row(ByVal row As _IMP_044Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Shadows the base enumerator so For Each over the table walks Rows directly. Items come
        ''' out typed as Object and need a cast to _IMP_044Row.
        ''' </summary>
        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it materialises a row, whether through NewRow, loading or
        ''' importing, so every row in this table is an _IMP_044Row. The casts in Item,
        ''' New_IMP_044Row and FindByKey depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IMP_044Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which row type this table produces, and must stay consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IMP_044Row)
        End Function
        
        ''' <summary>
        ''' Looks up a row by the primary key set by the constraint in InitClass; the arguments must
        ''' follow the key's column order, and Nothing comes back when no row matches. For example,
        ''' FindByKey("A1", "X", "00001") matches only a row whose three key columns hold those
        ''' strings, compared under the table's case-sensitivity setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IMP_044Row
            Return CType(Me.Rows.Find(New Object () {ChiavePadre, ChiaveCustom, Sys_NumArc}),_IMP_044Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IMP_044Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Only the owning table constructs rows, through NewRowFromBuilder. The builder binds the
        ''' row to that table during MyBase.New, before the next line reads Me.Table.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed owning table once, so each property below reaches its column object
            ' through dtIMP_044 instead of looking it up by name. The cast cannot fail because
            ' only _IMP_044DataTable passes builders here.
            Me.dtIMP_044 = CType(Me.Table,_IMP_044DataTable)
        End Sub
        
        ''' <summary>
        ''' String getters pass the column's raw value, which may be DBNull, and the column name to
        ''' GetFieldString, which decides the returned text. Setters hand the same column value, the
        ''' new value and the name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_044.FLAGColumn), Me.dtIMP_044.FLAGColumn.ColumnName)
            End Get
            Set
                ' The MaxLength of 1 set in InitClass still applies to any value stored in this
                ' column, whatever SetField is given.
                Me.SetField(Me(Me.dtIMP_044.FLAGColumn),value, Me.dtIMP_044.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_044.DatVarColumn), Me.dtIMP_044.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_044.DatVarColumn),value, Me.dtIMP_044.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_044.OraVarColumn), Me.dtIMP_044.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_044.OraVarColumn),value, Me.dtIMP_044.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_044.FlagEditColumn), Me.dtIMP_044.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_044.FlagEditColumn),value, Me.dtIMP_044.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ChiavePadre is part of the primary key. Changing it on a row already in the table is
        ''' checked against the unique constraint and throws once the change is committed if another
        ''' row holds the same triple.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_044.ChiavePadreColumn), Me.dtIMP_044.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_044.ChiavePadreColumn),value, Me.dtIMP_044.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ChiaveCustom is the second key part and gets the same uniqueness check as ChiavePadre
        ''' when it changes.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_044.ChiaveCustomColumn), Me.dtIMP_044.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_044.ChiaveCustomColumn),value, Me.dtIMP_044.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long getters call GetFieldlong with False as the third argument, while the overload that
        ''' follows passes a caller-supplied flag instead. Both read the same column, so their
        ''' results can differ only through what GetFieldlong does with that flag.
        ''' </summary>
        Public Property PlusvAut_daAltA_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_044.PlusvAut_daAltA_c1Column), Me.dtIMP_044.PlusvAut_daAltA_c1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_044.PlusvAut_daAltA_c1Column),value, Me.dtIMP_044.PlusvAut_daAltA_c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This parameterised ReadOnly overload shares the property name. VB picks it when an
        ''' argument is given, as in row.PlusvAut_daAltA_c1(True), and the parameterless property
        ''' otherwise. It has no setter, so writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property PlusvAut_daAltA_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_044.PlusvAut_daAltA_c1Column), Me.dtIMP_044.PlusvAut_daAltA_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The second column of the pair follows the same pattern: a read/write property passing
        ''' False, then a read-only overload taking the flag.
        ''' </summary>
        Public Property PlusvAut_daAltA_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_044.PlusvAut_daAltA_c2Column), Me.dtIMP_044.PlusvAut_daAltA_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_044.PlusvAut_daAltA_c2Column),value, Me.dtIMP_044.PlusvAut_daAltA_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvAut_daAltA_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_044.PlusvAut_daAltA_c2Column), Me.dtIMP_044.PlusvAut_daAltA_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PlusvRamoAz_c1 uses the same read/write plus flagged read-only pattern over its own
        ''' Int64 column.
        ''' </summary>
        Public Property PlusvRamoAz_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_044.PlusvRamoAz_c1Column), Me.dtIMP_044.PlusvRamoAz_c1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dtIMP_044.PlusvRamoAz_c1Column),value, Me.dtIMP_044.PlusvRamoAz_c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read for PlusvRamoAz_c1: a True or False argument is forwarded unchanged to
        ''' GetFieldlong, and nothing here writes to the row.
        ''' </summary>
        Public ReadOnly Property PlusvRamoAz_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIMP_044.PlusvRamoAz_c1Column), Me.dtIMP_044.PlusvRamoAz_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

' Holds one typed table named "740_035" inside a DataSet subclass, with a nested table class that
' declares a DataColumn field for each of its many columns. A new instance builds its schema
' through InitClass. The deserialization constructor instead rebuilds the schema from an XML
' schema string stored under "XmlSchema", then loads the rows. Every path that replaces the
' contents of Tables (deserialization and Clone) ends with InitVars, which reads the table by name
' back into the cached dt740_035 field that the _740_035 property returns. GetTabellaByType finds
' a table by its exact runtime type.
Imports System.Xml
Imports System.IO
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_035
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the "740_035" table in Tables. InitClass sets it on construction
    ''' and InitVars refreshes it. It stays Nothing when a deserialized schema has no table of that
    ''' name.
    ''' </summary>
    Private dt740_035 As _740_035DataTable

    ''' <summary>
    ''' The base DataSet starts empty, so InitClass is what gives the instance its name, its
    ''' constraint setting and its single typed table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    '''<summary>
    '''Initializes a new instance of the <see cref="ds740_035"/> class with the specified <see cref="SerializationInfo"/> and <see cref="StreamingContext"/>
    '''</summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException when there is no "XmlSchema"
        ' entry. The Else branch below therefore runs only when the stored value is itself
        ' Nothing.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If Not strSchema Is Nothing Then
            ' This temporary DataSet only parses the schema and never receives rows, so the Merge
            ' below carries structure, not data.
            Dim ds As New DataSet()

            ' ReadXmlSchema creates the tables, columns and constraints described by the string,
            ' with no rows.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' se la tabella e' a doppio indice colonna il passaggio seguente funzionera' solo se 
            ' il DB e' coerente con la definizione dello schema (il metodo merge non esegue la modifica dello schema)
            If Not ds.Tables("740_035") Is Nothing Then
                ' The parsed table is wrapped in the typed class and added before Merge. Merge
                ' then matches it by name and fills this typed instance instead of adding a plain
                ' DataTable. If the schema has no "740_035" table, nothing is added here and
                ' InitVars later leaves dt740_035 as Nothing.
                MyBase.Tables.Add(New _740_035DataTable(ds.Tables("740_035")))
            End If

            ' The name and the constraint setting are taken from the serialized schema, not from
            ' the defaults InitClass would apply ("ds740_035" and True).
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, any table or column that
            ' exists in ds but not yet here is added, so schemas carrying extra tables still load.
            ' A table already present under the same name is merged into rather than duplicated.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds dt740_035 to the table just added. Without this call the _740_035 property
            ' would return Nothing after deserialization even though the table exists.
            InitVars()
        Else
            ' With no schema string, the instance is built exactly as the parameterless
            ' constructor builds it.
            InitClass()
        End If
        ' Reads the serialized row data into the schema built above, so it must run after either
        ' branch has created the tables.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Called by the deserialization constructor and by Clone. Call it whenever Tables may now hold
    ''' a different "740_035" table object than the one cached.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables.Item returns Nothing for an unknown name, and CType passes Nothing through
        ' unchanged. A table under that name that is not a _740_035DataTable makes CType throw
        ' InvalidCastException.
        dt740_035 = CType(MyBase.Tables.Item("740_035"), _740_035DataTable)
        If Not dt740_035 Is Nothing Then
            ' The table's own InitVars runs only when the lookup found a table. A missing table
            ' leaves both the field and the collection untouched.
            dt740_035.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Fixes the set's name, turns on constraint checking and creates the single table. The field
    ''' is assigned before Tables.Add, so the property and the collection refer to the same object.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_035"
        MyBase.EnforceConstraints = True
        dt740_035 = New _740_035DataTable()
        ' Adding the table to Tables is what makes it reachable by name in InitVars and by type in
        ' GetTabellaByType.
        MyBase.Tables.Add(dt740_035)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based persistence. The table is
    ''' recreated by InitClass or from the XmlSchema string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same rule applies to Relations: they are not persisted as a property value.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Walks Tables in order and returns the first table whose runtime type equals objtype exactly,
    ''' cast to DataTableBase. A subclass of objtype does not match. Nothing is returned when no
    ''' table matches or when objtype is Nothing. For example, on a new instance
    ''' GetType(_740_035DataTable) returns the one table InitClass added, while GetType(DataTable)
    ''' returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objtable As DataTable
        For Each objtable In MyBase.Tables
            If Equals(objtable.GetType(), objtype) Then
                ' A matching table that does not derive from DataTableBase makes this CType throw.
                Return CType(objtable, DataTableBase)
            End If
        Next
        ' Reached when no table in the collection has that exact type, including when Tables is
        ' empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' La tabella 740_035
    ''' </summary>
    Public ReadOnly Property _740_035() As _740_035DataTable
        Get
            ' Returns the cached field rather than doing a fresh lookup, so it is only as current
            ' as the last call to InitClass or InitVars.
            Return Me.dt740_035
        End Get
    End Property

    ''' <summary>
    ''' Cloned a DataSet . 
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone copies the structure without the rows. InitVars then points the copy's
        ' cached field at the copy's own "740_035" table, found by name, before the copy is
        ' returned.
        Dim cln As ds740_035 = CType(MyBase.Clone, ds740_035)
        cln.InitVars()
        Return cln
    End Function


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_035DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field is declared to reference one DataColumn of this table. The comments above
        ''' the groups name the section each group belongs to.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn

        ' Perdita d'Esercizio Quadro S - Reddito Impresa Quadro RF
        Private dcCalc_S As DataColumn
        ''' <summary>
        ''' ForzaQuadro sits in the same group as Calc_S, under the section comment above it.
        ''' </summary>
        Private dcForzaQuadro As DataColumn

        ' Calcolo Perdita d'Esercizio (da precedenti periodi d'imposta)
        Private dcCalc_Perd As DataColumn
        ' Calcolo Utilizzo Perdita (da precedenti periodi d'imposta)
        Private dcS8Ecc1 As DataColumn
        ''' <summary>
        ''' The S8Ecc series runs 1 to 5 plus a NoLimit column, and the S9 series below repeats the
        ''' same six-column pattern.
        ''' </summary>
        Private dcS8Ecc2 As DataColumn
        Private dcS8Ecc3 As DataColumn
        Private dcS8Ecc4 As DataColumn
        Private dcS8Ecc5 As DataColumn
        Private dcS8NoLimit As DataColumn
        ' Calcolo Ripristino Perdita (da precedenti periodi d'imposta)
        Private dcS9Ecc1 As DataColumn
        Private dcS9Ecc2 As DataColumn
        Private dcS9Ecc3 As DataColumn
        Private dcS9Ecc4 As DataColumn
        Private dcS9Ecc5 As DataColumn
        Private dcS9NoLimit As DataColumn
        ' Addizionali calcolati per opzioni LM da prec.periodi
        Private dcLM50_Ecc1 As DataColumn
        ''' <summary>
        ''' LM50_Ecc runs to 6, one slot more than the S8Ecc and S9Ecc series, and LM51 adds two
        ''' more columns.
        ''' </summary>
        Private dcLM50_Ecc2 As DataColumn
        Private dcLM50_Ecc3 As DataColumn
        Private dcLM50_Ecc4 As DataColumn
        Private dcLM50_Ecc5 As DataColumn
        Private dcLM50_Ecc6 As DataColumn
        Private dcLM51c1 As DataColumn
        Private dcLM51c2 As DataColumn

        ' Calcolo Utilizzo Perdita da prec.periodi per LavAut
        Private dcPerdIll As DataColumn
        ''' <summary>
        ''' PerdAnnoLM runs 1 to 5, and PerdIllLM follows as a separate column after the numbered
        ''' ones.
        ''' </summary>
        Private dcUtiPerd_LM As DataColumn
        Private dcPerdAnnoLM_1 As DataColumn
        Private dcPerdAnnoLM_2 As DataColumn
        Private dcPerdAnnoLM_3 As DataColumn
        Private dcPerdAnnoLM_4 As DataColumn
        Private dcPerdAnnoLM_5 As DataColumn
        Private dcPerdIllLM As DataColumn
        ''' <summary>
        ''' LavAutS8 has four numbered columns plus NoLimit, one fewer than S8Ecc.
        ''' </summary>
        Private dcLavAutS8_1 As DataColumn
        Private dcLavAutS8_2 As DataColumn
        Private dcLavAutS8_3 As DataColumn
        Private dcLavAutS8_4 As DataColumn
        Private dcLavAutS8_NoLimit As DataColumn
        Private dcReddLM_LavAut As DataColumn
        Private dcReddLM36_LavAut As DataColumn
        Private dcReddRE_LavAut As DataColumn
        Private dcReddRH_LavAut As DataColumn
        Private dcReddEse_RE As DataColumn
        Private dcReddEseC5_RE As DataColumn
        ' Dati Autonomo per LavAut
        Private dcPerdLM_LavAut As DataColumn
        ''' <summary>
        ''' Five numbered slots, each with the same five columns: LMAut, S8, PerdIllAut, S8Ill and
        ''' TotPerditeAut.
        ''' </summary>
        Private dcLMAut_1 As DataColumn
        Private dcS8_1 As DataColumn
        Private dcPerdIllAut_1 As DataColumn
        Private dcS8Ill_1 As DataColumn
        Private dcTotPerditeAut_1 As DataColumn
        Private dcLMAut_2 As DataColumn
        Private dcS8_2 As DataColumn
        Private dcPerdIllAut_2 As DataColumn
        Private dcS8Ill_2 As DataColumn
        Private dcTotPerditeAut_2 As DataColumn
        Private dcLMAut_3 As DataColumn
        Private dcS8_3 As DataColumn
        Private dcPerdIllAut_3 As DataColumn
        Private dcS8Ill_3 As DataColumn
        Private dcTotPerditeAut_3 As DataColumn
        Private dcLMAut_4 As DataColumn
        Private dcS8_4 As DataColumn
        Private dcPerdIllAut_4 As DataColumn
        Private dcS8Ill_4 As DataColumn
        Private dcTotPerditeAut_4 As DataColumn
        Private dcLMAut_5 As DataColumn
        Private dcS8_5 As DataColumn
        Private dcPerdIllAut_5 As DataColumn
        Private dcS8Ill_5 As DataColumn
        Private dcTotPerditeAut_5 As DataColumn

        ' Limiti LavAut
        Private dcS10NoLimit As DataColumn
        Private dcS11Limitata As DataColumn
        Private dcS11Piena As DataColumn
        Private dcLimitRSOrd As DataColumn
        Private dcNoLimitRS As DataColumn

        ' Calcolo Utilizzo Perdita da prec.periodi per Impresa
        Private dcUtiPerdImpr_LM As DataColumn
        ''' <summary>
        ''' PerdImprLM mirrors PerdAnnoLM with five numbered columns and a trailing Ill column.
        ''' ImpresaS9 mirrors LavAutS8 with four numbered columns plus NoLimit.
        ''' </summary>
        Private dcPerdImprLM_1 As DataColumn
        Private dcPerdImprLM_2 As DataColumn
        Private dcPerdImprLM_3 As DataColumn
        Private dcPerdImprLM_4 As DataColumn
        Private dcPerdImprLM_5 As DataColumn
        Private dcPerdImprIllLM As DataColumn
        Private dcImpresaS9_1 As DataColumn
        Private dcImpresaS9_2 As DataColumn
        Private dcImpresaS9_3 As DataColumn
        Private dcImpresaS9_4 As DataColumn
        Private dcImpresaS9_NoLimit As DataColumn

        ' Calcolo Reddito Imponibile per Impresa
        Private dcNoLimitF As DataColumn
        Private dcNoLimitG As DataColumn
        Private dcNoLimitHContOrd As DataColumn
        Private dcNoLimitS284c14 As DataColumn
        Private dcPerdPartRHContOrd As DataColumn

        Private dcPerdLM_Impr As DataColumn
        Private dcReddLM_Impr As DataColumn
        Private dcReddLM36_Impr As DataColumn
        Private dcReddRF_Impr As DataColumn
        Private dcReddRH_Impr As DataColumn
        Private dcReddRD_Impr As DataColumn
        Private dcReddRG_Impr As DataColumn
        Private dcReddParMin_RF As DataColumn
        Private dcReddParMin_RH As DataColumn
        Private dcReddParMin_RG As DataColumn
        Private dcReddEse_RF As DataColumn
        Private dcReddEse_RH As DataColumn
        Private dcReddEse_RG As DataColumn
        ''' <summary>
        ''' Slot 1 has all twelve per-slot columns. Slots 2 and 3 lack F, G, S284c8 and S284c9, and
        ''' slot 4 lacks HContOrd and S284c11. Slot 5 has all twelve again, and slot 6 has only LM
        ''' through TotPerdite. Code that addresses a column by slot number must not assume every
        ''' slot has every column.
        ''' </summary>
        Private dcF_1 As DataColumn
        Private dcG_1 As DataColumn
        Private dcHContOrd_1 As DataColumn
        Private dcS284c8_1 As DataColumn
        Private dcS284c9_1 As DataColumn
        Private dcS284c11_1 As DataColumn
        Private dcLM_1 As DataColumn
        Private dcMisura80_1 As DataColumn
        Private dcS9_1 As DataColumn
        Private dcPerdIll_1 As DataColumn
        Private dcS9Ill_1 As DataColumn
        Private dcTotPerdite_1 As DataColumn

        Private dcHContOrd_2 As DataColumn
        Private dcS284c11_2 As DataColumn
        Private dcLM_2 As DataColumn
        Private dcMisura80_2 As DataColumn
        Private dcS9_2 As DataColumn
        Private dcPerdIll_2 As DataColumn
        Private dcS9Ill_2 As DataColumn
        Private dcTotPerdite_2 As DataColumn

        Private dcHContOrd_3 As DataColumn
        Private dcS284c11_3 As DataColumn
        Private dcLM_3 As DataColumn
        Private dcMisura80_3 As DataColumn
        Private dcS9_3 As DataColumn
        Private dcPerdIll_3 As DataColumn
        Private dcS9Ill_3 As DataColumn
        Private dcTotPerdite_3 As DataColumn

        Private dcF_4 As DataColumn
        Private dcG_4 As DataColumn
        Private dcS284c8_4 As DataColumn
        Private dcS284c9_4 As DataColumn
        Private dcLM_4 As DataColumn
        Private dcMisura80_4 As DataColumn
        Private dcS9_4 As DataColumn
        Private dcPerdIll_4 As DataColumn
        Private dcS9Ill_4 As DataColumn
        Private dcTotPerdite_4 As DataColumn

        Private dcF_5 As DataColumn
        Private dcG_5 As DataColumn
        Private dcHContOrd_5 As DataColumn
        Private dcS284c8_5 As DataColumn
        Private dcS284c9_5 As DataColumn
        Private dcS284c11_5 As DataColumn
        Private dcLM_5 As DataColumn
        Private dcMisura80_5 As DataColumn
        Private dcS9_5 As DataColumn
        Private dcPerdIll_5 As DataColumn
        Private dcS9Ill_5 As DataColumn
        Private dcTotPerdite_5 As DataColumn

        Private dcLM_6 As DataColumn
        Private dcMisura80_6 As DataColumn
        Private dcS9_6 As DataColumn
        Private dcPerdIll_6 As DataColumn
        Private dcS9Ill_6 As DataColumn
        Private dcTotPerdite_6 As DataColumn
        Private dcS12c3 As DataColumn
        Private dcS12c4 As DataColumn
        Private dcS13c1 As DataColumn
        Private dcS13c2 As DataColumn

        ' Calcolo Perdite LavAut per Ires
        Private dcCalc_Perd_Ires As DataColumn
        ''' <summary>
        ''' The _Ires LavAut set has four numbered slots, not five. It names its total TotPerdAut
        ''' rather than TotPerditeAut.
        ''' </summary>
        Private dcReddLM_LavAut_Ires As DataColumn
        Private dcReddLM36_LavAut_Ires As DataColumn
        Private dcReddRE_LavAut_Ires As DataColumn
        Private dcReddRH_LavAut_Ires As DataColumn
        Private dcLMAut_1_Ires As DataColumn
        Private dcS8_1_Ires As DataColumn
        Private dcPerdIllAut_1_Ires As DataColumn
        Private dcS8Ill_1_Ires As DataColumn
        Private dcTotPerdAut_1_Ires As DataColumn
        Private dcLMAut_2_Ires As DataColumn
        Private dcS8_2_Ires As DataColumn
        Private dcPerdIllAut_2_Ires As DataColumn
        Private dcS8Ill_2_Ires As DataColumn
        Private dcTotPerdAut_2_Ires As DataColumn
        Private dcLMAut_3_Ires As DataColumn
        Private dcS8_3_Ires As DataColumn
        Private dcPerdIllAut_3_Ires As DataColumn
        Private dcS8Ill_3_Ires As DataColumn
        Private dcTotPerdAut_3_Ires As DataColumn
        Private dcLMAut_4_Ires As DataColumn
        Private dcS8_4_Ires As DataColumn
        Private dcPerdIllAut_4_Ires As DataColumn
        Private dcS8Ill_4_Ires As DataColumn
        Private dcTotPerdAut_4_Ires As DataColumn

        ' Calcolo Perdite Impresa per Ires
        Private dcPerdPartRH_Ires As DataColumn
        Private dcReddLM_Impr_Ires As DataColumn
        Private dcReddLM36_Impr_Ires As DataColumn
        Private dcReddRF_Impr_Ires As DataColumn
        Private dcReddRH_Impr_Ires As DataColumn
        Private dcReddRD_Impr_Ires As DataColumn

        Private dcReddRG_Impr_Ires As DataColumn

        Private dcReddParMin_RF_Ires As DataColumn
        Private dcReddParMin_RH_Ires As DataColumn
        Private dcReddParMin_RG_Ires As DataColumn
        ''' <summary>
        ''' The _Ires slot series 1 to 6 keeps the same per-slot column pattern as the unsuffixed
        ''' series, with the same columns missing from slots 2, 3, 4 and 6.
        ''' </summary>
        Private dcF_1_Ires As DataColumn
        Private dcG_1_Ires As DataColumn
        Private dcHContOrd_1_Ires As DataColumn
        Private dcS284c8_1_Ires As DataColumn
        Private dcS284c9_1_Ires As DataColumn
        Private dcS284c11_1_Ires As DataColumn
        Private dcLM_1_Ires As DataColumn
        Private dcMisura80_1_Ires As DataColumn
        Private dcS9_1_Ires As DataColumn
        Private dcPerdIll_1_Ires As DataColumn
        Private dcS9Ill_1_Ires As DataColumn
        Private dcTotPerdite_1_Ires As DataColumn
        Private dcHContOrd_2_Ires As DataColumn
        Private dcS284c11_2_Ires As DataColumn
        Private dcLM_2_Ires As DataColumn
        Private dcMisura80_2_Ires As DataColumn
        Private dcS9_2_Ires As DataColumn
        Private dcPerdIll_2_Ires As DataColumn
        Private dcS9Ill_2_Ires As DataColumn
        Private dcTotPerdite_2_Ires As DataColumn

        Private dcHContOrd_3_Ires As DataColumn
        Private dcS284c11_3_Ires As DataColumn
        Private dcLM_3_Ires As DataColumn
        Private dcMisura80_3_Ires As DataColumn
        Private dcS9_3_Ires As DataColumn
        Private dcPerdIll_3_Ires As DataColumn
        Private dcS9Ill_3_Ires As DataColumn
        Private dcTotPerdite_3_Ires As DataColumn

        Private dcF_4_Ires As DataColumn
        Private dcG_4_Ires As DataColumn
        Private dcS284c8_4_Ires As DataColumn
        Private dcS284c9_4_Ires As DataColumn
        Private dcLM_4_Ires As DataColumn
        Private dcMisura80_4_Ires As DataColumn
        Private dcS9_4_Ires As DataColumn
        Private dcPerdIll_4_Ires As DataColumn
        Private dcS9Ill_4_Ires As DataColumn
        Private dcTotPerdite_4_Ires As DataColumn

        Private dcF_5_Ires As DataColumn
        Private dcG_5_Ires As DataColumn
        Private dcHContOrd_5_Ires As DataColumn
        Private dcS284c8_5_Ires As DataColumn
        Private dcS284c9_5_Ires As DataColumn
        Private dcS284c11_5_Ires As DataColumn
        Private dcLM_5_Ires As DataColumn
        Private dcMisura80_5_Ires As DataColumn
        Private dcS9_5_Ires As DataColumn
        Private dcPerdIll_5_Ires As DataColumn
        Private dcS9Ill_5_Ires As DataColumn
        Private dcTotPerdite_5_Ires As DataColumn

        Private dcLM_6_Ires As DataColumn
        Private dcMisura80_6_Ires As DataColumn
        Private dcS9_6_Ires As DataColumn
        Private dcPerdIll_6_Ires As DataColumn
        Private dcS9Ill_6_Ires As DataColumn
        Private dcTotPerdite_6_Ires As DataColumn

        ' Sezione dati Tasse Irap / Ires
        Private dcS25_c1Num As DataColumn
        Private dcS25_c2Imp As DataColumn
        Private dcS25_c3Num As DataColumn
        Private dcS25_c4Imp As DataColumn

        Private dcS26_c1Num As DataColumn
        Private dcS26_c2Imp As DataColumn
        Private dcS26_c3Num As DataColumn
        Private dcS26_c4Imp As DataColumn

        ' Rigo RU1
        Private dcS32PossessoDoc As DataColumn
        Private dcS32CompPositivi As DataColumn
        Private dcS32CompNegativi As DataColumn

        ' Rigo RU40
        Private dcS40TotRit As DataColumn
        Private dcRipS40TotRit As DataColumn
        Private dcNumRighiRAI As DataColumn
        Private dcProvenienzaBil As DataColumn

        ' Rigo RU97
        Private dcS97ImmImmat As DataColumn
        Private dcS98_c1FdoAmmort As DataColumn
        Private dcS98_c2ImmMat As DataColumn
        Private dcS99ImmFin As DataColumn
        Private dcS100Rimanenze As DataColumn
        Private dcS101CrClienti As DataColumn
        Private dcS102AltriCred As DataColumn
        Private dcS103AttFinNoImm As DataColumn
        Private dcS104DispLiq As DataColumn
        Private dcS105RatRiscAtt As DataColumn
        ''' <summary>
        ''' A Flag column sits beside S106TotAttivo, as S115TotPassivo_Flag sits beside
        ''' S115TotPassivo.
        ''' </summary>
        Private dcS106TotAttivo_Flag As DataColumn
        Private dcS106TotAttivo As DataColumn
        ' Scheda patrimoniale
        Private dcPNDaContab As DataColumn
        Private dcDiffArrotondamento As DataColumn
        Private dcS107_c1PNIniz As DataColumn
        Private dcS107_c2PNTot As DataColumn
        Private dcS108FdoRisc As DataColumn
        Private dcS109TFR As DataColumn
        Private dcS110DebEntro12 As DataColumn
        Private dcS111DebOltre12 As DataColumn
        Private dcS112DebFor As DataColumn
        Private dcS113AltriDeb As DataColumn
        Private dcS114RatRiscPass As DataColumn
        Private dcS115TotPassivo_Flag As DataColumn
        Private dcS115TotPassivo As DataColumn
        Private dcS116Ric As DataColumn
        Private dcS117_c1CostiDip As DataColumn
        Private dcS117_c2Costi As DataColumn
        Private dcS118_c1NumAtti As DataColumn
        Private dcS118_c2Minusv As DataColumn
        Private dcS119_c1NumAtti As DataColumn
        Private dcS119_c2Minusv As DataColumn
        Private dcS119_c3NumAtti As DataColumn
        Private dcS119_c4Minusv As DataColumn
        Private dcS119_c5Divid As DataColumn
        Private dcS120VarCritVal As DataColumn
        ' Scheda Beneficio del possessore documentato adeguata patrimonializzazione
        Private dcS136ComDoc As DataColumn
        Private dcS140Conserv As DataColumn
        Private dcS147Opzione As DataColumn
        Private dcS147PossessoDoc As DataColumn
        Private dcS147Comunicazione As DataColumn
        Private dcS147IdRuling As DataColumn
        ' Dati anagrafici
        Private dcNumPatentBox As DataColumn
        Private dcNumRighiObbInfo As DataColumn
        ' Crediti d'Imposta
        Private dcS375 As DataColumn
        Private dcS376 As DataColumn
        Private dcS377 As DataColumn
        Private dcS378 As DataColumn
        Private dcS381 As DataColumn
        Private dcS382 As DataColumn

        ' Numero moduli RS401 
        Private dcNumModRS401 As DataColumn

        Private dcCodAiuto As DataColumn
        Private dcCodRegBase As DataColumn
        Private dcQuadro As DataColumn
        Private dcTipoNorma As DataColumn
        Private dcAnno As DataColumn
        Private dcNumero As DataColumn
        Private dcArticolo As DataColumn
        Private dcEstensione As DataColumn
        Private dcComma_Num As DataColumn
        Private dcComma_Est As DataColumn
        Private dcComma_Let As DataColumn
        Private dcCodCar As DataColumn
        Private dcCodForGiu As DataColumn
        Private dcDimImpresa As DataColumn
        Private dcCodAtt As DataColumn
        Private dcSettore As DataColumn
        Private dcTipoSIEG As DataColumn
        ''' <summary>
        ''' Importo has _4, _5 and _No4_5 variants, a pattern that TotImpSpetUlt repeats in the
        ''' RS402 group.
        ''' </summary>
        Private dcImporto As DataColumn
        Private dcImporto_4 As DataColumn
        Private dcImporto_5 As DataColumn
        Private dcImporto_No4_5 As DataColumn
        Private dcDataIni As DataColumn
        Private dcDataFin As DataColumn
        Private dcCodRegProg As DataColumn
        Private dcObbiettivo As DataColumn
        Private dcTipologiaCosti As DataColumn
        Private dcCostiAgev As DataColumn
        Private dcIntAiuto As DataColumn
        Private dcImpAiutoSpet As DataColumn
        Private dcAssImprUnica As DataColumn

        ' Numero moduli RS402
        Private dcNumModRS402 As DataColumn

        ''' <summary>
        ''' ParIva runs 1 to 6 as separate columns, not as a repeated row.
        ''' </summary>
        Private dcParIva1 As DataColumn
        Private dcParIva2 As DataColumn
        Private dcParIva3 As DataColumn
        Private dcParIva4 As DataColumn
        Private dcParIva5 As DataColumn
        Private dcParIva6 As DataColumn
        Private dcAccSoggIsa As DataColumn
        Private dcTotImpSpetUlt As DataColumn
        Private dcTotImpSpetUlt_4 As DataColumn
        Private dcTotImpSpetUlt_5 As DataColumn
        Private dcTotImpSpetUlt_No4_5 As DataColumn
        Private dcNumRighiProg As DataColumn
        Private dcNumRighi1Ult As DataColumn
        Private dcNumRighi1UltUnica As DataColumn

        Private dcS490 As DataColumn
        Private dcNumModMeccFront As DataColumn
        Private dcNumRighiMeccFront As DataColumn
        Private dcNumModPatentBox As DataColumn
        Private dcCodCom As DataColumn
        Private dcImpDaPDS As DataColumn
        Private dcS493_Totale As DataColumn
        Private dcS493_ReddAttr As DataColumn
        Private dcS493_ReddAgev As DataColumn
        Private dcNumModRecAgev As DataColumn

        Private dcS494_Totale As DataColumn
        Private dcS495_RecAtt As DataColumn
        Private dcS495_Totale As DataColumn
        ''' <summary>
        ''' ReddAgeZES pairs each figure with a DiCui column, once each for RD, RF and RG.
        ''' </summary>
        Private dcReddAgeZES_RD As DataColumn
        Private dcReddAgeZESDiCui_RD As DataColumn
        Private dcReddAgeZES_RF As DataColumn
        Private dcReddAgeZESDiCui_RF As DataColumn
        Private dcReddAgeZES_RG As DataColumn
        Private dcReddAgeZESDiCui_RG As DataColumn
        Private dcS495_RF As DataColumn
        Private dcS495_RG As DataColumn
        Private dcS495_RD As DataColumn

        Private dcNumModIdNazionale As DataColumn

        Private dcNumModRiconciliaNaz As DataColumn

        ' Calcolo Perdite LavAut per Ires
        Private dcReddLM36_LavAut_CP As DataColumn
        Private dcReddRE_LavAut_CP As DataColumn
        Private dcReddRH_LavAut_CP As DataColumn
        Private dcLMAut_1_CP As DataColumn
        Private dcS8_1_CP As DataColumn
        Private dcPerdIllAut_1_CP As DataColumn
        Private dcS8Ill_1_CP As DataColumn
        Private dcTotPerditeAut_1_CP As DataColumn
        Private dcLMAut_2_CP As DataColumn
        Private dcS8_2_CP As DataColumn
        Private dcPerdIllAut_2_CP As DataColumn
        Private dcS8Ill_2_CP As DataColumn
        Private dcTotPerditeAut_2_CP As DataColumn
        Private dcLMAut_3_CP As DataColumn
        Private dcS8_3_CP As DataColumn
        Private dcPerdIllAut_3_CP As DataColumn
        Private dcS8Ill_3_CP As DataColumn
        Private dcTotPerditeAut_3_CP As DataColumn
        Private dcLMAut_4_CP As DataColumn
        Private dcS8_4_CP As DataColumn
        Private dcPerdIllAut_4_CP As DataColumn
        Private dcS8Ill_4_CP As DataColumn
        Private dcTotPerditeAut_4_CP As DataColumn
        Private dcLMAut_5_CP As DataColumn
        Private dcS8_5_CP As DataColumn
        Private dcPerdIllAut_5_CP As DataColumn
        Private dcS8Ill_5_CP As DataColumn
        Private dcTotPerditeAut_5_CP As DataColumn

        ' Calcolo Perdite Impresa per Ires
        Private dcNoLimitF_CP As DataColumn
        Private dcNoLimitG_CP As DataColumn
        Private dcNoLimitHContOrd_CP As DataColumn
        Private dcPerdPartRHContOrd_CP As DataColumn
        Private dcReddLM36_Impr_CP As DataColumn
        Private dcReddRF_Impr_CP As DataColumn
        Private dcReddRH_Impr_CP As DataColumn
        Private dcReddRG_Impr_CP As DataColumn
        Private dcF_1_CP As DataColumn
        Private dcG_1_CP As DataColumn
        Private dcHContOrd_1_CP As DataColumn
        Private dcS284c8_1_CP As DataColumn
        Private dcS284c9_1_CP As DataColumn
        Private dcS284c11_1_CP As DataColumn
        Private dcLM_1_CP As DataColumn
        Private dcMisura80_1_CP As DataColumn
        Private dcS9_1_CP As DataColumn
        Private dcPerdIll_1_CP As DataColumn
        Private dcS9Ill_1_CP As DataColumn
        Private dcTotPerdite_1_CP As DataColumn
        Private dcHContOrd_2_CP As DataColumn
        Private dcS284c11_2_CP As DataColumn
        Private dcLM_2_CP As DataColumn
        Private dcMisura80_2_CP As DataColumn
        Private dcS9_2_CP As DataColumn
        Private dcPerdIll_2_CP As DataColumn
        Private dcS9Ill_2_CP As DataColumn
        Private dcTotPerdite_2_CP As DataColumn
        Private dcHContOrd_3_CP As DataColumn
        Private dcS284c11_3_CP As DataColumn
        Private dcLM_3_CP As DataColumn
        Private dcMisura80_3_CP As DataColumn
        Private dcS9_3_CP As DataColumn
        Private dcPerdIll_3_CP As DataColumn
        Private dcS9Ill_3_CP As DataColumn
        Private dcTotPerdite_3_CP As DataColumn
        Private dcF_4_CP As DataColumn
        Private dcG_4_CP As DataColumn
        Private dcS284c8_4_CP As DataColumn
        Private dcS284c9_4_CP As DataColumn
        Private dcLM_4_CP As DataColumn
        Private dcMisura80_4_CP As DataColumn
        Private dcS9_4_CP As DataColumn
        Private dcPerdIll_4_CP As DataColumn
        Private dcS9Ill_4_CP As DataColumn
        Private dcTotPerdite_4_CP As DataColumn
        Private dcF_5_CP As DataColumn
        Private dcG_5_CP As DataColumn
        Private dcHContOrd_5_CP As DataColumn
        Private dcS284c8_5_CP As DataColumn
        Private dcS284c9_5_CP As DataColumn
        Private dcS284c11_5_CP As DataColumn
        Private dcLM_5_CP As DataColumn
        Private dcMisura80_5_CP As DataColumn
        Private dcS9_5_CP As DataColumn
        Private dcPerdIll_5_CP As DataColumn
        Private dcS9Ill_5_CP As DataColumn
        Private dcTotPerdite_5_CP As DataColumn
        Private dcLM_6_CP As DataColumn
        Private dcMisura80_6_CP As DataColumn
        Private dcS9_6_CP As DataColumn
        Private dcPerdIll_6_CP As DataColumn
        Private dcS9Ill_6_CP As DataColumn
        Private dcTotPerdite_6_CP As DataColumn

        ''' <summary>
        ''' PerdDaF_CP and PerdDaG_CP have no counterpart without the suffix, and the S12 and S13
        ''' columns of the unsuffixed set have none here.
        ''' </summary>
        Private dcPerdDaF_CP As DataColumn
        Private dcPerdDaG_CP As DataColumn

        ' Nome Db Unico
        Private dcSys_NumArc As DataColumn ' Numero Archivio
        ''' <summary>
        ''' Sys_Identity and Sys_NumDic sit with Sys_NumArc under the heading about the single
        ''' database.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Friend, so only code in this assembly can create the table through this constructor, as
        ''' the parent's InitClass does. The string passed to the base matches the "740_035" key the
        ''' parent uses in InitVars and in its deserialization lookup, so the two must be changed
        ''' together.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_035")
            InitClass()
            ' Fixed values for the base-class properties NomeDatabase, YearForDbUnico, Schema,
            ' OrdineAggiornamento and ProgramNs are assigned here, after InitClass has run.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub


    End Class
End Class

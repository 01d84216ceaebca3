' Defines a strongly typed table and row class for the ds740_217 data set. The table exposes its
' DataColumn objects through read-only properties, and it has typed helpers to create, add,
' remove, find and enumerate rows. NewRowFromBuilder makes every row the table builds a
' _740_217Row, and that is why the CType casts in Item, New_740_217Row and FindByKey succeed. Each
' row stores its owning table once, when it is built. Its properties read and write cells by
' passing the cell value and the column name to the DataRowBase helpers GetFieldString,
' GetFieldDec and SetField. Decimal properties come in pairs: the plain form always passes False
' as the third argument of GetFieldDec, and the indexed form lets the caller choose.
Option Strict On
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_217
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _740_217DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable
    ''' <summary>
    ''' Each column accessor returns the table's DataColumn field directly, with no lookup by name.
    ''' Callers therefore get the same object that the row properties read and write through
    ''' Me.dt740_217. ChiavePadre is the value FindByKey receives.
    ''' </summary>
    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return Me.dcChiavePadre
      End Get
    End Property
    ''' <summary>
    ''' Detraz and the four AliEro columns that follow are the numeric columns the row class wraps
    ''' with paired Decimal properties: a settable one and a read-only one indexed by bolNegative.
    ''' </summary>
    Public ReadOnly Property DetrazColumn() As DataColumn
      Get
        Return Me.dcDetraz
      End Get
    End Property
    Public ReadOnly Property AliEroLibColumn() As DataColumn
      Get
        Return Me.dcAliEroLib
      End Get
    End Property
    Public ReadOnly Property AliEroSpeColumn() As DataColumn
      Get
        Return Me.dcAliEroSpe
      End Get
    End Property
    Public ReadOnly Property AliEroMusColumn() As DataColumn
      Get
        Return Me.dcAliEroMus
      End Get
    End Property
    Public ReadOnly Property AliEroCosColumn() As DataColumn
      Get
        Return Me.dcAliEroCos
      End Get
    End Property
    ''' <summary>
    ''' From here the accessors repeat one single-field pattern. The property name is separate from
    ''' the column's ColumnName, which is what the row helpers receive. Renaming a property changes
    ''' only the public surface, not the name passed to GetFieldDec or SetField.
    ''' </summary>
    Public ReadOnly Property E_LimDetMedColumn() As DataColumn
      Get
        Return Me.dcE_LimDetMed
      End Get
    End Property
    Public ReadOnly Property E_ImpDetSanNonColumn() As DataColumn
      Get
        Return Me.dcE_ImpDetSanNon
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxVeiColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxVei
      End Get
    End Property
    Public ReadOnly Property E_LimSpeVetColumn() As DataColumn
      Get
        Return Me.dcE_LimSpeVet
      End Get
    End Property
    Public ReadOnly Property E_ImpSpeVetColumn() As DataColumn
      Get
        Return Me.dcE_ImpSpeVet
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxPasColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxPas
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxAltColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxAlt
      End Get
    End Property
    Public ReadOnly Property E_ImpIntPasColumn() As DataColumn
      Get
        Return Me.dcE_ImpIntPas
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxCosColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxCos
      End Get
    End Property
    Public ReadOnly Property E_LimErogLibColumn() As DataColumn
      Get
        Return Me.dcE_LimErogLib
      End Get
    End Property
    Public ReadOnly Property E_ImpErogLibColumn() As DataColumn
      Get
        Return Me.dcE_ImpErogLib
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxOnlusColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxOnlus
      End Get
    End Property
    Public ReadOnly Property E_ImpAssSpoColumn() As DataColumn
      Get
        Return Me.dcE_ImpAssSpo
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxSoccColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxSocc
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxFunColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxFun
      End Get
    End Property
    Public ReadOnly Property E_LimRatColumn() As DataColumn
      Get
        Return Me.dcE_LimRat
      End Get
    End Property
    Public ReadOnly Property AliPaeSviColumn() As DataColumn
      Get
        Return Me.dcAliPaeSvi
      End Get
    End Property
    Public ReadOnly Property E_MaxServDomColumn() As DataColumn
      Get
        Return Me.dcE_MaxServDom
      End Get
    End Property
    Public ReadOnly Property E_MaxSSNColumn() As DataColumn
      Get
        Return Me.dcE_MaxSSN
      End Get
    End Property
    Public ReadOnly Property E_MaxPrevComColumn() As DataColumn
      Get
        Return Me.dcE_MaxPrevCom
      End Get
    End Property
    ''' <summary>
    ''' Two similar accessors, AliqDetr2000 and AliqDetr2013, return two separate fields. Code that
    ''' picks between them must choose the accessor itself, because nothing here maps one to the
    ''' other.
    ''' </summary>
    Public ReadOnly Property AliqDetr2000Column() As DataColumn
      Get
        Return Me.dcAliqDetr2000
      End Get
    End Property
    Public ReadOnly Property AliqDetr2013Column() As DataColumn
      Get
        Return Me.dcAliqDetr2013
      End Get
    End Property
    Public ReadOnly Property E_ImpDetr_2Column() As DataColumn
      Get
        Return Me.dcE_ImpDetr_2
      End Get
    End Property
    Public ReadOnly Property E_ImpDetEdiColumn() As DataColumn
      Get
        Return Me.dcE_ImpDetEdi
      End Get
    End Property
    Public ReadOnly Property AliqDetrColRicColumn() As DataColumn
      Get
        Return Me.dcAliqDetrColRic
      End Get
    End Property
    Public ReadOnly Property AliqDetrColRicBonusColumn() As DataColumn
      Get
        Return Me.dcAliqDetrColRicBonus
      End Get
    End Property
    Public ReadOnly Property E_ImpColRicColumn() As DataColumn
      Get
        Return Me.dcE_ImpColRic
      End Get
    End Property
    Public ReadOnly Property AliqDetrArredoColumn() As DataColumn
      Get
        Return Me.dcAliqDetrArredo
      End Get
    End Property
    Public ReadOnly Property E_ImpArredoColumn() As DataColumn
      Get
        Return Me.dcE_ImpArredo
      End Get
    End Property
    ''' <summary>
    ''' The Loc1, Loc2, Dip1, Dip2, Inqui1 and Inqui2 groups each expose three columns with the
    ''' suffixes E_ImpoIni, E_ImpoFin and E_Detraz. Every accessor is written out on its own, so a
    ''' new numbered group needs three new properties and three new fields.
    ''' </summary>
    Public ReadOnly Property Loc1_E_ImpoIniColumn() As DataColumn
      Get
        Return Me.dcLoc1_E_ImpoIni
      End Get
    End Property
    Public ReadOnly Property Loc1_E_ImpoFinColumn() As DataColumn
      Get
        Return Me.dcLoc1_E_ImpoFin
      End Get
    End Property
    Public ReadOnly Property Loc1_E_DetrazColumn() As DataColumn
      Get
        Return Me.dcLoc1_E_Detraz
      End Get
    End Property
    Public ReadOnly Property Loc2_E_ImpoIniColumn() As DataColumn
      Get
        Return Me.dcLoc2_E_ImpoIni
      End Get
    End Property
    Public ReadOnly Property Loc2_E_ImpoFinColumn() As DataColumn
      Get
        Return Me.dcLoc2_E_ImpoFin
      End Get
    End Property
    Public ReadOnly Property Loc2_E_DetrazColumn() As DataColumn
      Get
        Return Me.dcLoc2_E_Detraz
      End Get
    End Property
    Public ReadOnly Property Dip1_E_ImpoIniColumn() As DataColumn
      Get
        Return Me.dcDip1_E_ImpoIni
      End Get
    End Property
    Public ReadOnly Property Dip1_E_ImpoFinColumn() As DataColumn
      Get
        Return Me.dcDip1_E_ImpoFin
      End Get
    End Property
    Public ReadOnly Property Dip1_E_DetrazColumn() As DataColumn
      Get
        Return Me.dcDip1_E_Detraz
      End Get
    End Property
    Public ReadOnly Property Dip2_E_ImpoIniColumn() As DataColumn
      Get
        Return Me.dcDip2_E_ImpoIni
      End Get
    End Property
    Public ReadOnly Property Dip2_E_ImpoFinColumn() As DataColumn
      Get
        Return Me.dcDip2_E_ImpoFin
      End Get
    End Property
    Public ReadOnly Property Dip2_E_DetrazColumn() As DataColumn
      Get
        Return Me.dcDip2_E_Detraz
      End Get
    End Property
    Public ReadOnly Property AliErogLibColumn() As DataColumn
      Get
        Return Me.dcAliErogLib
      End Get
    End Property
    Public ReadOnly Property E_MaxErogLibColumn() As DataColumn
      Get
        Return Me.dcE_MaxErogLib
      End Get
    End Property
    Public ReadOnly Property E_SpeAsiliNidoColumn() As DataColumn
      Get
        Return Me.dcE_SpeAsiliNido
      End Get
    End Property
    Public ReadOnly Property E_EroLibReligioColumn() As DataColumn
      Get
        Return Me.dcE_EroLibReligio
      End Get
    End Property
    Public ReadOnly Property E_LimAssPersColumn() As DataColumn
      Get
        Return Me.dcE_LimAssPers
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxAssPersColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxAssPers
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxAttiSpoColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxAttiSpo
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxIntImmoColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxIntImmo
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxStuUniColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxStuUni
      End Get
    End Property
    ''' <summary>
    ''' The One55 accessors form a family of their own. Their names differ only in suffix, so check
    ''' the suffix carefully when wiring one to a row property.
    ''' </summary>
    Public ReadOnly Property One55DetraColumn() As DataColumn
      Get
        Return Me.dcOne55Detra
      End Get
    End Property
    Public ReadOnly Property One55RiquaColumn() As DataColumn
      Get
        Return Me.dcOne55Riqua
      End Get
    End Property
    Public ReadOnly Property One55InvoColumn() As DataColumn
      Get
        Return Me.dcOne55Invo
      End Get
    End Property
    Public ReadOnly Property One55SolariColumn() As DataColumn
      Get
        Return Me.dcOne55Solari
      End Get
    End Property
    Public ReadOnly Property One55ClimaColumn() As DataColumn
      Get
        Return Me.dcOne55Clima
      End Get
    End Property
    Public ReadOnly Property One55DetracNewColumn() As DataColumn
      Get
        Return Me.dcOne55DetracNew
      End Get
    End Property
    Public ReadOnly Property One55RiquacNewColumn() As DataColumn
      Get
        Return Me.dcOne55RiquacNew
      End Get
    End Property
    Public ReadOnly Property One55InvocNewColumn() As DataColumn
      Get
        Return Me.dcOne55InvocNew
      End Get
    End Property
    Public ReadOnly Property One55SolaricNewColumn() As DataColumn
      Get
        Return Me.dcOne55SolaricNew
      End Get
    End Property
    Public ReadOnly Property One55ClimacNewColumn() As DataColumn
      Get
        Return Me.dcOne55ClimacNew
      End Get
    End Property
    Public ReadOnly Property Inqui1_E_ImpoIniColumn() As DataColumn
      Get
        Return Me.dcInqui1_E_ImpoIni
      End Get
    End Property
    Public ReadOnly Property Inqui1_E_ImpoFinColumn() As DataColumn
      Get
        Return Me.dcInqui1_E_ImpoFin
      End Get
    End Property
    Public ReadOnly Property Inqui1_E_DetrazColumn() As DataColumn
      Get
        Return Me.dcInqui1_E_Detraz
      End Get
    End Property
    Public ReadOnly Property Inqui2_E_ImpoIniColumn() As DataColumn
      Get
        Return Me.dcInqui2_E_ImpoIni
      End Get
    End Property
    Public ReadOnly Property Inqui2_E_ImpoFinColumn() As DataColumn
      Get
        Return Me.dcInqui2_E_ImpoFin
      End Get
    End Property
    Public ReadOnly Property Inqui2_E_DetrazColumn() As DataColumn
      Get
        Return Me.dcInqui2_E_Detraz
      End Get
    End Property
    ''' <summary>
    ''' Filler01 to Filler03 are exposed in the same way as the other columns and return their
    ''' fields unchanged.
    ''' </summary>
    Public ReadOnly Property Filler01Column() As DataColumn
      Get
        Return Me.dcFiller01
      End Get
    End Property
    Public ReadOnly Property Filler02Column() As DataColumn
      Get
        Return Me.dcFiller02
      End Get
    End Property
    Public ReadOnly Property Filler03Column() As DataColumn
      Get
        Return Me.dcFiller03
      End Get
    End Property
    Public ReadOnly Property E_LimSanPrecColumn() As DataColumn
      Get
        Return Me.dcE_LimSanPrec
      End Get
    End Property
    Public ReadOnly Property E_MaxEroReligioColumn() As DataColumn
      Get
        Return Me.dcE_MaxEroReligio
      End Get
    End Property
    Public ReadOnly Property E_ImtPassImmColumn() As DataColumn
      Get
        Return Me.dcE_ImtPassImm
      End Get
    End Property
    Public ReadOnly Property AliRegVin_2Column() As DataColumn
      Get
        Return Me.dcAliRegVin_2
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxVinc_2Column() As DataColumn
      Get
        Return Me.dcE_ImpMaxVinc_2
      End Get
    End Property
    Public ReadOnly Property E_MaxLavPrimaOcc_1Column() As DataColumn
      Get
        Return Me.dcE_MaxLavPrimaOcc_1
      End Get
    End Property
    Public ReadOnly Property E_ImpMaxCalPubblColumn() As DataColumn
      Get
        Return Me.dcE_ImpMaxCalPubbl
      End Get
    End Property
    Public ReadOnly Property Ali6162Column() As DataColumn
      Get
        Return Me.dcAli6162
      End Get
    End Property
    Public ReadOnly Property AliqSismaColumn() As DataColumn
      Get
        Return Me.dcAliqSisma
      End Get
    End Property
    Public ReadOnly Property E_ImpSismaColumn() As DataColumn
      Get
        Return Me.dcE_ImpSisma
      End Get
    End Property
    Public ReadOnly Property E_ImpStartupInnColumn() As DataColumn
      Get
        Return Me.dcE_ImpStartupInn
      End Get
    End Property
    Public ReadOnly Property E_ImpMantCaniColumn() As DataColumn
      Get
        Return Me.dcE_ImpMantCani
      End Get
    End Property
    Public ReadOnly Property E_DonaOspeColumn() As DataColumn
      Get
        Return Me.dcE_DonaOspe
      End Get
    End Property
    Public ReadOnly Property E_ImpAssVitaColumn() As DataColumn
      Get
        Return Me.dcE_ImpAssVita
      End Get
    End Property
    Public ReadOnly Property E_ImpAssRischioColumn() As DataColumn
      Get
        Return Me.dcE_ImpAssRischio
      End Get
    End Property
    Public ReadOnly Property AliFondoPenColumn() As DataColumn
      Get
        Return Me.dcAliFondoPen
      End Get
    End Property
    Public ReadOnly Property E_MaxFondoPenColumn() As DataColumn
      Get
        Return Me.dcE_MaxFondoPen
      End Get
    End Property
    Public ReadOnly Property E_AliTerGiovaniColumn() As DataColumn
      Get
        Return Me.dcE_AliTerGiovani
      End Get
    End Property
    Public ReadOnly Property E_ImpTerGiovaniColumn() As DataColumn
      Get
        Return Me.dcE_ImpTerGiovani
      End Get
    End Property
    Public ReadOnly Property E_LimiteEttaroColumn() As DataColumn
      Get
        Return Me.dcE_LimiteEttaro
      End Get
    End Property
    Public ReadOnly Property E_LimiteAnnuoColumn() As DataColumn
      Get
        Return Me.dcE_LimiteAnnuo
      End Get
    End Property
    Public ReadOnly Property E_SpeIstruzioneColumn() As DataColumn
      Get
        Return Me.dcE_SpeIstruzione
      End Get
    End Property
    Public ReadOnly Property E_PerStartupInnColumn() As DataColumn
      Get
        Return Me.dcE_PerStartupInn
      End Get
    End Property
    Public ReadOnly Property ScheSolariColumn() As DataColumn
      Get
        Return Me.dcScheSolari
      End Get
    End Property
    Public ReadOnly Property ClimaInvBioColumn() As DataColumn
      Get
        Return Me.dcClimaInvBio
      End Get
    End Property
    Public ReadOnly Property E_LimCanone35Column() As DataColumn
      Get
        Return Me.dcE_LimCanone35
      End Get
    End Property
    Public ReadOnly Property E_LimCanoneColumn() As DataColumn
      Get
        Return Me.dcE_LimCanone
      End Get
    End Property
    Public ReadOnly Property E_LimRiscatto35Column() As DataColumn
      Get
        Return Me.dcE_LimRiscatto35
      End Get
    End Property
    Public ReadOnly Property E_LimRiscattoColumn() As DataColumn
      Get
        Return Me.dcE_LimRiscatto
      End Get
    End Property
    Public ReadOnly Property E_ImpAssRischio39Column() As DataColumn
      Get
        Return Me.dcE_ImpAssRischio39
      End Get
    End Property
    Public ReadOnly Property AliTrustColumn() As DataColumn
      Get
        Return Me.dcAliTrust
      End Get
    End Property
    Public ReadOnly Property E_MaxEroTrustColumn() As DataColumn
      Get
        Return Me.dcE_MaxEroTrust
      End Get
    End Property
    Public ReadOnly Property E_MaxAssSanColumn() As DataColumn
      Get
        Return Me.dcE_MaxAssSan
      End Get
    End Property
    Public ReadOnly Property AliqDetrArredoGiovColumn() As DataColumn
      Get
        Return Me.dcAliqDetrArredoGiov
      End Get
    End Property
    Public ReadOnly Property E_ImpArredoGiovColumn() As DataColumn
      Get
        Return Me.dcE_ImpArredoGiov
      End Get
    End Property
    Public ReadOnly Property AliqDetrIvaEnergiaColumn() As DataColumn
      Get
        Return Me.dcAliqDetrIvaEnergia
      End Get
    End Property
    ''' <summary>
    ''' The later One55 and AliqDetrCod accessors extend the same family. As with the others, adding
    ''' one here gives no typed row property until one is also written in _740_217Row.
    ''' </summary>
    Public ReadOnly Property One55IncSup25Column() As DataColumn
      Get
        Return Me.dcOne55IncSup25
      End Get
    End Property
    Public ReadOnly Property One55MiglPrestEneColumn() As DataColumn
      Get
        Return Me.dcOne55MiglPrestEne
      End Get
    End Property
    Public ReadOnly Property AliqDetrCod6Column() As DataColumn
      Get
        Return Me.dcAliqDetrCod6
      End Get
    End Property
    Public ReadOnly Property AliqDetrCod8_10Column() As DataColumn
      Get
        Return Me.dcAliqDetrCod8_10
      End Get
    End Property
    Public ReadOnly Property AliqDetrCod7Column() As DataColumn
      Get
        Return Me.dcAliqDetrCod7
      End Get
    End Property
    Public ReadOnly Property AliqDetrCod9_11Column() As DataColumn
      Get
        Return Me.dcAliqDetrCod9_11
      End Get
    End Property
    Public ReadOnly Property AliqDetrCod15Column() As DataColumn
      Get
        Return Me.dcAliqDetrCod15
      End Get
    End Property
    Public ReadOnly Property AliqDetrCod1611718Column() As DataColumn
      Get
        Return Me.dcAliqDetrCod1611718
      End Get
    End Property
    Public ReadOnly Property P_SpeseAbbPubColumn() As DataColumn
      Get
        Return Me.dcP_SpeseAbbPub
      End Get
    End Property
    Public ReadOnly Property P_ErogOnulsAliColumn() As DataColumn
      Get
        Return Me.dcP_ErogOnulsAli
      End Get
    End Property
    Public ReadOnly Property P_ErogOnulsColumn() As DataColumn
      Get
        Return Me.dcP_ErogOnuls
      End Get
    End Property
    Public ReadOnly Property P_ErogLibCOVIDColumn() As DataColumn
      Get
        Return Me.dcP_ErogLibCOVID
      End Get
    End Property
    Public ReadOnly Property P_ErogVolonAliColumn() As DataColumn
      Get
        Return Me.dcP_ErogVolonAli
      End Get
    End Property
    Public ReadOnly Property P_ErogVolonColumn() As DataColumn
      Get
        Return Me.dcP_ErogVolon
      End Get
    End Property
    Public ReadOnly Property AliErogONLUSColumn() As DataColumn
      Get
        Return Me.dcAliErogONLUS
      End Get
    End Property
    Public ReadOnly Property P_DetBonusVerdeColumn() As DataColumn
      Get
        Return Me.dcP_DetBonusVerde
      End Get
    End Property
    Public ReadOnly Property P_ImpSpeVerdeColumn() As DataColumn
      Get
        Return Me.dcP_ImpSpeVerde
      End Get
    End Property
    Public ReadOnly Property P_MaxSisma110Column() As DataColumn
      Get
        Return Me.dcP_MaxSisma110
      End Get
    End Property
    Public ReadOnly Property One55Sisma1Column() As DataColumn
      Get
        Return Me.dcOne55Sisma1
      End Get
    End Property
    Public ReadOnly Property One55Sisma2Column() As DataColumn
      Get
        Return Me.dcOne55Sisma2
      End Get
    End Property
    Public ReadOnly Property One55InterventiColumn() As DataColumn
      Get
        Return Me.dcOne55Interventi
      End Get
    End Property
    Public ReadOnly Property One55FacciateColumn() As DataColumn
      Get
        Return Me.dcOne55Facciate
      End Get
    End Property
    Public ReadOnly Property One55MaggSismaColumn() As DataColumn
      Get
        Return Me.dcOne55MaggSisma
      End Get
    End Property
    Public ReadOnly Property ScheSolariNewColumn() As DataColumn
      Get
        Return Me.dcScheSolariNew
      End Get
    End Property
    Public ReadOnly Property ClimaInvBioNewColumn() As DataColumn
      Get
        Return Me.dcClimaInvBioNew
      End Get
    End Property
    Public ReadOnly Property SpeseInfissiColumn() As DataColumn
      Get
        Return Me.dcSpeseInfissi
      End Get
    End Property
    Public ReadOnly Property SpeseCaldaieCondColumn() As DataColumn
      Get
        Return Me.dcSpeseCaldaieCond
      End Get
    End Property
    Public ReadOnly Property P_LimSpeAFAMColumn() As DataColumn
      Get
        Return Me.dcP_LimSpeAFAM
      End Get
    End Property
    Public ReadOnly Property P_ImpMaxAFAMColumn() As DataColumn
      Get
        Return Me.dcP_ImpMaxAFAM
      End Get
    End Property
    Public ReadOnly Property P_ImpInfRicColumn() As DataColumn
      Get
        Return Me.dcP_ImpInfRic
      End Get
    End Property
    Public ReadOnly Property P_ImpArredoR1Column() As DataColumn
      Get
        Return Me.dcP_ImpArredoR1
      End Get
    End Property
    ''' <summary>
    ''' Sys_Identity is the last column accessor. FindByKey does not use it directly: that method
    ''' matches against the table's PrimaryKey, whatever column that is.
    ''' </summary>
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property
    ''' <summary>
    ''' The count is read live from Rows. It is 0 on an empty table and changes as soon as
    ''' Add_740_217Row or Remove_740_217Row runs.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property
    ''' <summary>
    ''' Indexes into Rows and casts the result. An index outside 0 to Count - 1 makes the row
    ''' collection throw IndexOutOfRangeException; for example, Item(3) on a table with three rows
    ''' fails. The cast holds because NewRowFromBuilder builds every row as a _740_217Row.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_217Row
      Get
        Return CType(Me.Rows(index), _740_217Row)
      End Get
    End Property
    ''' <summary>
    ''' DataTable.Clone copies the schema and constraints but no rows, and it creates the copy as an
    ''' instance of this same table type. The CType to _740_217DataTable relies on that.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_217DataTable = CType(MyBase.Clone(), _740_217DataTable)
      ' InitVars is called on the copy, not on Me, before the copy is returned. Whatever it sets
      ' up is then in place on the new table rather than taken from this one.
      cln.InitVars()
      Return cln
    End Function
    ''' <summary>
    ''' NewRow builds the row through NewRowFromBuilder, so the cast always holds. The row has the
    ''' table's schema and column defaults, but it stays detached until Add_740_217Row puts it into
    ''' Rows.
    ''' </summary>
    Public Function New_740_217Row() As _740_217Row
      Return CType(Me.NewRow(), _740_217Row)
    End Function
    ''' <summary>
    ''' DataRowCollection.Remove takes the row out of the collection instead of marking it Deleted.
    ''' A later update of the data set therefore sees no deletion for it; use the row's Delete to
    ''' record one.
    ''' </summary>
    Public Sub Remove_740_217Row(ByVal row As _740_217Row)
      Me.Rows.Remove(row)
    End Sub
    ''' <summary>
    ''' Rows.Add throws ArgumentException if the row already belongs to this table or another one.
    ''' It throws ConstraintException if the row breaks a constraint, for example by repeating an
    ''' existing primary key value.
    ''' </summary>
    Public Sub Add_740_217Row(ByVal row As _740_217Row)
      Me.Rows.Add(row)
    End Sub
    ''' <summary>
    ''' Enumerates the live DataRowCollection, so each item comes back as Object and needs a cast to
    ''' _740_217Row. Adding or removing rows during the loop makes the enumerator throw
    ''' InvalidOperationException.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator()
    End Function
    ''' <summary>
    ''' DataTable calls this override whenever it needs a new row object, NewRow included. That
    ''' keeps every row in this table a _740_217Row, and the row constructor then stores this table
    ''' for its properties.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_217Row(builder)
    End Function
    ''' <summary>
    ''' Reports _740_217Row as the row type, so the arrays of rows that DataTable builds internally
    ''' can hold this typed row class.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_217Row)
    End Function
    ''' <summary>
    ''' Wraps the single key value in a one-element array and passes it to Rows.Find. Find searches
    ''' the table's PrimaryKey: with no primary key it throws MissingPrimaryKeyException, and with a
    ''' two-column key the one-element array raises ArgumentException. When no row matches, Find
    ''' returns Nothing and the CType passes Nothing through, so callers must test for it.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String) As _740_217Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _740_217Row)
    End Function
  End Class
  <System.Diagnostics.DebuggerStepThrough()> _
  Partial Public Class _740_217Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
    ''' <summary>
    ''' MyBase.New must run first, because Me.Table is only set once the base DataRow has been built
    ''' from rb. The cast is stored in dt740_217 and every property below reaches its column through
    ''' it, so it is done once here rather than on each access.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_217 = CType(Me.Table, _740_217DataTable)
    End Sub
    ''' <summary>
    ''' String properties pass two things to the base helper: the cell's current value, fetched by
    ''' MyBase.Item with the column object, and that column's ColumnName.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_217.FLAGColumn), Me.dt740_217.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' MyBase.Item(column) is evaluated before the call, so SetField receives the cell's old
        ' value, the new Value and the column name, in that order.
        MyBase.SetField(MyBase.Item(Me.dt740_217.FLAGColumn), Value, Me.dt740_217.FLAGColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' DatVar, OraVar and FlagEdit use exactly the FLAG pattern. Each reaches its column only
    ''' through the table stored in dt740_217.
    ''' </summary>
    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_217.DatVarColumn), Me.dt740_217.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_217.DatVarColumn), Value, Me.dt740_217.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_217.OraVarColumn), Me.dt740_217.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_217.OraVarColumn), Value, Me.dt740_217.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_217.FlagEditColumn), Me.dt740_217.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_217.FlagEditColumn), Value, Me.dt740_217.FlagEditColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' ChiavePadre is the value FindByKey is given. If ChiavePadre is the primary key column,
    ''' changing it on an attached row changes what must be passed to FindByKey to reach the row
    ''' again.
    ''' </summary>
    Public Property ChiavePadre() As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_217.ChiavePadreColumn), Me.dt740_217.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_217.ChiavePadreColumn), Value, Me.dt740_217.ChiavePadreColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The plain getter fixes the third GetFieldDec argument to False. Detraz and Detraz(False)
    ''' therefore always return the same value.
    ''' </summary>
    Public Property Detraz() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.DetrazColumn), Me.dt740_217.DetrazColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_217.DetrazColumn), Value, Me.dt740_217.DetrazColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This read-only overload forwards the caller's bolNegative to GetFieldDec in place of the
    ''' fixed False. It has no setter, so every write goes through the plain Detraz property.
    ''' </summary>
    Public ReadOnly Property Detraz(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.DetrazColumn), Me.dt740_217.DetrazColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' AliEroLib repeats the Detraz pair exactly: the getter reads with False, and the setter hands
    ''' SetField the old cell value, the new Decimal and the column name.
    ''' </summary>
    Public Property AliEroLib() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.AliEroLibColumn), Me.dt740_217.AliEroLibColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_217.AliEroLibColumn), Value, Me.dt740_217.AliEroLibColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' With bolNegative set to False, this returns the same value as the plain AliEroLib getter.
    ''' </summary>
    Public ReadOnly Property AliEroLib(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.AliEroLibColumn), Me.dt740_217.AliEroLibColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' AliEroSpe follows the same pair pattern. Only its column object differs, taken from
    ''' dt740_217.AliEroSpeColumn.
    ''' </summary>
    Public Property AliEroSpe() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.AliEroSpeColumn), Me.dt740_217.AliEroSpeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_217.AliEroSpeColumn), Value, Me.dt740_217.AliEroSpeColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only indexed form of AliEroSpe. It passes bolNegative straight through to GetFieldDec.
    ''' </summary>
    Public ReadOnly Property AliEroSpe(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.AliEroSpeColumn), Me.dt740_217.AliEroSpeColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' AliEroMus uses the same getter and setter shape. A write goes through SetField with
    ''' AliEroMusColumn's ColumnName.
    ''' </summary>
    Public Property AliEroMus() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.AliEroMusColumn), Me.dt740_217.AliEroMusColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_217.AliEroMusColumn), Value, Me.dt740_217.AliEroMusColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Indexed read of AliEroMus. AliEroMus(False) and AliEroMus give the same result.
    ''' </summary>
    Public ReadOnly Property AliEroMus(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.AliEroMusColumn), Me.dt740_217.AliEroMusColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' AliEroCos is the last Decimal pair in the row class, built the same way as Detraz.
    ''' </summary>
    Public Property AliEroCos() As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.AliEroCosColumn), Me.dt740_217.AliEroCosColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_217.AliEroCosColumn), Value, Me.dt740_217.AliEroCosColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only indexed form of AliEroCos. It forwards bolNegative, while the plain property
    ''' always passes False.
    ''' </summary>
    Public ReadOnly Property AliEroCos(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_217.AliEroCosColumn), Me.dt740_217.AliEroCosColumn.ColumnName, bolNegative)
      End Get
    End Property
  End Class
End Class

' Defines a typed DataSet that holds a single table named "740_093". The table is a nested
' DataTableBase subclass with a large set of cached DataColumn fields. The set can be built in two
' ways. A fresh instance creates the table through InitClass. A deserialized instance rebuilds the
' table from the "XmlSchema" string stored in the serialization info, and then binds the table and
' column fields with InitVars. Clone and deserialization both rely on InitVars to point the cached
' fields at the table actually held in Tables, so any new column needs a field and a matching
' lookup there.
Imports System
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Diagnostics

'''<summary>
'''Represents a set of data with a hierarchical relational structure.
'''</summary>
<Serializable(), _
 DebuggerStepThrough() _
> _
Partial Public Class ds740_093
   Inherits DataSetBase
#Region " Variables "
  ''' <summary>
  ''' Cached reference to the one typed table, returned by the _740_093 property. InitClass sets it
  ''' for new instances. InitVars sets it after deserialization or Clone, so it stays valid only if
  ''' those paths run.
  ''' </summary>
  Private dt740_093 As _740_093DataTable
#End Region

#Region " Constructor "
  ''' <summary>
  ''' The default path creates the set name, constraint setting and empty table directly, with no
  ''' schema to read.
  ''' </summary>
  Public Sub New()
     InitClass()
  End Sub
  ''' <summary>
  ''' Deserialization constructor. The order matters: the typed table must be in Tables before
  ''' Merge, and InitVars must run after Merge, otherwise the column fields would bind to columns
  ''' that do not yet exist.
  ''' </summary>
  Protected Sub New(info As SerializationInfo, context As StreamingContext)
     ' SerializationInfo.GetValue throws if the "XmlSchema" entry is absent, so only a stored null
     ' value reaches the Else branch.
     Dim schemaString As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

     If Not schemaString Is Nothing Then
        Dim ds As System.Data.DataSet = New System.Data.DataSet()
        ' Only the schema is read here: tables, columns and constraints, but no rows.
        ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schemaString)))

        ' The typed table is added first and takes only the name of the schema table. Merge below
        ' then adds the columns to this typed instance instead of creating a plain DataTable under
        ' the same name. If the schema has no "740_093" table, nothing is added and InitVars
        ' leaves the field Nothing.
        If Not ds.Tables("740_093") Is Nothing Then Tables.Add(New _740_093DataTable(ds.Tables("740_093")))

        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Passing False for preserveChanges and MissingSchemaAction.Add copies every column and
        ' constraint that the target lacks from the schema-only set into the existing tables.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
     Else
        InitClass()
     End If

     ' Runs after the table and its columns exist, so whatever GetSerializationData loads into
     ' "740_093" lands in the typed table.
     GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Re-binds the cached table field by name. The CType of a missing table yields Nothing, and the
  ''' guard then skips the table's own InitVars, so no exception is raised for a schema without this
  ''' table.
  ''' </summary>
  Friend Sub InitVars()
     dt740_093 = CType(Tables("740_093"), _740_093DataTable)
     If (Not (dt740_093) Is Nothing) Then dt740_093.InitVars()
  End Sub
  ''' <summary>
  ''' Used by both the default constructor and the null-schema deserialization path. It always ends
  ''' with exactly one typed table in Tables and constraints enforced.
  ''' </summary>
  Private Sub InitClass()
     Me.DataSetName = "ds740_093"
     Me.EnforceConstraints = True
     Me.dt740_093 = New _740_093DataTable()
     Me.Tables.Add(Me.dt740_093)
  End Sub
#End Region

#Region " Overridable "
  '''<summary>
  '''Questo metodo serve per evitare di don togliere dal dataset i datatable vuoti
  '''</summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
     ' Because of this override, the Tables collection is not offered for property serialization.
     Return False
  End Function

  ''' <summary>
  ''' Like the Tables override, returning False keeps the Relations collection out of property
  ''' serialization.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
     Return False
  End Function
  ''' <summary>
  ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly,
  ''' or Nothing if none matches. For example, GetType(_740_093DataTable) returns the table, but
  ''' GetType(DataTableBase) returns Nothing, because base types do not match.
  ''' </summary>
  Public Function GetTabellaByType(objtype As System.Type) As DataTableBase
     For Each t As System.Data.DataTable In Me.Tables
        ' The comparison uses Object.Equals on the Type objects, not IsAssignableFrom, so
        ' subclasses of objtype are not found.
        If Object.Equals(t.GetType, objtype) Then
           Return CType(t, DataTableBase)
        End If
     Next

     Return Nothing
  End Function
#End Region

#Region " Properties "
  ''' <summary>
  ''' Returns the cached field without looking anything up, so it reflects the last InitClass or
  ''' InitVars call.
  ''' </summary>
  Public ReadOnly Property _740_093() As _740_093DataTable
     Get
        Return Me.dt740_093
     End Get
  End Property
#End Region

#Region " Public Methods "
  ''' <summary>
  ''' MyBase.Clone builds the copy's tables itself. InitVars then re-reads "740_093" from the copy's
  ''' Tables, so the copy's property and column fields refer to its own table and not to an object
  ''' it no longer holds.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
     Dim cln As ds740_093 = CType(MyBase.Clone, ds740_093)
     cln.InitVars()
     Return cln
  End Function
#End Region

#Region " Nested Classes "
  ''' <summary>
  ''' Represents the strongly named DataTable class.
  ''' </summary>
  <DebuggerStepThrough()> _
  Partial Public Class _740_093DataTable
     Inherits DataTableBase
     Implements System.Collections.IEnumerable

#Region " Variables "
     ''' <summary>
     ''' Each of the fields below caches one column of the table. InitVars fills them by column
     ''' name, so a field's name and the string passed to Columns must be kept in step when columns
     ''' are added or renamed.
     ''' </summary>
     Private dcFLAG As DataColumn
     Private dcDatVar As DataColumn
     Private dcOraVar As DataColumn
     Private dcFlagEdit As DataColumn
     Private dcChiavePadre As DataColumn
     Private dcChiaveCustom As DataColumn
     Private dcProvenienza As DataColumn
     Private dcForzaQuadro As DataColumn
     Private dcCalc_U As DataColumn
     Private dcUtiCredRes As DataColumn
     Private dcCreResSezI As DataColumn
     Private dcCreRicSezI As DataColumn
     Private dcCreSpettPer As DataColumn
     Private dcRiten As DataColumn
     Private dcRitIVA As DataColumn
     Private dcIVASaldo As DataColumn
     Private dcIRESAcconti17 As DataColumn
     Private dcIRESAcconti As DataColumn
     Private dcIRESSaldo17 As DataColumn
     Private dcIRESSaldo As DataColumn
     Private dcImpSost17 As DataColumn
     Private dcImpSost As DataColumn
     Private dcCreRiv As DataColumn
     Private dcCreImpRes As DataColumn
     Private dcCreImpF24 As DataColumn
     Private dcSezI_TotDiCuiIres As DataColumn
     Private dcRU64850 As DataColumn
     Private dcCreImpResComp As DataColumn
     Private dcCreUtiCompE3N5 As DataColumn
     Private dcCreImpResCompE3N5 As DataColumn
     Private dcTotCreUtiF24Cod23 As DataColumn
     Private dcTotCreUtiF24ACCod23 As DataColumn
     Private dcU100c1 As DataColumn
     Private dcU100c1A As DataColumn
     Private dcU100c1B As DataColumn
     Private dcU100c2 As DataColumn
     Private dcU100c2A As DataColumn
     Private dcU100c3 As DataColumn
     Private dcU100c3A As DataColumn
     Private dcU100c4 As DataColumn
     Private dcU100c5 As DataColumn
     Private dcU100c6 As DataColumn
     Private dcU100c7 As DataColumn
     Private dcU100c8 As DataColumn
     Private dcU101c1 As DataColumn
     Private dcU101c1A As DataColumn
     Private dcU101c1B As DataColumn
     Private dcU101c2 As DataColumn
     Private dcU101c2A As DataColumn
     Private dcU101c3 As DataColumn
     Private dcU101c4 As DataColumn
     Private dcU101c5 As DataColumn
     Private dcU101c6 As DataColumn
     Private dcU101c7 As DataColumn
     Private dcU101c8 As DataColumn
     Private dcU101c8A As DataColumn
     Private dcU101c8B As DataColumn
     Private dcU101c9 As DataColumn
     Private dcU101c9A As DataColumn
     Private dcU101c10 As DataColumn
     Private dcU101c11 As DataColumn
     Private dcU101c12 As DataColumn
     Private dcU101c13 As DataColumn
     Private dcU101c14 As DataColumn
     Private dcU101c15 As DataColumn
     Private dcU101c16 As DataColumn
     Private dcU101c16A As DataColumn
     Private dcU101c16B As DataColumn
     Private dcU101c17 As DataColumn
     Private dcU101c17A As DataColumn
     Private dcU101c18 As DataColumn
     Private dcU101c19 As DataColumn
     Private dcU101c20 As DataColumn
     Private dcU101c21 As DataColumn
     Private dcU101c22 As DataColumn
     Private dcU101c23 As DataColumn
     Private dcU102c1 As DataColumn
     Private dcU102c1A As DataColumn
     Private dcU102c1B As DataColumn
     Private dcU102c2 As DataColumn
     Private dcU102c2A As DataColumn
     Private dcU102c3 As DataColumn
     Private dcU102c4 As DataColumn
     Private dcU102c5 As DataColumn
     Private dcU102c6 As DataColumn
     Private dcU102c7 As DataColumn
     Private dcU130c4 As DataColumn
     Private dcU130c4A As DataColumn
     Private dcU130c4B As DataColumn
     Private dcU130c4C As DataColumn
     Private dcU130c5 As DataColumn
     Private dcU130c6 As DataColumn
     Private dcU140c5 As DataColumn
     Private dcU160 As DataColumn
     Private dcU512ResRU As DataColumn
     Private dcU512Man As DataColumn
     Private dcU512c1 As DataColumn
     Private dcU512c2 As DataColumn
     Private dcU512c3 As DataColumn
     Private dcU512c4 As DataColumn
     Private dcU512c5 As DataColumn
     Private dcU513_DiCuiF24 As DataColumn
     Private dcU513 As DataColumn
     Private dcU514 As DataColumn
     Private dcU515 As DataColumn
     Private dcU516_Flag As DataColumn
     Private dcU516 As DataColumn
     Private dcU517 As DataColumn
     Private dcU518 As DataColumn
     Private dcU520 As DataColumn
     Private dcU521 As DataColumn
     Private dcU522LimComp As DataColumn
     Private dcU522c1 As DataColumn
     Private dcU522c2 As DataColumn
     Private dcU522c3 As DataColumn
     Private dcSezIIIC_3_TotResiduo As DataColumn
     Private dcSezIIIC_4_TotAmmEcc As DataColumn
     Private dcSezIIIC_4_TotResiduo As DataColumn
     Private dcSezIIIC_5_TotAmmEcc As DataColumn
     Private dcNumSezI As DataColumn
     Private dcNumSezIIIA As DataColumn
     Private dcNumSezIIIB As DataColumn
     Private dcNumSezIIIC_3 As DataColumn
     Private dcNumSezIIIC_4 As DataColumn
     Private dcNumSezIIIC_5 As DataColumn
     Private dcU7LMAcc_Rip As DataColumn
     Private dcU7LMSal_Rip As DataColumn
     Private dcU7IresAcc_Rip As DataColumn
     Private dcU7IresSal_Rip As DataColumn
     Private dcSys_NumArc As DataColumn
     Private dcSys_Identity As DataColumn
     Private dcSys_NumDic As DataColumn
#End Region

     ''' <summary>
     ''' Used for fresh instances. The name passed to the base must stay "740_093", because the
     ''' DataSet's InitVars and the deserialization constructor look the table up by that exact
     ''' string.
     ''' </summary>
     Friend Sub New()
        MyBase.New("740_093")
        InitClass()
        ' These five assignments are repeated identically in the copying constructor. A change
        ' here must be made there too, or a deserialized table would carry different settings from
        ' a new one.
        Me.NomeDatabase = "BNSTUDIO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
     End Sub
     ''' <summary>
     ''' Takes only the name of the given table, not its columns or rows, and does not call
     ''' InitClass. Its columns arrive later through the DataSet's Merge, and the fields are bound
     ''' by InitVars.
     ''' </summary>
     Friend Sub New(table As System.Data.DataTable)
        MyBase.New(table.TableName)
        Me.NomeDatabase = "BNSTUDIO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
     End Sub
     ''' <summary>
     ''' Called by the DataSet's InitVars after the columns exist. Calling it earlier, for example
     ''' right after the copying constructor, would leave every field Nothing.
     ''' </summary>
     Friend Sub InitVars()
        ' The DataColumnCollection indexer by name returns Nothing for an absent column rather
        ' than throwing, so a schema lacking a column leaves only that field Nothing.
        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
        Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
        Me.dcProvenienza = MyBase.Columns("Provenienza")
        Me.dcForzaQuadro = MyBase.Columns("ForzaQuadro")
        Me.dcCalc_U = MyBase.Columns("Calc_U")
        Me.dcUtiCredRes = MyBase.Columns("UtiCredRes")
        Me.dcCreResSezI = MyBase.Columns("CreResSezI")
        Me.dcCreRicSezI = MyBase.Columns("CreRicSezI")
        Me.dcCreSpettPer = MyBase.Columns("CreSpettPer")
        Me.dcRiten = MyBase.Columns("Riten")
        Me.dcRitIVA = MyBase.Columns("RitIVA")
        Me.dcIVASaldo = MyBase.Columns("IVASaldo")
        Me.dcIRESAcconti17 = MyBase.Columns("IRESAcconti17")
        Me.dcIRESAcconti = MyBase.Columns("IRESAcconti")
        Me.dcIRESSaldo17 = MyBase.Columns("IRESSaldo17")
        Me.dcIRESSaldo = MyBase.Columns("IRESSaldo")
        Me.dcImpSost17 = MyBase.Columns("ImpSost17")
        Me.dcImpSost = MyBase.Columns("ImpSost")
        Me.dcCreRiv = MyBase.Columns("CreRiv")
        Me.dcCreImpRes = MyBase.Columns("CreImpRes")
        Me.dcCreImpF24 = MyBase.Columns("CreImpF24")
        Me.dcSezI_TotDiCuiIres = MyBase.Columns("SezI_TotDiCuiIres")
        Me.dcRU64850 = MyBase.Columns("RU64850")
        Me.dcCreImpResComp = MyBase.Columns("CreImpResComp")
        Me.dcCreUtiCompE3N5 = MyBase.Columns("CreUtiCompE3N5")
        Me.dcCreImpResCompE3N5 = MyBase.Columns("CreImpResCompE3N5")
        Me.dcTotCreUtiF24Cod23 = MyBase.Columns("TotCreUtiF24Cod23")
        Me.dcTotCreUtiF24ACCod23 = MyBase.Columns("TotCreUtiF24ACCod23")
        Me.dcU100c1 = MyBase.Columns("U100c1")
        Me.dcU100c1A = MyBase.Columns("U100c1A")
        Me.dcU100c1B = MyBase.Columns("U100c1B")
        Me.dcU100c2 = MyBase.Columns("U100c2")
        Me.dcU100c2A = MyBase.Columns("U100c2A")
        Me.dcU100c3 = MyBase.Columns("U100c3")
        Me.dcU100c3A = MyBase.Columns("U100c3A")
        Me.dcU100c4 = MyBase.Columns("U100c4")
        Me.dcU100c5 = MyBase.Columns("U100c5")
        Me.dcU100c6 = MyBase.Columns("U100c6")
        Me.dcU100c7 = MyBase.Columns("U100c7")
        Me.dcU100c8 = MyBase.Columns("U100c8")
        Me.dcU101c1 = MyBase.Columns("U101c1")
        Me.dcU101c1A = MyBase.Columns("U101c1A")
        Me.dcU101c1B = MyBase.Columns("U101c1B")
        Me.dcU101c2 = MyBase.Columns("U101c2")
        Me.dcU101c2A = MyBase.Columns("U101c2A")
        Me.dcU101c3 = MyBase.Columns("U101c3")
        Me.dcU101c4 = MyBase.Columns("U101c4")
        Me.dcU101c5 = MyBase.Columns("U101c5")
        Me.dcU101c6 = MyBase.Columns("U101c6")
        Me.dcU101c7 = MyBase.Columns("U101c7")
        Me.dcU101c8 = MyBase.Columns("U101c8")
        Me.dcU101c8A = MyBase.Columns("U101c8A")
        Me.dcU101c8B = MyBase.Columns("U101c8B")
        Me.dcU101c9 = MyBase.Columns("U101c9")
        Me.dcU101c9A = MyBase.Columns("U101c9A")
        Me.dcU101c10 = MyBase.Columns("U101c10")
        Me.dcU101c11 = MyBase.Columns("U101c11")
        Me.dcU101c12 = MyBase.Columns("U101c12")
        Me.dcU101c13 = MyBase.Columns("U101c13")
        Me.dcU101c14 = MyBase.Columns("U101c14")
        Me.dcU101c15 = MyBase.Columns("U101c15")
        Me.dcU101c16 = MyBase.Columns("U101c16")
        Me.dcU101c16A = MyBase.Columns("U101c16A")
        Me.dcU101c16B = MyBase.Columns("U101c16B")
        Me.dcU101c17 = MyBase.Columns("U101c17")
        Me.dcU101c17A = MyBase.Columns("U101c17A")
        Me.dcU101c18 = MyBase.Columns("U101c18")
        Me.dcU101c19 = MyBase.Columns("U101c19")
        Me.dcU101c20 = MyBase.Columns("U101c20")
        Me.dcU101c21 = MyBase.Columns("U101c21")
        Me.dcU101c22 = MyBase.Columns("U101c22")
        Me.dcU101c23 = MyBase.Columns("U101c23")
        Me.dcU102c1 = MyBase.Columns("U102c1")
        Me.dcU102c1A = MyBase.Columns("U102c1A")
        Me.dcU102c1B = MyBase.Columns("U102c1B")
        Me.dcU102c2 = MyBase.Columns("U102c2")
        Me.dcU102c2A = MyBase.Columns("U102c2A")
        Me.dcU102c3 = MyBase.Columns("U102c3")
        Me.dcU102c4 = MyBase.Columns("U102c4")
        Me.dcU102c5 = MyBase.Columns("U102c5")
        Me.dcU102c6 = MyBase.Columns("U102c6")
        Me.dcU102c7 = MyBase.Columns("U102c7")
        Me.dcU130c4 = MyBase.Columns("U130c4")
        Me.dcU130c4A = MyBase.Columns("U130c4A")
        Me.dcU130c4B = MyBase.Columns("U130c4B")
        Me.dcU130c4C = MyBase.Columns("U130c4C")
        Me.dcU130c5 = MyBase.Columns("U130c5")
        Me.dcU130c6 = MyBase.Columns("U130c6")
        Me.dcU140c5 = MyBase.Columns("U140c5")
        Me.dcU160 = MyBase.Columns("U160")
        Me.dcU512ResRU = MyBase.Columns("U512ResRU")
        Me.dcU512Man = MyBase.Columns("U512Man")
        Me.dcU512c1 = MyBase.Columns("U512c1")
        Me.dcU512c2 = MyBase.Columns("U512c2")
        Me.dcU512c3 = MyBase.Columns("U512c3")
        Me.dcU512c4 = MyBase.Columns("U512c4")
        Me.dcU512c5 = MyBase.Columns("U512c5")
        Me.dcU513_DiCuiF24 = MyBase.Columns("U513_DiCuiF24")
        Me.dcU513 = MyBase.Columns("U513")
        Me.dcU514 = MyBase.Columns("U514")
        Me.dcU515 = MyBase.Columns("U515")
        Me.dcU516_Flag = MyBase.Columns("U516_Flag")
        Me.dcU516 = MyBase.Columns("U516")
        Me.dcU517 = MyBase.Columns("U517")
        Me.dcU518 = MyBase.Columns("U518")
        Me.dcU520 = MyBase.Columns("U520")
        Me.dcU521 = MyBase.Columns("U521")
        Me.dcU522LimComp = MyBase.Columns("U522LimComp")
        Me.dcU522c1 = MyBase.Columns("U522c1")
        Me.dcU522c2 = MyBase.Columns("U522c2")
        Me.dcU522c3 = MyBase.Columns("U522c3")
        Me.dcSezIIIC_3_TotResiduo = MyBase.Columns("SezIIIC_3_TotResiduo")
        Me.dcSezIIIC_4_TotAmmEcc = MyBase.Columns("SezIIIC_4_TotAmmEcc")
        Me.dcSezIIIC_4_TotResiduo = MyBase.Columns("SezIIIC_4_TotResiduo")
        Me.dcSezIIIC_5_TotAmmEcc = MyBase.Columns("SezIIIC_5_TotAmmEcc")
        Me.dcNumSezI = MyBase.Columns("NumSezI")
        Me.dcNumSezIIIA = MyBase.Columns("NumSezIIIA")
        Me.dcNumSezIIIB = MyBase.Columns("NumSezIIIB")
        Me.dcNumSezIIIC_3 = MyBase.Columns("NumSezIIIC_3")
        Me.dcNumSezIIIC_4 = MyBase.Columns("NumSezIIIC_4")
        Me.dcNumSezIIIC_5 = MyBase.Columns("NumSezIIIC_5")
        Me.dcU7LMAcc_Rip = MyBase.Columns("U7LMAcc_Rip")
        Me.dcU7LMSal_Rip = MyBase.Columns("U7LMSal_Rip")
        Me.dcU7IresAcc_Rip = MyBase.Columns("U7IresAcc_Rip")
        Me.dcU7IresSal_Rip = MyBase.Columns("U7IresSal_Rip")
        ' The three Sys_ columns are bound like any other column. A field is Nothing only if the
        ' schema did not supply that column.
        Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
     End Sub
  End Class
#End Region

End Class

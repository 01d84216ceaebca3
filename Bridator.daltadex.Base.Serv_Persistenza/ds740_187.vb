' Defines a typed DataSet holding one table named "740_187", whose nested table class keeps a
' cached reference to each of its columns. The dataset gets its structure in one of two ways:
' InitClass builds it directly, or a serialized XML schema is merged in before InitVars binds the
' cached fields. In both cases the serialized contents are then loaded by GetSerializationData.
' InitVars must run whenever the Tables collection has been rebuilt, as after deserialization and
' Clone, so that the table field and the column fields refer to the live objects. GetTabellaByType
' and the _740_187 property give callers the table.
Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds740_187
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the table named "740_187", set by InitClass or InitVars and
    ''' returned by the _740_187 property. It stays Nothing when a deserialized schema has no table
    ''' of that name.
    ''' </summary>
    Private dt740_187 As _740_187DataTable

    ''' <summary>
    ''' Builds an empty dataset whose single typed table comes from InitClass.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitClass()
    End Sub ' New

    ''' <summary>
    ''' Deserialization constructor. When the serialized info holds an "XmlSchema" string, the
    ''' structure is rebuilt from that schema; otherwise the default structure is built. Either way,
    ''' GetSerializationData then reads the serialized contents into the finished structure.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws SerializationException when no "XmlSchema" entry
        ' exists at all, so the Nothing test below only covers an entry stored with a null value.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        Dim ds As System.Data.DataSet

        If (Not (strSchema Is Nothing)) Then
            ' The schema is first parsed into a scratch DataSet, so that its name, constraint
            ' setting and tables can be taken over selectively rather than read straight into this
            ' instance.
            ds = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only the table named "740_187" receives the typed class. It is added before the
            ' Merge so that Merge, which matches tables by name, fills this instance with the
            ' schema's columns instead of adding a plain DataTable.
            If (Not (ds.Tables("740_187") Is Nothing)) Then
                Tables.Add(New _740_187DataTable(ds.Tables("740_187")))
            End If
            ' Name and constraint checking follow the serialized schema, not the defaults that
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, any table or column in the
            ' schema that this dataset lacks is added. This is how the typed table, created with
            ' only a name, receives its columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must follow the Merge, because before it the columns do not exist and
            ' every cached column field would come out Nothing.
            Me.InitVars()
        Else
            ' Without a schema the default structure is used, exactly as in the parameterless
            ' constructor.
            InitClass()
        End If
        ' Runs after both branches so that the serialized data has tables and columns to load
        ' into.
        GetSerializationData(info, context)
    End Sub ' New

    ''' <summary>
    ''' Rebinds dt740_187 to the table now held in Tables and, if one is found, has that table
    ''' rebind its column fields. The lookup returns Nothing for an unknown name, so a missing table
    ''' leaves the field Nothing and skips the second step. A table of that name that is not a
    ''' _740_187DataTable makes the CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt740_187 = CType(Tables("740_187"), _740_187DataTable)
        If (Not (dt740_187 Is Nothing)) Then
            dt740_187.InitVars()
        End If
    End Sub ' InitVars

    ''' <summary>
    ''' Builds the default structure: it names the dataset "ds740_187", turns constraint checking
    ''' on, and creates the typed table through its parameterless constructor, which runs the
    ''' table's InitClass and sets its base properties.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_187"
        Me.EnforceConstraints = True
        ' The field is assigned before Tables.Add, so it refers to the very instance the
        ' collection holds.
        dt740_187 = New _740_187DataTable
        Tables.Add(dt740_187)
    End Sub ' InitClass

    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as a property, since the
    ''' constructors recreate the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function ' ShouldSerializeTables

    ''' <summary>
    ''' No relations are defined here, and returning False keeps the Relations collection out of
    ''' property serialization, as is done for Tables.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function ' ShouldSerializeRelations

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, cast to DataTableBase, or
    ''' Nothing when none matches. The test is type equality, not assignability: passing
    ''' GetType(_740_187DataTable) returns the table, while GetType(DataTableBase) returns Nothing
    ''' even though the table derives from it.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim MyTable As System.Data.DataTable
        ' Tables is scanned in collection order, so if two tables shared a type the earlier one
        ' would be returned.
        For Each MyTable In Tables
            If Equals(MyTable.GetType(), objtype) Then
                Return CType(MyTable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without any lookup, so the value reflects the Tables collection
    ''' only as of the last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _740_187() As _740_187DataTable
        Get
            Return dt740_187
        End Get
    End Property ' _740_187

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this runtime type, which is why the
    ''' cast holds. InitVars then points the clone's cached fields at the table and columns in its
    ''' own collections.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_187 = CType(MyBase.Clone, ds740_187)
        cln.InitVars()
        Return cln
    End Function ' Clone

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_187DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Cached columns, filled by InitVars through a lookup by name. Each field stays Nothing
        ''' when the table has no column of that name.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn

        Private dcDatVar As System.Data.DataColumn

        Private dcOraVar As System.Data.DataColumn

        Private dcFlagEdit As System.Data.DataColumn

        Private dcChiavePadre As System.Data.DataColumn

        Private dcChiaveCustom As System.Data.DataColumn

        Private dcCalcolo As System.Data.DataColumn

        Private dcPassaH As System.Data.DataColumn

        Private dcCodif As System.Data.DataColumn

        Private dcDesAt As System.Data.DataColumn

        Private dcRedImp As System.Data.DataColumn

        Private dcQuoAgev As System.Data.DataColumn

        Private dcPercTit As System.Data.DataColumn

        Private dcTotQuoImp As System.Data.DataColumn

        Private dcTotQuoDIT As System.Data.DataColumn

        Private dcTotQuoRit As System.Data.DataColumn

        Private dcTotQuoCre As System.Data.DataColumn

        Private dcTotDiCuiNoUti As System.Data.DataColumn

        ''' <summary>
        ''' The N1_ block here and the N2_, N3_ and N4_ blocks that follow each hold the same thirty
        ''' suffixes, from CodAna to DiCuiNoUti, in the same order. A suffix changed in one block
        ''' therefore has three counterparts among these fields and four in InitVars.
        ''' </summary>
        Private dcN1_CodAna As System.Data.DataColumn

        Private dcN1_DatVarAna As System.Data.DataColumn

        Private dcN1_OraVarAna As System.Data.DataColumn

        Private dcN1_DatVarCar As System.Data.DataColumn

        Private dcN1_OraVarCar As System.Data.DataColumn

        Private dcN1_CodFis As System.Data.DataColumn

        Private dcN1_Cognome As System.Data.DataColumn

        Private dcN1_Nome As System.Data.DataColumn

        Private dcN1_Telefono As System.Data.DataColumn

        Private dcN1_CodComN As System.Data.DataColumn

        Private dcN1_ComNas As System.Data.DataColumn

        Private dcN1_ProNas As System.Data.DataColumn

        Private dcN1_DatNas As System.Data.DataColumn

        Private dcN1_Sesso As System.Data.DataColumn

        Private dcN1_CodComR As System.Data.DataColumn

        Private dcN1_ComRes As System.Data.DataColumn

        Private dcN1_ProRes As System.Data.DataColumn

        Private dcN1_IndRes As System.Data.DataColumn

        Private dcN1_CapRes As System.Data.DataColumn

        Private dcN1_CodComD As System.Data.DataColumn

        Private dcN1_ComDom As System.Data.DataColumn

        Private dcN1_ProDom As System.Data.DataColumn

        Private dcN1_IndDom As System.Data.DataColumn

        Private dcN1_CapDom As System.Data.DataColumn

        Private dcN1_Quota As System.Data.DataColumn

        Private dcN1_QuoImp As System.Data.DataColumn

        Private dcN1_QuoDIT As System.Data.DataColumn

        Private dcN1_QuoRit As System.Data.DataColumn

        Private dcN1_QuoCre As System.Data.DataColumn

        Private dcN1_DiCuiNoUti As System.Data.DataColumn

        Private dcN2_CodAna As System.Data.DataColumn

        Private dcN2_DatVarAna As System.Data.DataColumn

        Private dcN2_OraVarAna As System.Data.DataColumn

        Private dcN2_DatVarCar As System.Data.DataColumn

        Private dcN2_OraVarCar As System.Data.DataColumn

        Private dcN2_CodFis As System.Data.DataColumn

        Private dcN2_Cognome As System.Data.DataColumn

        Private dcN2_Nome As System.Data.DataColumn

        Private dcN2_Telefono As System.Data.DataColumn

        Private dcN2_CodComN As System.Data.DataColumn

        Private dcN2_ComNas As System.Data.DataColumn

        Private dcN2_ProNas As System.Data.DataColumn

        Private dcN2_DatNas As System.Data.DataColumn

        Private dcN2_Sesso As System.Data.DataColumn

        Private dcN2_CodComR As System.Data.DataColumn

        Private dcN2_ComRes As System.Data.DataColumn

        Private dcN2_ProRes As System.Data.DataColumn

        Private dcN2_IndRes As System.Data.DataColumn

        Private dcN2_CapRes As System.Data.DataColumn

        Private dcN2_CodComD As System.Data.DataColumn

        Private dcN2_ComDom As System.Data.DataColumn

        Private dcN2_ProDom As System.Data.DataColumn

        Private dcN2_IndDom As System.Data.DataColumn

        Private dcN2_CapDom As System.Data.DataColumn

        Private dcN2_Quota As System.Data.DataColumn

        Private dcN2_QuoImp As System.Data.DataColumn

        Private dcN2_QuoDIT As System.Data.DataColumn

        Private dcN2_QuoRit As System.Data.DataColumn

        Private dcN2_QuoCre As System.Data.DataColumn

        Private dcN2_DiCuiNoUti As System.Data.DataColumn

        Private dcN3_CodAna As System.Data.DataColumn

        Private dcN3_DatVarAna As System.Data.DataColumn

        Private dcN3_OraVarAna As System.Data.DataColumn

        Private dcN3_DatVarCar As System.Data.DataColumn

        Private dcN3_OraVarCar As System.Data.DataColumn

        Private dcN3_CodFis As System.Data.DataColumn

        Private dcN3_Cognome As System.Data.DataColumn

        Private dcN3_Nome As System.Data.DataColumn

        Private dcN3_Telefono As System.Data.DataColumn

        Private dcN3_CodComN As System.Data.DataColumn

        Private dcN3_ComNas As System.Data.DataColumn

        Private dcN3_ProNas As System.Data.DataColumn

        Private dcN3_DatNas As System.Data.DataColumn

        Private dcN3_Sesso As System.Data.DataColumn

        Private dcN3_CodComR As System.Data.DataColumn

        Private dcN3_ComRes As System.Data.DataColumn

        Private dcN3_ProRes As System.Data.DataColumn

        Private dcN3_IndRes As System.Data.DataColumn

        Private dcN3_CapRes As System.Data.DataColumn

        Private dcN3_CodComD As System.Data.DataColumn

        Private dcN3_ComDom As System.Data.DataColumn

        Private dcN3_ProDom As System.Data.DataColumn

        Private dcN3_IndDom As System.Data.DataColumn

        Private dcN3_CapDom As System.Data.DataColumn

        Private dcN3_Quota As System.Data.DataColumn

        Private dcN3_QuoImp As System.Data.DataColumn

        Private dcN3_QuoDIT As System.Data.DataColumn

        Private dcN3_QuoRit As System.Data.DataColumn

        Private dcN3_QuoCre As System.Data.DataColumn

        Private dcN3_DiCuiNoUti As System.Data.DataColumn

        Private dcN4_CodAna As System.Data.DataColumn

        Private dcN4_DatVarAna As System.Data.DataColumn

        Private dcN4_OraVarAna As System.Data.DataColumn

        Private dcN4_DatVarCar As System.Data.DataColumn

        Private dcN4_OraVarCar As System.Data.DataColumn

        Private dcN4_CodFis As System.Data.DataColumn

        Private dcN4_Cognome As System.Data.DataColumn

        Private dcN4_Nome As System.Data.DataColumn

        Private dcN4_Telefono As System.Data.DataColumn

        Private dcN4_CodComN As System.Data.DataColumn

        Private dcN4_ComNas As System.Data.DataColumn

        Private dcN4_ProNas As System.Data.DataColumn

        Private dcN4_DatNas As System.Data.DataColumn

        Private dcN4_Sesso As System.Data.DataColumn

        Private dcN4_CodComR As System.Data.DataColumn

        Private dcN4_ComRes As System.Data.DataColumn

        Private dcN4_ProRes As System.Data.DataColumn

        Private dcN4_IndRes As System.Data.DataColumn

        Private dcN4_CapRes As System.Data.DataColumn

        Private dcN4_CodComD As System.Data.DataColumn

        Private dcN4_ComDom As System.Data.DataColumn

        Private dcN4_ProDom As System.Data.DataColumn

        Private dcN4_IndDom As System.Data.DataColumn

        Private dcN4_CapDom As System.Data.DataColumn

        Private dcN4_Quota As System.Data.DataColumn

        Private dcN4_QuoImp As System.Data.DataColumn

        Private dcN4_QuoDIT As System.Data.DataColumn

        Private dcN4_QuoRit As System.Data.DataColumn

        Private dcN4_QuoCre As System.Data.DataColumn

        Private dcN4_DiCuiNoUti As System.Data.DataColumn

        ''' <summary>
        ''' These four fields close the declarations and carry no N prefix.
        ''' </summary>
        Private dcForzaQuadro As System.Data.DataColumn

        Private dcSys_NumArc As System.Data.DataColumn

        Private dcSys_Identity As System.Data.DataColumn

        Private dcSys_NumDic As System.Data.DataColumn


        ''' <summary>
        ''' Builds the table with the fixed name "740_187", runs InitClass, then sets five
        ''' base-class properties. The constructor that takes a table assigns the same five
        ''' identical values, so the two blocks have to be changed together.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_187")

            InitClass()

            ' These assignments come after InitClass, so any value InitClass gives these
            ' properties is overwritten here.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub ' New

        ''' <summary>
        ''' Takes only the name of the given table. No columns or rows are copied and InitClass is
        ''' not run, so on the deserialization path the columns arrive through the dataset's Merge
        ''' and are bound afterwards by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub ' New

        ''' <summary>
        ''' Binds every cached column field by looking up its name in Columns. DataColumnCollection
        ''' returns Nothing for an unknown name, so a missing column leaves its field Nothing
        ''' instead of failing here. The dataset's InitVars calls this after deserialization and
        ''' Clone, when the column objects differ from those the fields held before.
        ''' </summary>
        Friend Sub InitVars()
            ' Each string must name a column in the table's schema. A name that matches nothing is
            ' not reported and only shows up later as a Nothing field.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcPassaH = MyBase.Columns("PassaH")
            dcCodif = MyBase.Columns("Codif")
            dcDesAt = MyBase.Columns("DesAt")
            dcRedImp = MyBase.Columns("RedImp")
            dcQuoAgev = MyBase.Columns("QuoAgev")
            dcPercTit = MyBase.Columns("PercTit")
            dcTotQuoImp = MyBase.Columns("TotQuoImp")
            dcTotQuoDIT = MyBase.Columns("TotQuoDIT")
            dcTotQuoRit = MyBase.Columns("TotQuoRit")
            dcTotQuoCre = MyBase.Columns("TotQuoCre")
            dcTotDiCuiNoUti = MyBase.Columns("TotDiCuiNoUti")
            ' Start of the four numbered blocks. Each block binds its thirty columns in the order
            ' the fields are declared.
            dcN1_CodAna = MyBase.Columns("N1_CodAna")
            dcN1_DatVarAna = MyBase.Columns("N1_DatVarAna")
            dcN1_OraVarAna = MyBase.Columns("N1_OraVarAna")
            dcN1_DatVarCar = MyBase.Columns("N1_DatVarCar")
            dcN1_OraVarCar = MyBase.Columns("N1_OraVarCar")
            dcN1_CodFis = MyBase.Columns("N1_CodFis")
            dcN1_Cognome = MyBase.Columns("N1_Cognome")
            dcN1_Nome = MyBase.Columns("N1_Nome")
            dcN1_Telefono = MyBase.Columns("N1_Telefono")
            dcN1_CodComN = MyBase.Columns("N1_CodComN")
            dcN1_ComNas = MyBase.Columns("N1_ComNas")
            dcN1_ProNas = MyBase.Columns("N1_ProNas")
            dcN1_DatNas = MyBase.Columns("N1_DatNas")
            dcN1_Sesso = MyBase.Columns("N1_Sesso")
            dcN1_CodComR = MyBase.Columns("N1_CodComR")
            dcN1_ComRes = MyBase.Columns("N1_ComRes")
            dcN1_ProRes = MyBase.Columns("N1_ProRes")
            dcN1_IndRes = MyBase.Columns("N1_IndRes")
            dcN1_CapRes = MyBase.Columns("N1_CapRes")
            dcN1_CodComD = MyBase.Columns("N1_CodComD")
            dcN1_ComDom = MyBase.Columns("N1_ComDom")
            dcN1_ProDom = MyBase.Columns("N1_ProDom")
            dcN1_IndDom = MyBase.Columns("N1_IndDom")
            dcN1_CapDom = MyBase.Columns("N1_CapDom")
            dcN1_Quota = MyBase.Columns("N1_Quota")
            dcN1_QuoImp = MyBase.Columns("N1_QuoImp")
            dcN1_QuoDIT = MyBase.Columns("N1_QuoDIT")
            dcN1_QuoRit = MyBase.Columns("N1_QuoRit")
            dcN1_QuoCre = MyBase.Columns("N1_QuoCre")
            dcN1_DiCuiNoUti = MyBase.Columns("N1_DiCuiNoUti")
            ' Second block, mirroring N1 with the N2_ prefix.
            dcN2_CodAna = MyBase.Columns("N2_CodAna")
            dcN2_DatVarAna = MyBase.Columns("N2_DatVarAna")
            dcN2_OraVarAna = MyBase.Columns("N2_OraVarAna")
            dcN2_DatVarCar = MyBase.Columns("N2_DatVarCar")
            dcN2_OraVarCar = MyBase.Columns("N2_OraVarCar")
            dcN2_CodFis = MyBase.Columns("N2_CodFis")
            dcN2_Cognome = MyBase.Columns("N2_Cognome")
            dcN2_Nome = MyBase.Columns("N2_Nome")
            dcN2_Telefono = MyBase.Columns("N2_Telefono")
            dcN2_CodComN = MyBase.Columns("N2_CodComN")
            dcN2_ComNas = MyBase.Columns("N2_ComNas")
            dcN2_ProNas = MyBase.Columns("N2_ProNas")
            dcN2_DatNas = MyBase.Columns("N2_DatNas")
            dcN2_Sesso = MyBase.Columns("N2_Sesso")
            dcN2_CodComR = MyBase.Columns("N2_CodComR")
            dcN2_ComRes = MyBase.Columns("N2_ComRes")
            dcN2_ProRes = MyBase.Columns("N2_ProRes")
            dcN2_IndRes = MyBase.Columns("N2_IndRes")
            dcN2_CapRes = MyBase.Columns("N2_CapRes")
            dcN2_CodComD = MyBase.Columns("N2_CodComD")
            dcN2_ComDom = MyBase.Columns("N2_ComDom")
            dcN2_ProDom = MyBase.Columns("N2_ProDom")
            dcN2_IndDom = MyBase.Columns("N2_IndDom")
            dcN2_CapDom = MyBase.Columns("N2_CapDom")
            dcN2_Quota = MyBase.Columns("N2_Quota")
            dcN2_QuoImp = MyBase.Columns("N2_QuoImp")
            dcN2_QuoDIT = MyBase.Columns("N2_QuoDIT")
            dcN2_QuoRit = MyBase.Columns("N2_QuoRit")
            dcN2_QuoCre = MyBase.Columns("N2_QuoCre")
            dcN2_DiCuiNoUti = MyBase.Columns("N2_DiCuiNoUti")
            ' Third block, mirroring N1 with the N3_ prefix.
            dcN3_CodAna = MyBase.Columns("N3_CodAna")
            dcN3_DatVarAna = MyBase.Columns("N3_DatVarAna")
            dcN3_OraVarAna = MyBase.Columns("N3_OraVarAna")
            dcN3_DatVarCar = MyBase.Columns("N3_DatVarCar")
            dcN3_OraVarCar = MyBase.Columns("N3_OraVarCar")
            dcN3_CodFis = MyBase.Columns("N3_CodFis")
            dcN3_Cognome = MyBase.Columns("N3_Cognome")
            dcN3_Nome = MyBase.Columns("N3_Nome")
            dcN3_Telefono = MyBase.Columns("N3_Telefono")
            dcN3_CodComN = MyBase.Columns("N3_CodComN")
            dcN3_ComNas = MyBase.Columns("N3_ComNas")
            dcN3_ProNas = MyBase.Columns("N3_ProNas")
            dcN3_DatNas = MyBase.Columns("N3_DatNas")
            dcN3_Sesso = MyBase.Columns("N3_Sesso")
            dcN3_CodComR = MyBase.Columns("N3_CodComR")
            dcN3_ComRes = MyBase.Columns("N3_ComRes")
            dcN3_ProRes = MyBase.Columns("N3_ProRes")
            dcN3_IndRes = MyBase.Columns("N3_IndRes")
            dcN3_CapRes = MyBase.Columns("N3_CapRes")
            dcN3_CodComD = MyBase.Columns("N3_CodComD")
            dcN3_ComDom = MyBase.Columns("N3_ComDom")
            dcN3_ProDom = MyBase.Columns("N3_ProDom")
            dcN3_IndDom = MyBase.Columns("N3_IndDom")
            dcN3_CapDom = MyBase.Columns("N3_CapDom")
            dcN3_Quota = MyBase.Columns("N3_Quota")
            dcN3_QuoImp = MyBase.Columns("N3_QuoImp")
            dcN3_QuoDIT = MyBase.Columns("N3_QuoDIT")
            dcN3_QuoRit = MyBase.Columns("N3_QuoRit")
            dcN3_QuoCre = MyBase.Columns("N3_QuoCre")
            dcN3_DiCuiNoUti = MyBase.Columns("N3_DiCuiNoUti")
            ' Fourth block, mirroring N1 with the N4_ prefix.
            dcN4_CodAna = MyBase.Columns("N4_CodAna")
            dcN4_DatVarAna = MyBase.Columns("N4_DatVarAna")
            dcN4_OraVarAna = MyBase.Columns("N4_OraVarAna")
            dcN4_DatVarCar = MyBase.Columns("N4_DatVarCar")
            dcN4_OraVarCar = MyBase.Columns("N4_OraVarCar")
            dcN4_CodFis = MyBase.Columns("N4_CodFis")
            dcN4_Cognome = MyBase.Columns("N4_Cognome")
            dcN4_Nome = MyBase.Columns("N4_Nome")
            dcN4_Telefono = MyBase.Columns("N4_Telefono")
            dcN4_CodComN = MyBase.Columns("N4_CodComN")
            dcN4_ComNas = MyBase.Columns("N4_ComNas")
            dcN4_ProNas = MyBase.Columns("N4_ProNas")
            dcN4_DatNas = MyBase.Columns("N4_DatNas")
            dcN4_Sesso = MyBase.Columns("N4_Sesso")
            dcN4_CodComR = MyBase.Columns("N4_CodComR")
            dcN4_ComRes = MyBase.Columns("N4_ComRes")
            dcN4_ProRes = MyBase.Columns("N4_ProRes")
            dcN4_IndRes = MyBase.Columns("N4_IndRes")
            dcN4_CapRes = MyBase.Columns("N4_CapRes")
            dcN4_CodComD = MyBase.Columns("N4_CodComD")
            dcN4_ComDom = MyBase.Columns("N4_ComDom")
            dcN4_ProDom = MyBase.Columns("N4_ProDom")
            dcN4_IndDom = MyBase.Columns("N4_IndDom")
            dcN4_CapDom = MyBase.Columns("N4_CapDom")
            dcN4_Quota = MyBase.Columns("N4_Quota")
            dcN4_QuoImp = MyBase.Columns("N4_QuoImp")
            dcN4_QuoDIT = MyBase.Columns("N4_QuoDIT")
            dcN4_QuoRit = MyBase.Columns("N4_QuoRit")
            dcN4_QuoCre = MyBase.Columns("N4_QuoCre")
            dcN4_DiCuiNoUti = MyBase.Columns("N4_DiCuiNoUti")
            ' The four unprefixed columns at the end of the field list are bound last. A schema
            ' without them leaves these four fields Nothing.
            dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub ' InitVars


    End Class ' _740_187

End Class ' ds740_187

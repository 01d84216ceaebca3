' Defines a typed in-memory dataset with one table named "740_114", made of fixed string and
' numeric columns, and a row class that exposes each column as a property. The dataset builds the
' table from scratch, or, when deserialized, from an XML schema stored in the serialization info.
' In both cases the cached table and column fields are then bound by name through the InitVars
' methods. The table creates its rows through NewRowFromBuilder, adds and removes them, and finds
' them by a five-part key, while each row property reads and writes through field helpers
' inherited from DataRowBase. InitVars must run after any step that replaces the table or its
' columns, such as deserialization or cloning, or the cached fields point to the wrong objects.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
''' <summary>
''' Typed dataset whose single table is created by InitClass or rebuilt from a serialized schema.
''' The Serializable attribute and the protected constructor taking SerializationInfo let it be
''' rebuilt after serialization.
''' </summary>
<System.Serializable(),
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_114
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the "740_114" table, set by InitClass or InitVars and returned by the
    ''' _740_114 property. It stays Nothing if a deserialized schema had no table of that name.
    ''' </summary>
    Private dt740_114 As _740_114DataTable

    ''' <summary>
    ''' Builds a dataset whose table, columns and unique constraint are already in place and which
    ''' holds no rows.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: rebuilds the schema from the XML string stored under
    ''' "XmlSchema", then lets the base class load the serialized data into it.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws a SerializationException when the info has no "XmlSchema" entry at all;
        ' an entry holding Nothing leads to the Else branch instead.
        Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' Without a stored schema the dataset falls back to the same layout a new instance gets.
        If Not XmlSchema Is Nothing Then
            ' The schema is read into a scratch DataSet first, so its tables, name and constraint
            ' setting can be checked before anything is added to this instance.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(XmlSchema)))
            ' Only a table named "740_114" becomes the typed table. It is created with just that
            ' name and no columns, because the Merge below supplies the columns from the schema.
            If Not ds.Tables("740_114") Is Nothing Then
                Tables.Add(New _740_114DataTable(ds.Tables("740_114")))
            End If

            ' The name and constraint enforcement come from the stored schema rather than from
            ' InitClass.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies into this dataset the columns, constraints
            ' and tables the schema declares but this instance lacks, so the empty typed table
            ' gets its columns here. Other tables in the schema are added as well.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow the Merge, because the typed table's column fields can only be
            ' bound once its columns exist.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs last on both branches, since the serialized rows can only be loaded once the tables
        ' they belong to exist.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up again by name and, if it is present, lets it rebind its own column
    ''' fields. Used after deserialization and after cloning.
    ''' </summary>
    Friend Sub InitVars()
        dt740_114 = CType(Tables.Item("740_114"), _740_114DataTable)
        If Not dt740_114 Is Nothing Then dt740_114.InitVars()
    End Sub

    ''' <summary>
    ''' Creates the typed table, whose constructor adds every column and the unique constraint, and
    ''' makes it the dataset's only table. With EnforceConstraints True, adding a row that repeats
    ''' all five key values throws instead of being accepted.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_114"
        EnforceConstraints = True
        dt740_114 = New _740_114DataTable()
        Tables.Add(dt740_114)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells designer serialization not to
    ''' persist the Tables and Relations collections.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first one whose runtime type equals objtype
    ''' exactly, or Nothing when none does. A base type does not match: GetType(_740_114DataTable)
    ''' finds the typed table, but GetType(DataTableBase) does not.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType().Equals(objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it reflects the last InitClass
    ''' or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_114() As _740_114DataTable
        Get
            Return dt740_114
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema but no rows. InitVars then points the clone's cached field
    ''' at the table in the clone's own collection, so the property on the clone returns the clone's
    ''' table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_114 = CType(MyBase.Clone, ds740_114)
        cln.InitVars()
        Return cln
    End Function

''' <summary>
''' Typed table for "740_114". Each column is kept in a private field so row properties reach it
''' without a name lookup, and enumerating the table yields its rows.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_114DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, filled by InitClass when the table is built from scratch and by
        ''' InitVars when the columns come from elsewhere. InitVars leaves a field Nothing when the
        ''' table has no column of that name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcN1_RendRiv As DataColumn
        Private dcN1_Utilizzo As DataColumn
        Private dcN1_Giorni As DataColumn
        Private dcN1_QuotaPos As DataColumn
        Private dcN1_CalcRid As DataColumn
        Private dcN1_RedEff As DataColumn
        Private dcN1_CasiPar As DataColumn
        Private dcN1_FabbPrec As DataColumn
        Private dcCodCom As DataColumn
        Private dcFiller01 As DataColumn
        Private dcN1_EseImu As DataColumn
        Private dcN1_Impon As DataColumn
        Private dcN1_CedoSecca21 As DataColumn
        Private dcN1_CedoSecca19 As DataColumn
        Private dcN1_AbPrinc As DataColumn
        Private dcN1_ImmNoLoc As DataColumn
        Private dcN1_AbPrincNoIMU As DataColumn
        Private dcN1_AltriDati As DataColumn
        Private dcN1_CedoSecca26 As DataColumn
        Private dcN1_CedoSecc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Used for a new dataset: adds all columns and the key first, then gives the base-class
        ''' properties the fixed values the other constructor also uses.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_114")
            InitClass()
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used during deserialization: takes only the given table's name and adds no columns, so
        ''' the column fields stay Nothing until the dataset merges the schema in and calls
        ''' InitVars. The base-class properties get the same values as in the parameterless
        ''' constructor, so tables built either way carry equal settings.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Rebinds every column field by column name; the Columns lookup returns Nothing for any
        ''' name the table lacks.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcN1_RendRiv = MyBase.Columns("N1_RendRiv")
            dcN1_Utilizzo = MyBase.Columns("N1_Utilizzo")
            dcN1_Giorni = MyBase.Columns("N1_Giorni")
            dcN1_QuotaPos = MyBase.Columns("N1_QuotaPos")
            dcN1_CalcRid = MyBase.Columns("N1_CalcRid")
            dcN1_RedEff = MyBase.Columns("N1_RedEff")
            dcN1_CasiPar = MyBase.Columns("N1_CasiPar")
            dcN1_FabbPrec = MyBase.Columns("N1_FabbPrec")
            dcCodCom = MyBase.Columns("CodCom")
            dcFiller01 = MyBase.Columns("Filler01")
            dcN1_EseImu = MyBase.Columns("N1_EseImu")
            dcN1_Impon = MyBase.Columns("N1_Impon")
            dcN1_CedoSecca21 = MyBase.Columns("N1_CedoSecca21")
            dcN1_CedoSecca19 = MyBase.Columns("N1_CedoSecca19")
            dcN1_AbPrinc = MyBase.Columns("N1_AbPrinc")
            dcN1_ImmNoLoc = MyBase.Columns("N1_ImmNoLoc")
            dcN1_AbPrincNoIMU = MyBase.Columns("N1_AbPrincNoIMU")
            dcN1_AltriDati = MyBase.Columns("N1_AltriDati")
            dcN1_CedoSecca26 = MyBase.Columns("N1_CedoSecca26")
            dcN1_CedoSecc = MyBase.Columns("N1_CedoSecc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Builds the columns in a fixed order, which is also their ordinal position in each row.
        ''' String columns get a MaxLength, and assigning a longer value throws an
        ''' ArgumentException: DatVar allows 6 characters, so "1234567" is rejected.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' ChiavePadre, ChiaveCustom and ChiaveMov carry a "PK" extended property. The unique
            ' constraint below also includes Sys_ProcessId and Sys_UserNumber, which carry no such
            ' mark.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' N1_ numeric columns are Int64, Int16 or Decimal, and each row property calls the
            ' matching GetField helper, so changing a type here means changing the property too.
            dcN1_RendRiv = New DataColumn("N1_RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_RendRiv)
            dcN1_Utilizzo = New DataColumn("N1_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_Utilizzo)
            dcN1_Giorni = New DataColumn("N1_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_Giorni)
            dcN1_QuotaPos = New DataColumn("N1_QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_QuotaPos)
            dcN1_CalcRid = New DataColumn("N1_CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_CalcRid)
            dcN1_RedEff = New DataColumn("N1_RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_RedEff)
            dcN1_CasiPar = New DataColumn("N1_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_CasiPar)
            dcN1_FabbPrec = New DataColumn("N1_FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcN1_FabbPrec.MaxLength = 1
            MyBase.Columns.Add(dcN1_FabbPrec)
            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            MyBase.Columns.Add(dcCodCom)
            dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller01.MaxLength = 1
            MyBase.Columns.Add(dcFiller01)
            dcN1_EseImu = New DataColumn("N1_EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_EseImu)
            dcN1_Impon = New DataColumn("N1_Impon", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_Impon)
            dcN1_CedoSecca21 = New DataColumn("N1_CedoSecca21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_CedoSecca21)
            dcN1_CedoSecca19 = New DataColumn("N1_CedoSecca19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_CedoSecca19)
            dcN1_AbPrinc = New DataColumn("N1_AbPrinc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_AbPrinc)
            dcN1_ImmNoLoc = New DataColumn("N1_ImmNoLoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_ImmNoLoc)
            dcN1_AbPrincNoIMU = New DataColumn("N1_AbPrincNoIMU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_AbPrincNoIMU)
            dcN1_AltriDati = New DataColumn("N1_AltriDati", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_AltriDati)
            dcN1_CedoSecca26 = New DataColumn("N1_CedoSecca26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_CedoSecca26)
            dcN1_CedoSecc = New DataColumn("N1_CedoSecc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_CedoSecc)
            ' Sys_Identity is filled automatically when a row is created: with seed 1 and step 1
            ' the first new row gets 1, the next gets 2, and so on. It is not part of the key, so
            ' it plays no part in uniqueness.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            ' The final True makes these five columns the primary key, which sets AllowDBNull
            ' False on them and lets Rows.Find in FindByKey work. Rows may share ChiavePadre,
            ' ChiaveCustom and ChiaveMov if Sys_ProcessId or Sys_UserNumber differ; a row
            ' repeating all five values makes the add throw a ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc740_114", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields, so after the columns are replaced they are
        ''' correct only once InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property N1_RendRivColumn() As DataColumn
            Get
                Return dcN1_RendRiv
            End Get
        End Property
        Public ReadOnly Property N1_UtilizzoColumn() As DataColumn
            Get
                Return dcN1_Utilizzo
            End Get
        End Property
        Public ReadOnly Property N1_GiorniColumn() As DataColumn
            Get
                Return dcN1_Giorni
            End Get
        End Property
        Public ReadOnly Property N1_QuotaPosColumn() As DataColumn
            Get
                Return dcN1_QuotaPos
            End Get
        End Property
        Public ReadOnly Property N1_CalcRidColumn() As DataColumn
            Get
                Return dcN1_CalcRid
            End Get
        End Property
        Public ReadOnly Property N1_RedEffColumn() As DataColumn
            Get
                Return dcN1_RedEff
            End Get
        End Property
        Public ReadOnly Property N1_CasiParColumn() As DataColumn
            Get
                Return dcN1_CasiPar
            End Get
        End Property
        Public ReadOnly Property N1_FabbPrecColumn() As DataColumn
            Get
                Return dcN1_FabbPrec
            End Get
        End Property
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property N1_EseImuColumn() As DataColumn
            Get
                Return dcN1_EseImu
            End Get
        End Property
        Public ReadOnly Property N1_ImponColumn() As DataColumn
            Get
                Return dcN1_Impon
            End Get
        End Property
        Public ReadOnly Property N1_CedoSecca21Column() As DataColumn
            Get
                Return dcN1_CedoSecca21
            End Get
        End Property
        Public ReadOnly Property N1_CedoSecca19Column() As DataColumn
            Get
                Return dcN1_CedoSecca19
            End Get
        End Property
        Public ReadOnly Property N1_AbPrincColumn() As DataColumn
            Get
                Return dcN1_AbPrinc
            End Get
        End Property
        Public ReadOnly Property N1_ImmNoLocColumn() As DataColumn
            Get
                Return dcN1_ImmNoLoc
            End Get
        End Property
        Public ReadOnly Property N1_AbPrincNoIMUColumn() As DataColumn
            Get
                Return dcN1_AbPrincNoIMU
            End Get
        End Property
        Public ReadOnly Property N1_AltriDatiColumn() As DataColumn
            Get
                Return dcN1_AltriDati
            End Get
        End Property
        Public ReadOnly Property N1_CedoSecca26Column() As DataColumn
            Get
                Return dcN1_CedoSecca26
            End Get
        End Property
        Public ReadOnly Property N1_CedoSeccColumn() As DataColumn
            Get
                Return dcN1_CedoSecc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every row held in the collection, including rows marked Deleted but not yet
        ''' removed.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based row access; an index outside 0 to Count minus 1 throws. The cast holds
        ''' because NewRowFromBuilder builds rows as _740_114Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_114Row
            Get
                Return CType(Rows(index), _740_114Row)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the dataset's Clone: the base copies the columns, and InitVars makes the
        ''' column fields refer to the clone's own columns rather than to the original's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_114DataTable = CType(MyBase.Clone, _740_114DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row holding column defaults and a fresh Sys_Identity; the row is not
        ''' in the table until Add_740_114Row is called.
        ''' </summary>
        Public Function New_740_114Row() As _740_114Row
            Return CType(NewRow, _740_114Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright rather than leaving it marked Deleted, so later code
        ''' scanning for deleted rows will not see it.
        ''' </summary>
        Public Sub Remove_740_114Row(ByVal row As _740_114Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key, so a row repeating an existing five-part key, or with a
        ''' null key column, makes the call throw and is not added.
        ''' </summary>
        Public Sub Add_740_114Row(ByVal row As _740_114Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table; items come typed as Object and are _740_114Row
        ''' instances.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator _
         Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by NewRow and whenever the table materializes rows, so rows created through the
        ''' table are _740_114Row. GetRowType below must name the same class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_114Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_114Row)
        End Function

        ''' <summary>
        ''' Finds a row by the full primary key. The arguments follow the constraint's column order,
        ''' and Nothing is returned when no row matches. For example, FindByKey("A", "B", "C", 1, 2)
        ''' finds only the row whose five key columns hold exactly those values.
        ''' </summary>
        Public Function FindByKey( _
            ByVal ChiavePadre As System.String, _
            ByVal ChiaveCustom As System.String, _
            ByVal ChiaveMov As System.String, _
            ByVal Sys_ProcessId As System.Int32, _
            ByVal Sys_UserNumber As System.Int32) As _740_114Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),  _
                _740_114Row)
        End Function

    End Class

''' <summary>
''' Typed row with one property per column. Getters and setters go through helpers inherited from
''' DataRowBase and pass the column name along with the value.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_114Row
        Inherits DataRowBase

        Private dt740_114 As _740_114DataTable

        ''' <summary>
        ''' Caches the owning table as the typed class so properties can reach its column fields
        ''' without casting on each access.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_114 = CType(Me.Table, _740_114DataTable)
        End Sub

        ''' <summary>
        ''' Each getter reads the current value with Me(col), which throws for a row marked Deleted,
        ''' and hands it to a GetField helper with the column name. Each setter passes the current
        ''' value, the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Dim col As DataColumn = dt740_114.FLAGColumn
                Return MyBase.GetFieldString(Me(col), dt740_114.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.FLAGColumn
                Me.SetField(Me(col), Value, dt740_114.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Dim col As DataColumn = dt740_114.DatVarColumn
                Return MyBase.GetFieldString(Me(col), dt740_114.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.DatVarColumn
                Me.SetField(Me(col), Value, dt740_114.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Dim col As DataColumn = dt740_114.OraVarColumn
                Return MyBase.GetFieldString(Me(col), dt740_114.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.OraVarColumn
                Me.SetField(Me(col), Value, dt740_114.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Dim col As DataColumn = dt740_114.FlagEditColumn
                Return MyBase.GetFieldString(Me(col), dt740_114.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.FlagEditColumn
                Me.SetField(Me(col), Value, dt740_114.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As System.String
            Get
                Dim col As DataColumn = dt740_114.ChiavePadreColumn
                Return MyBase.GetFieldString(Me(col), dt740_114.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.ChiavePadreColumn
                Me.SetField(Me(col), Value, dt740_114.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Dim col As DataColumn = dt740_114.ChiaveCustomColumn
                Return MyBase.GetFieldString(Me(col), dt740_114.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.ChiaveCustomColumn
                Me.SetField(Me(col), Value, dt740_114.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Dim col As DataColumn = dt740_114.ChiaveMovColumn
                Return MyBase.GetFieldString(Me(col), dt740_114.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.ChiaveMovColumn
                Me.SetField(Me(col), Value, dt740_114.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numeric getters without an argument pass False as the helper's last flag; the overload
        ''' below passes the caller's bolNegative instead.
        ''' </summary>
        Public Property N1_RendRiv() As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_RendRivColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_RendRivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_114.N1_RendRivColumn
                Me.SetField(Me(col), Value, dt740_114.N1_RendRivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only variant that lets the caller choose the bolNegative value handed to
        ''' GetFieldlong. It has no setter, so writes use the property without an argument.
        ''' </summary>
        Public ReadOnly Property N1_RendRiv(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_RendRivColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_RendRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 columns use GetFieldShort, which takes no bolNegative flag, so they have no
        ''' overload with an argument.
        ''' </summary>
        Public Property N1_Utilizzo() As System.Int16
            Get
                Dim col As DataColumn = dt740_114.N1_UtilizzoColumn
                Return MyBase.GetFieldShort(Me(col), dt740_114.N1_UtilizzoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Dim col As DataColumn = dt740_114.N1_UtilizzoColumn
                Me.SetField(Me(col), Value, dt740_114.N1_UtilizzoColumn.ColumnName)
            End Set
        End Property
        Public Property N1_Giorni() As System.Int16
            Get
                Dim col As DataColumn = dt740_114.N1_GiorniColumn
                Return MyBase.GetFieldShort(Me(col), dt740_114.N1_GiorniColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Dim col As DataColumn = dt740_114.N1_GiorniColumn
                Me.SetField(Me(col), Value, dt740_114.N1_GiorniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal column read through GetFieldDec, with the same two-overload pattern as the Int64
        ''' columns.
        ''' </summary>
        Public Property N1_QuotaPos() As System.Decimal
            Get
                Dim col As DataColumn = dt740_114.N1_QuotaPosColumn
                Return MyBase.GetFieldDec(Me(col), dt740_114.N1_QuotaPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Dim col As DataColumn = dt740_114.N1_QuotaPosColumn
                Me.SetField(Me(col), Value, dt740_114.N1_QuotaPosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_QuotaPos(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Dim col As DataColumn = dt740_114.N1_QuotaPosColumn
                Return MyBase.GetFieldDec(Me(col), dt740_114.N1_QuotaPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_CalcRid() As System.Int16
            Get
                Dim col As DataColumn = dt740_114.N1_CalcRidColumn
                Return MyBase.GetFieldShort(Me(col), dt740_114.N1_CalcRidColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Dim col As DataColumn = dt740_114.N1_CalcRidColumn
                Me.SetField(Me(col), Value, dt740_114.N1_CalcRidColumn.ColumnName)
            End Set
        End Property

        Public Property N1_RedEff() As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_RedEffColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_RedEffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_114.N1_RedEffColumn
                Me.SetField(Me(col), Value, dt740_114.N1_RedEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_RedEff(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_RedEffColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_CasiPar() As System.Int16
            Get
                Dim col As DataColumn = dt740_114.N1_CasiParColumn
                Return MyBase.GetFieldShort(Me(col), dt740_114.N1_CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Dim col As DataColumn = dt740_114.N1_CasiParColumn
                Me.SetField(Me(col), Value, dt740_114.N1_CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property N1_FabbPrec() As System.String
            Get
                Dim col As DataColumn = dt740_114.N1_FabbPrecColumn
                Return MyBase.GetFieldString(Me(col), dt740_114.N1_FabbPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.N1_FabbPrecColumn
                Me.SetField(Me(col), Value, dt740_114.N1_FabbPrecColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As System.String
            Get
                Dim col As DataColumn = dt740_114.CodComColumn
                Return MyBase.GetFieldString(Me(col), dt740_114.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.CodComColumn
                Me.SetField(Me(col), Value, dt740_114.CodComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler01 is a one-character string column, read and written like FLAG.
        ''' </summary>
        Public Property Filler01() As System.String
            Get
                Dim col As DataColumn = dt740_114.Filler01Column
                Return MyBase.GetFieldString(Me(col), dt740_114.Filler01Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim col As DataColumn = dt740_114.Filler01Column
                Me.SetField(Me(col), Value, dt740_114.Filler01Column.ColumnName)
            End Set
        End Property

        Public Property N1_EseImu() As System.Int16
            Get
                Dim col As DataColumn = dt740_114.N1_EseImuColumn
                Return MyBase.GetFieldShort(Me(col), dt740_114.N1_EseImuColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Dim col As DataColumn = dt740_114.N1_EseImuColumn
                Me.SetField(Me(col), Value, dt740_114.N1_EseImuColumn.ColumnName)
            End Set
        End Property


        Public Property N1_Impon() As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_ImponColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_ImponColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_114.N1_ImponColumn
                Me.SetField(Me(col), Value, dt740_114.N1_ImponColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_Impon(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_ImponColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_ImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_CedoSecca21() As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_CedoSecca21Column
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_CedoSecca21Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_114.N1_CedoSecca21Column
                Me.SetField(Me(col), Value, dt740_114.N1_CedoSecca21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_CedoSecca21(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_CedoSecca21Column
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_CedoSecca21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N1_CedoSecca19() As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_CedoSecca19Column
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_CedoSecca19Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_114.N1_CedoSecca19Column
                Me.SetField(Me(col), Value, dt740_114.N1_CedoSecca19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_CedoSecca19(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_CedoSecca19Column
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_CedoSecca19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_AbPrinc() As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_AbPrincColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_AbPrincColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_114.N1_AbPrincColumn
                Me.SetField(Me(col), Value, dt740_114.N1_AbPrincColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_AbPrinc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_AbPrincColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_AbPrincColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_ImmNoLoc() As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_ImmNoLocColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_ImmNoLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_114.N1_ImmNoLocColumn
                Me.SetField(Me(col), Value, dt740_114.N1_ImmNoLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_ImmNoLoc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_ImmNoLocColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_ImmNoLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_AbPrincNoIMU() As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_AbPrincNoIMUColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_AbPrincNoIMUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_114.N1_AbPrincNoIMUColumn
                Me.SetField(Me(col), Value, dt740_114.N1_AbPrincNoIMUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_AbPrincNoIMU(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_AbPrincNoIMUColumn
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_AbPrincNoIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_AltriDati() As System.Int16
            Get
                Dim col As DataColumn = dt740_114.N1_AltriDatiColumn
                Return MyBase.GetFieldShort(Me(col), dt740_114.N1_AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Dim col As DataColumn = dt740_114.N1_AltriDatiColumn
                Me.SetField(Me(col), Value, dt740_114.N1_AltriDatiColumn.ColumnName)
            End Set
        End Property


        Public Property N1_CedoSecca26() As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_CedoSecca26Column
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_CedoSecca26Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim col As DataColumn = dt740_114.N1_CedoSecca26Column
                Me.SetField(Me(col), Value, dt740_114.N1_CedoSecca26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_CedoSecca26(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim col As DataColumn = dt740_114.N1_CedoSecca26Column
                Return MyBase.GetFieldlong(Me(col), dt740_114.N1_CedoSecca26Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N1_CedoSecc is Int16 while the N1_CedoSecca columns are Int64, so it uses GetFieldShort
        ''' and has no bolNegative overload.
        ''' </summary>
        Public Property N1_CedoSecc() As System.Int16
            Get
                Dim col As DataColumn = dt740_114.N1_CedoSeccColumn
                Return MyBase.GetFieldShort(Me(col), dt740_114.N1_CedoSeccColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Dim col As DataColumn = dt740_114.N1_CedoSeccColumn
                Me.SetField(Me(col), Value, dt740_114.N1_CedoSeccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing Sys_Identity replaces the value the auto-increment assigned when the row was
        ''' created.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Dim col As DataColumn = dt740_114.Sys_IdentityColumn
                Return MyBase.GetFieldInt(Me(col), dt740_114.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Dim col As DataColumn = dt740_114.Sys_IdentityColumn
                Me.SetField(Me(col), Value, dt740_114.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber belong to the primary key, so they must be set before
        ''' the row is added. Changing them on an added row is checked against the unique constraint
        ''' and throws if it creates a duplicate key.
        ''' </summary>
        Public Property Sys_ProcessId() As System.Int32
            Get
                Dim col As DataColumn = dt740_114.Sys_ProcessIdColumn
                Return MyBase.GetFieldInt(Me(col), dt740_114.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Dim col As DataColumn = dt740_114.Sys_ProcessIdColumn
                Me.SetField(Me(col), Value, dt740_114.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As System.Int32
            Get
                Dim col As DataColumn = dt740_114.Sys_UserNumberColumn
                Return MyBase.GetFieldInt(Me(col), dt740_114.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Dim col As DataColumn = dt740_114.Sys_UserNumberColumn
                Me.SetField(Me(col), Value, dt740_114.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

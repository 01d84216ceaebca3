' Defines a typed ADO.NET DataSet with a single table, 740_043, whose columns are strings, 16-,
' 32- and 64-bit integers and one decimal. A nested typed table class builds those columns, and a
' nested typed row class exposes each cell as a property. The dataset creates the table from its
' fixed column list, or, when deserialized, from the XML schema stored in the serialization info;
' in both cases it keeps a cached reference to the table. The table caches its columns in fields,
' which InitVars must rebind whenever the columns come from a schema merge or a clone rather than
' from the table's own InitClass. Rows read and write cells through helper methods of the shared
' row base class, and two Int16 properties accept only a fixed set of values.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.IO
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
''' <summary>
''' Serializable with its own deserialization constructor, so binary serialization carries both the
''' schema and the rows. DebuggerStepThrough makes the debugger step over this class's code rather
''' than into it.
''' </summary>
<Serializable(), _
    System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_043
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region ".     Dichiarazione Tabelle"
    ''' <summary>
    ''' Cached reference to the one table, set by InitClass or InitVars. After deserializing a
    ''' schema that has no table named 740_043 it is Nothing, and so is the _740_043 property.
    ''' </summary>
    Private dt740_043 As _740_043DataTable
#End Region

#Region ".     Costruttore di base"
    ''' <summary>
    ''' Builds an empty dataset from the fixed schema: InitClass names the dataset, turns on
    ''' constraint checking and adds a new typed table with all its columns and its key.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub
#End Region

#Region ".     Vars per deserializzazione DataSet"
    ''' <summary>
    ''' Deserialization path. The stored XML schema is first read into a throwaway DataSet, so this
    ''' dataset takes its name, constraint setting and columns from what was serialized rather than
    ''' from InitClass. Rows are restored at the end by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' A stored Nothing stays Nothing through CStr and selects the InitClass branch below.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The typed table is added empty before the merge; its table-copy constructor creates
            ' no columns. Merge then finds a table named 740_043 already present and adds the
            ' schema's columns to this typed instance. Without this step Merge would create a
            ' plain DataTable, which InitVars could not cast to _740_043DataTable.
            If ds.Tables("740_043") IsNot Nothing Then
                Tables.Add(New _740_043DataTable(ds.Tables("740_043")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies in every table, column and constraint of the parsed
            ' schema that is not here yet. The parsed DataSet holds schema only, so there are no
            ' rows for preserveChanges False to act on.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Must follow the merge, because only now do the table's columns exist for the cached
            ' table and column fields to point at.
            Me.InitVars()
        Else
            ' No schema was stored, so the built-in table and columns are used instead.
            Me.InitClass()
        End If
        ' Runs on both branches and loads the serialized rows into the tables just prepared, so
        ' the tables and their columns must already exist at this point.
        Me.GetSerializationData(info, context)
    End Sub
#End Region

#Region ".     InitVars e InitClass"
    ''' <summary>
    ''' Re-reads the cached table by its name 740_043 and has the table rebind its column fields. A
    ''' missing table leaves the field Nothing and skips the column rebinding. Called after the
    ''' deserialization merge and after Clone.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt740_043 = CType(MyBase.Tables("740_043"), _740_043DataTable)
        If dt740_043 IsNot Nothing Then dt740_043.InitVars()
    End Sub

    ''' <summary>
    ''' Used by the parameterless constructor and the no-schema deserialization branch. It creates
    ''' the columns directly, so no InitVars call is needed afterwards. EnforceConstraints True
    ''' makes the table's unique key and not-null rules be checked as rows are added or changed.
    ''' </summary>
    Private Overloads Sub InitClass()
        DataSetName = "ds740_043"
        EnforceConstraints = True
        dt740_043 = New _740_043DataTable()
        Tables.Add(dt740_043)
    End Sub
#End Region

#Region ".     Metodi di Serializzazione"
    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations stops the designer serializer from
    ''' writing out the Tables and Relations collections, since the constructors build the table
    ''' themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region ".     Metodo GetTabellaByType"
    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type is exactly
    ''' objtype, cast to DataTableBase; returns Nothing when none matches. Only an exact type
    ''' counts, so a base class of a table's type never matches. With only the typed table present,
    ''' GetType(_740_043DataTable) returns it and any other type gives Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region ".     Proprieta'  Tabelle"
    ''' <summary>
    ''' Typed access to the cached table. It is Nothing when a deserialized schema had no 740_043
    ''' table.
    ''' </summary>
    Public ReadOnly Property _740_043() As _740_043DataTable
        Get
            Return dt740_043
        End Get
    End Property
#End Region

#Region ".     Ambiente"
    ''' <summary>
    ''' The base clone copies the schema, but no rows, into a new ds740_043. InitVars then points
    ''' the copy's cached table and column fields at the copy's own objects, so its _740_043
    ''' property and column properties refer to objects inside the copy.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim copy As ds740_043 = DirectCast(MyBase.Clone(), ds740_043)
        copy.InitVars()
        Return copy
    End Function
#End Region

    ''' <summary>
    ''' Typed table for 740_043: a fixed column set with one field per column, a five-column primary
    ''' key, typed row creation and lookup, and For Each over its rows. The column fields are filled
    ''' either by InitClass, which creates the columns, or by InitVars, which looks up columns
    ''' created elsewhere by name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_043DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region ".     Colonne della tabella 740_043"
        ''' <summary>
        ''' One cached DataColumn per table column, which the row properties use to reach their
        ''' cells. Each field stays Nothing until InitClass or InitVars assigns it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_CE As DataColumn
        Private dcCodEst As DataColumn
        Private dcAnno As DataColumn
        Private dcReddEst As DataColumn
        Private dcImpEstMan As DataColumn
        Private dcAliq As DataColumn
        Private dcImpIta As DataColumn
        Private dcImpEst As DataColumn
        Private dcReddcompl As DataColumn
        Private dcImpLorda As DataColumn
        Private dcImpNetta As DataColumn
        Private dcCredUti As DataColumn
        Private dcCredDiCui As DataColumn
        Private dcQuoLorda As DataColumn
        Private dcEntroLim As DataColumn
        Private dcCreImpGiaUti As DataColumn
        Private dcDifferenza As DataColumn
        Private dcImpEstDiCui As DataColumn
        Private dcDenom As DataColumn
        Private dcCodIdEst As DataColumn
        Private dcReddcompl_Acc As DataColumn
        Private dcImpLorda_Acc As DataColumn
        Private dcImpNetta_Acc As DataColumn
        Private dcQuoLorda_Acc As DataColumn
        Private dcEntroLim_Acc As DataColumn
        Private dcCreImpGiaUti_Acc As DataColumn
        Private dcDifferenza_Acc As DataColumn
        Private dcCredIndir As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region ".     Metodi"
        ''' <summary>
        ''' Used by the dataset's InitClass: names the table, creates all columns and the key, then
        ''' sets the base-class settings. The same five settings are repeated in the other
        ''' constructor, so a change must be made in both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_043")
            InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when deserializing. Only the name of the given table is taken and no columns are
        ''' created here; they arrive when the dataset merges the stored schema, and InitVars must
        ''' bind the column fields afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Looks up each column by name. DataColumnCollection returns Nothing for an absent name,
        ''' so a column missing from a deserialized schema leaves its field Nothing, and any row
        ''' property using it fails when called. These names must match the ones given in InitClass
        ''' exactly.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_CE = MyBase.Columns("Calc_CE")
            dcCodEst = MyBase.Columns("CodEst")
            dcAnno = MyBase.Columns("Anno")
            dcReddEst = MyBase.Columns("ReddEst")
            dcImpEstMan = MyBase.Columns("ImpEstMan")
            dcAliq = MyBase.Columns("Aliq")
            dcImpIta = MyBase.Columns("ImpIta")
            dcImpEst = MyBase.Columns("ImpEst")
            dcReddcompl = MyBase.Columns("Reddcompl")
            dcImpLorda = MyBase.Columns("ImpLorda")
            dcImpNetta = MyBase.Columns("ImpNetta")
            dcCredUti = MyBase.Columns("CredUti")
            dcCredDiCui = MyBase.Columns("CredDiCui")
            dcQuoLorda = MyBase.Columns("QuoLorda")
            dcEntroLim = MyBase.Columns("EntroLim")
            dcCreImpGiaUti = MyBase.Columns("CreImpGiaUti")
            dcDifferenza = MyBase.Columns("Differenza")
            dcImpEstDiCui = MyBase.Columns("ImpEstDiCui")
            dcDenom = MyBase.Columns("Denom")
            dcCodIdEst = MyBase.Columns("CodIdEst")
            dcReddcompl_Acc = MyBase.Columns("Reddcompl_Acc")
            dcImpLorda_Acc = MyBase.Columns("ImpLorda_Acc")
            dcImpNetta_Acc = MyBase.Columns("ImpNetta_Acc")
            dcQuoLorda_Acc = MyBase.Columns("QuoLorda_Acc")
            dcEntroLim_Acc = MyBase.Columns("EntroLim_Acc")
            dcCreImpGiaUti_Acc = MyBase.Columns("CreImpGiaUti_Acc")
            dcDifferenza_Acc = MyBase.Columns("Differenza_Acc")
            dcCredIndir = MyBase.Columns("CredIndir")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the 38 columns in a fixed order, each element-mapped with no expression, then
        ''' adds the unique key. Column order here sets the column ordinals.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataColumn enforces MaxLength when a value is stored: assigning a two-character
            ' string to FLAG throws rather than truncating. The string limits below are 1, 3, 4,
            ' 6, 20 or 60 characters depending on the column.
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
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is column metadata only and enforces nothing by itself. It
            ' marks three of the five columns of the unique key built at the end of this method;
            ' Sys_NumArc and Sys_Identity do not carry it.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Int16 column that itself allows any Int16 value or null; only the Calc_CE row
            ' property limits writes to 0 or 1.
            dcCalc_CE = New DataColumn("Calc_CE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_CE)
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            MyBase.Columns.Add(dcCodEst)
            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            MyBase.Columns.Add(dcAnno)
            ' The Int64 columns from here on have no default value, so a new row holds DBNull in
            ' them until they are set.
            dcReddEst = New DataColumn("ReddEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddEst)
            dcImpEstMan = New DataColumn("ImpEstMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpEstMan)
            ' The only Decimal column; its row property reads through GetFieldDec rather than
            ' GetFieldlong.
            dcAliq = New DataColumn("Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliq)
            dcImpIta = New DataColumn("ImpIta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpIta)
            dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpEst)
            dcReddcompl = New DataColumn("Reddcompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddcompl)
            dcImpLorda = New DataColumn("ImpLorda", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpLorda)
            dcImpNetta = New DataColumn("ImpNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpNetta)
            dcCredUti = New DataColumn("CredUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredUti)
            dcCredDiCui = New DataColumn("CredDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredDiCui)
            dcQuoLorda = New DataColumn("QuoLorda", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoLorda)
            dcEntroLim = New DataColumn("EntroLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEntroLim)
            dcCreImpGiaUti = New DataColumn("CreImpGiaUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreImpGiaUti)
            dcDifferenza = New DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDifferenza)
            dcImpEstDiCui = New DataColumn("ImpEstDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpEstDiCui)
            dcDenom = New DataColumn("Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenom.MaxLength = 60
            MyBase.Columns.Add(dcDenom)
            dcCodIdEst = New DataColumn("CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodIdEst.MaxLength = 20
            MyBase.Columns.Add(dcCodIdEst)
            dcReddcompl_Acc = New DataColumn("Reddcompl_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddcompl_Acc)
            dcImpLorda_Acc = New DataColumn("ImpLorda_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpLorda_Acc)
            dcImpNetta_Acc = New DataColumn("ImpNetta_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpNetta_Acc)
            dcQuoLorda_Acc = New DataColumn("QuoLorda_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuoLorda_Acc)
            dcEntroLim_Acc = New DataColumn("EntroLim_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEntroLim_Acc)
            dcCreImpGiaUti_Acc = New DataColumn("CreImpGiaUti_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreImpGiaUti_Acc)
            dcDifferenza_Acc = New DataColumn("Differenza_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDifferenza_Acc)
            ' Int16 like Calc_CE; its row property allows 0, 1 or 2.
            dcCredIndir = New DataColumn("CredIndir", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredIndir)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity numbers rows itself with seed 1 and step 1, so a fresh table gives its
            ' first three new rows 1, 2 and 3. Null is refused, so an explicit DBNull assignment
            ' fails.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic refuses null and has neither a default nor auto-increment. A caller must
            ' set it on each new row before Add_740_043Row, or the add throws while constraints
            ' are enforced.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The unique constraint Uqc740_043 covers ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, Sys_NumArc and Sys_Identity and is flagged as primary key, so it
            ' becomes the table's primary key. Two rows may share any four of these values but not
            ' all five. FindByKey expects its values in this column order.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_043", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns its cached field, so it is Nothing until InitClass or
        ''' InitVars has run. After Clone or deserialization it reflects whatever InitVars found by
        ''' name.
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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_CEColumn() As DataColumn
            Get
                Return dcCalc_CE
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Public ReadOnly Property ReddEstColumn() As DataColumn
            Get
                Return dcReddEst
            End Get
        End Property

        Public ReadOnly Property ImpEstManColumn() As DataColumn
            Get
                Return dcImpEstMan
            End Get
        End Property

        Public ReadOnly Property AliqColumn() As DataColumn
            Get
                Return dcAliq
            End Get
        End Property

        Public ReadOnly Property ImpItaColumn() As DataColumn
            Get
                Return dcImpIta
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return dcImpEst
            End Get
        End Property

        Public ReadOnly Property ReddcomplColumn() As DataColumn
            Get
                Return dcReddcompl
            End Get
        End Property

        Public ReadOnly Property ImpLordaColumn() As DataColumn
            Get
                Return dcImpLorda
            End Get
        End Property

        Public ReadOnly Property ImpNettaColumn() As DataColumn
            Get
                Return dcImpNetta
            End Get
        End Property

        Public ReadOnly Property CredUtiColumn() As DataColumn
            Get
                Return dcCredUti
            End Get
        End Property

        Public ReadOnly Property CredDiCuiColumn() As DataColumn
            Get
                Return dcCredDiCui
            End Get
        End Property

        Public ReadOnly Property QuoLordaColumn() As DataColumn
            Get
                Return dcQuoLorda
            End Get
        End Property

        Public ReadOnly Property EntroLimColumn() As DataColumn
            Get
                Return dcEntroLim
            End Get
        End Property

        Public ReadOnly Property CreImpGiaUtiColumn() As DataColumn
            Get
                Return dcCreImpGiaUti
            End Get
        End Property

        Public ReadOnly Property DifferenzaColumn() As DataColumn
            Get
                Return dcDifferenza
            End Get
        End Property

        Public ReadOnly Property ImpEstDiCuiColumn() As DataColumn
            Get
                Return dcImpEstDiCui
            End Get
        End Property

        Public ReadOnly Property DenomColumn() As DataColumn
            Get
                Return dcDenom
            End Get
        End Property

        Public ReadOnly Property CodIdEstColumn() As DataColumn
            Get
                Return dcCodIdEst
            End Get
        End Property

        Public ReadOnly Property Reddcompl_AccColumn() As DataColumn
            Get
                Return dcReddcompl_Acc
            End Get
        End Property

        Public ReadOnly Property ImpLorda_AccColumn() As DataColumn
            Get
                Return dcImpLorda_Acc
            End Get
        End Property

        Public ReadOnly Property ImpNetta_AccColumn() As DataColumn
            Get
                Return dcImpNetta_Acc
            End Get
        End Property

        Public ReadOnly Property QuoLorda_AccColumn() As DataColumn
            Get
                Return dcQuoLorda_Acc
            End Get
        End Property

        Public ReadOnly Property EntroLim_AccColumn() As DataColumn
            Get
                Return dcEntroLim_Acc
            End Get
        End Property

        Public ReadOnly Property CreImpGiaUti_AccColumn() As DataColumn
            Get
                Return dcCreImpGiaUti_Acc
            End Get
        End Property

        Public ReadOnly Property Differenza_AccColumn() As DataColumn
            Get
                Return dcDifferenza_Acc
            End Get
        End Property

        Public ReadOnly Property CredIndirColumn() As DataColumn
            Get
                Return dcCredIndir
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not been
        ''' accepted yet.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to the typed row; an index outside 0 to Count - 1 throws from the
        ''' row collection. The cast holds because NewRowFromBuilder creates only _740_043Row
        ''' instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_043Row
            Get
                Return CType(Rows(index), _740_043Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone gives an empty copy with the same columns and constraints. InitVars
        ''' rebinds the copy's column fields so its rows read the copy's columns rather than this
        ''' table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_043DataTable = CType(MyBase.Clone, _740_043DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Creates a detached typed row through NewRow, which calls NewRowFromBuilder below. The
        ''' row is not part of the table until it is passed to Add_740_043Row.
        ''' </summary>
        Public Function New_740_043Row() As _740_043Row
            Return CType(Me.NewRow, _740_043Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so the
        ''' table keeps no deleted row for change tracking to report.
        ''' </summary>
        Public Sub Remove_740_043Row(ByVal row As _740_043Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the five-column key and the non-null Sys_Identity and Sys_NumDic columns.
        ''' A duplicate key or a missing Sys_NumDic throws, and the row stays detached.
        ''' </summary>
        Public Sub Add_740_043Row(ByVal row As _740_043Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run directly over the table. Items come back as Object and need a cast to
        ''' _740_043Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for each row it creates, including through NewRow and when loading
        ''' rows, which is what makes every row a _740_043Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_043Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which element type to use when it builds row arrays, such as the result
        ''' of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_043Row)
        End Function

        ''' <summary>
        ''' Looks up a row by the primary key built in InitClass, with values given in constraint
        ''' order from ChiavePadreDic to Sys_Identity. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_043Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_043Row)
        End Function
#End Region
    End Class

    ''' <summary>
    ''' Typed row for 740_043. Each property reaches one cell through its table's cached column and
    ''' hands the cell's current value and the column name to a helper of the row base class.
    ''' Numeric columns also get a read-only overload taking bolNegative, which is passed through to
    ''' that helper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_043Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, cached at construction. Every property reaches its column through this
        ''' field, so the table's column fields must already be bound.
        ''' </summary>
        Private dt740_043 As _740_043DataTable

        ''' <summary>
        ''' The builder comes from the table's NewRowFromBuilder, so Me.Table is already the typed
        ''' table and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_043 = CType(Me.Table, _740_043DataTable)
        End Sub

        ''' <summary>
        ''' FLAG and the other String properties read through GetFieldString, given the current cell
        ''' value and the column name. FLAG's column accepts at most one character on write.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.FLAGColumn), Object), dt740_043.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the cell's current value, the new value and the column name,
                ' not the column object. The column's MaxLength and key rules still apply to
                ' whatever value ends up stored.
                MyBase.SetField(CType(Me.Item(dt740_043.FLAGColumn), Object), Value, dt740_043.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.DatVarColumn), Object), dt740_043.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.DatVarColumn), Object), Value, dt740_043.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.OraVarColumn), Object), dt740_043.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.OraVarColumn), Object), Value, dt740_043.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.FlagEditColumn), Object), dt740_043.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.FlagEditColumn), Object), Value, dt740_043.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is part of the primary key. Changing it on a row already in the table is
        ''' checked against the five-column unique constraint, so a change that duplicates another
        ''' row's key fails.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.ChiavePadreDicColumn), Object), dt740_043.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.ChiavePadreDicColumn), Object), Value, dt740_043.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.ChiavePadreCustomColumn), Object), dt740_043.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.ChiavePadreCustomColumn), Object), Value, dt740_043.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.ChiaveCustomColumn), Object), dt740_043.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.ChiaveCustomColumn), Object), Value, dt740_043.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 property whose setter checks the value before storing it. The getter returns
        ''' whatever is stored, so a value that arrives from loaded data is never checked.
        ''' </summary>
        Public Property Calc_CE() As Int16
            Get
                Return MyBase.GetFieldShort(CType(Me.Item(dt740_043.Calc_CEColumn), Object), dt740_043.Calc_CEColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Substring test on the value's text: 0 gives "0" and 1 gives "1", both found in
                ' "0|1". 10 gives "10" and -1 gives "-1", and neither is found, so only 0 and 1
                ' pass.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value opens a message box naming the value and the column, then
                    ' the setter returns without storing or throwing. The cell keeps its previous
                    ' value and the caller gets no other signal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CE della tabella 740_043", Value.ToString))
                Else
                    MyBase.SetField(CType(Me.Item(dt740_043.Calc_CEColumn), Object), Value, dt740_043.Calc_CEColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.CodEstColumn), Object), dt740_043.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.CodEstColumn), Object), Value, dt740_043.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.AnnoColumn), Object), dt740_043.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.AnnoColumn), Object), Value, dt740_043.AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 properties read through GetFieldlong with bolNegative False. Writes use the same
        ''' SetField call as the string properties.
        ''' </summary>
        Public Property ReddEst() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ReddEstColumn), Object), dt740_043.ReddEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ReddEstColumn), Object), Value, dt740_043.ReddEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that differs from the parameterless getter only by forwarding the
        ''' caller's bolNegative to GetFieldlong; with False it returns the same as ReddEst().
        ''' </summary>
        Public ReadOnly Property ReddEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ReddEstColumn), Object), dt740_043.ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEstMan() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpEstManColumn), Object), dt740_043.ImpEstManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ImpEstManColumn), Object), Value, dt740_043.ImpEstManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEstMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpEstManColumn), Object), dt740_043.ImpEstManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal counterpart of the Int64 properties, reading through GetFieldDec with the same
        ''' bolNegative convention.
        ''' </summary>
        Public Property Aliq() As Decimal
            Get
                Return MyBase.GetFieldDec(CType(Me.Item(dt740_043.AliqColumn), Object), dt740_043.AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(CType(Me.Item(dt740_043.AliqColumn), Object), Value, dt740_043.AliqColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliq(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(CType(Me.Item(dt740_043.AliqColumn), Object), dt740_043.AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpIta() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpItaColumn), Object), dt740_043.ImpItaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ImpItaColumn), Object), Value, dt740_043.ImpItaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIta(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpItaColumn), Object), dt740_043.ImpItaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpEstColumn), Object), dt740_043.ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ImpEstColumn), Object), Value, dt740_043.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpEstColumn), Object), dt740_043.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Reddcompl() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ReddcomplColumn), Object), dt740_043.ReddcomplColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ReddcomplColumn), Object), Value, dt740_043.ReddcomplColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddcompl(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ReddcomplColumn), Object), dt740_043.ReddcomplColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpLorda() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpLordaColumn), Object), dt740_043.ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ImpLordaColumn), Object), Value, dt740_043.ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpLordaColumn), Object), dt740_043.ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpNetta() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpNettaColumn), Object), dt740_043.ImpNettaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ImpNettaColumn), Object), Value, dt740_043.ImpNettaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpNetta(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpNettaColumn), Object), dt740_043.ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredUti() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.CredUtiColumn), Object), dt740_043.CredUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.CredUtiColumn), Object), Value, dt740_043.CredUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredUti(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.CredUtiColumn), Object), dt740_043.CredUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredDiCui() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.CredDiCuiColumn), Object), dt740_043.CredDiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.CredDiCuiColumn), Object), Value, dt740_043.CredDiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredDiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.CredDiCuiColumn), Object), dt740_043.CredDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoLorda() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.QuoLordaColumn), Object), dt740_043.QuoLordaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.QuoLordaColumn), Object), Value, dt740_043.QuoLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoLorda(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.QuoLordaColumn), Object), dt740_043.QuoLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EntroLim() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.EntroLimColumn), Object), dt740_043.EntroLimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.EntroLimColumn), Object), Value, dt740_043.EntroLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroLim(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.EntroLimColumn), Object), dt740_043.EntroLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImpGiaUti() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.CreImpGiaUtiColumn), Object), dt740_043.CreImpGiaUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.CreImpGiaUtiColumn), Object), Value, dt740_043.CreImpGiaUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpGiaUti(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.CreImpGiaUtiColumn), Object), dt740_043.CreImpGiaUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Differenza() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.DifferenzaColumn), Object), dt740_043.DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.DifferenzaColumn), Object), Value, dt740_043.DifferenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.DifferenzaColumn), Object), dt740_043.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEstDiCui() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpEstDiCuiColumn), Object), dt740_043.ImpEstDiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ImpEstDiCuiColumn), Object), Value, dt740_043.ImpEstDiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEstDiCui(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpEstDiCuiColumn), Object), dt740_043.ImpEstDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Longest string column, with MaxLength 60; CodIdEst below allows 20.
        ''' </summary>
        Public Property Denom() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.DenomColumn), Object), dt740_043.DenomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.DenomColumn), Object), Value, dt740_043.DenomColumn.ColumnName)
            End Set
        End Property

        Public Property CodIdEst() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.CodIdEstColumn), Object), dt740_043.CodIdEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.CodIdEstColumn), Object), Value, dt740_043.CodIdEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The _Acc properties follow the same Int64 pattern, each on its own column separate from
        ''' the one without the suffix, so setting one leaves the other unchanged.
        ''' </summary>
        Public Property Reddcompl_Acc() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.Reddcompl_AccColumn), Object), dt740_043.Reddcompl_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.Reddcompl_AccColumn), Object), Value, dt740_043.Reddcompl_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddcompl_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.Reddcompl_AccColumn), Object), dt740_043.Reddcompl_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpLorda_Acc() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpLorda_AccColumn), Object), dt740_043.ImpLorda_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ImpLorda_AccColumn), Object), Value, dt740_043.ImpLorda_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpLorda_AccColumn), Object), dt740_043.ImpLorda_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpNetta_Acc() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpNetta_AccColumn), Object), dt740_043.ImpNetta_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.ImpNetta_AccColumn), Object), Value, dt740_043.ImpNetta_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpNetta_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.ImpNetta_AccColumn), Object), dt740_043.ImpNetta_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoLorda_Acc() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.QuoLorda_AccColumn), Object), dt740_043.QuoLorda_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.QuoLorda_AccColumn), Object), Value, dt740_043.QuoLorda_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoLorda_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.QuoLorda_AccColumn), Object), dt740_043.QuoLorda_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EntroLim_Acc() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.EntroLim_AccColumn), Object), dt740_043.EntroLim_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.EntroLim_AccColumn), Object), Value, dt740_043.EntroLim_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EntroLim_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.EntroLim_AccColumn), Object), dt740_043.EntroLim_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImpGiaUti_Acc() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.CreImpGiaUti_AccColumn), Object), dt740_043.CreImpGiaUti_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.CreImpGiaUti_AccColumn), Object), Value, dt740_043.CreImpGiaUti_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpGiaUti_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.CreImpGiaUti_AccColumn), Object), dt740_043.CreImpGiaUti_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Differenza_Acc() As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.Differenza_AccColumn), Object), dt740_043.Differenza_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(CType(Me.Item(dt740_043.Differenza_AccColumn), Object), Value, dt740_043.Differenza_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Differenza_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(CType(Me.Item(dt740_043.Differenza_AccColumn), Object), dt740_043.Differenza_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second validated Int16 property. It allows 0, 1 or 2; any other value shows a message
        ''' box and keeps the old value, as with Calc_CE.
        ''' </summary>
        Public Property CredIndir() As Int16
            Get
                Return MyBase.GetFieldShort(CType(Me.Item(dt740_043.CredIndirColumn), Object), dt740_043.CredIndirColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same substring test on "0|1|2": 2 gives "2" and passes, while 12 gives "12",
                ' which does not occur in the list and fails, as does 3.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CredIndir della tabella 740_043", Value.ToString))
                Else
                    MyBase.SetField(CType(Me.Item(dt740_043.CredIndirColumn), Object), Value, dt740_043.CredIndirColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Fourth key column, a string of at most 3 characters without the PK marker. It takes part
        ''' in FindByKey and in the uniqueness check.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(CType(Me.Item(dt740_043.Sys_NumArcColumn), Object), dt740_043.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(CType(Me.Item(dt740_043.Sys_NumArcColumn), Object), Value, dt740_043.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting it replaces the value given by auto-increment, and the new number must still
        ''' keep the five-column key unique.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(CType(Me.Item(dt740_043.Sys_IdentityColumn), Object), dt740_043.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(CType(Me.Item(dt740_043.Sys_IdentityColumn), Object), Value, dt740_043.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set on a new row before the row is added, since its column refuses null and has
        ''' no default. It is read through GetFieldInt, like Sys_Identity.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(CType(Me.Item(dt740_043.Sys_NumDicColumn), Object), dt740_043.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(CType(Me.Item(dt740_043.Sys_NumDicColumn), Object), Value, dt740_043.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class


End Class

' A typed ADO.NET DataSet that holds one table, "740_085", with 26 columns and a composite primary
' key, plus a row class with a typed property for each column. The schema is built in one of two
' ways: by InitClass when the set is created in code, or from the serialized XML schema when it is
' deserialized. In either case InitVars must then bind the cached field and column references to
' whatever the Tables collection now holds. Row properties read and write cells through base-class
' helpers (GetFieldString, GetFieldShort, GetFieldlong, GetFieldInt, SetField). The setters for
' three Int16 columns accept only a fixed list of values and report any other value in a message
' box instead of storing it.
Option Strict Off
Option Explicit On

Imports System

''' <summary>
''' Serializable, with a custom deserialization constructor below. DebuggerStepThrough makes the
''' debugger step over this class's code unless a breakpoint is placed inside it.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_085
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. InitClass assigns it in the normal path, and
    ''' InitVars assigns it after deserialization or Clone. It is Nothing whenever the Tables
    ''' collection holds no table named "740_085".
    ''' </summary>
    Private dt740_085 As _740_085DataTable

    ''' <summary>
    ''' Builds the schema entirely from code through InitClass, so a new instance always has the
    ''' table with all its columns and the key constraint.
    ''' </summary>
    Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the "XmlSchema" entry before
    ''' GetSerializationData loads the data, because the data can only be placed into tables that
    ''' already exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' SerializationInfo.GetValue throws when the key is absent, so the Else branch runs only
        ' when the entry exists but holds Nothing. Option Strict Off is what allows assigning the
        ' returned Object directly to a String.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The DataTable overload of the typed table's constructor copies only the name, so the
            ' typed table starts with no columns. The Merge below is what gives it its columns. If
            ' the schema has no "740_085" table, no typed table is added and the field stays
            ' Nothing after InitVars.
            If Not ds.Tables("740_085") Is Nothing Then
                Tables.Add(New _740_085DataTable(ds.Tables("740_085")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging with MissingSchemaAction.Add copies the columns and constraints from the
            ' schema-only DataSet into the empty typed table with the same name. Nothing is kept
            ' from this instance because preserveChanges is False.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must come after Merge. Called earlier, every column lookup in the typed table's
            ' InitVars would return Nothing, since the columns do not exist yet.
            InitVars()
        Else
            ' With no stored schema, the schema is built from code, just as in the parameterless
            ' constructor.
            InitClass()
        End If

        ' Loads the serialized row data into the tables built above. If the stored schema and the
        ' rebuilt tables disagree, that data has nowhere to land.
        GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Rebinds the cached table reference by name, then lets the table rebind its column
    ''' references. The Nothing check keeps a DataSet without the table from failing here. Callers
    ''' that replace the Tables contents must call this again, or the fields keep pointing at the
    ''' old objects.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dt740_085 = CType(Me.Tables("740_085"), _740_085DataTable)
        If Not dt740_085 Is Nothing Then Me.dt740_085.InitVars()
    End Sub

    ''' <summary>
    ''' Sets the DataSet name, turns on constraint checking, and creates and registers the typed
    ''' table. It is called only when the instance builds its own schema, never together with the
    ''' schema-reading path.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_085"

        ' With constraints enforced, the primary key declared in the table's InitClass is checked
        ' on every row add or key change. A duplicate key then raises a ConstraintException
        ' instead of being stored.
        Me.EnforceConstraints = True

        Me.dt740_085 = New _740_085DataTable
        Me.Tables.Add(Me.dt740_085)
    End Sub

    ''' <summary>
    ''' Returning False tells property-serialization code not to persist the Tables collection. The
    ''' schema is recreated by InitClass or read from the "XmlSchema" entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: the Relations collection is not persisted. This class defines no
    ''' relations in any case.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when no table
    ''' matches. For example, GetType(_740_085DataTable) returns the same object as the _740_085
    ''' property, while GetType(DataTable) returns Nothing because the comparison ignores
    ''' inheritance.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each objTable As DataTable In Tables
            If Object.Equals(objTable.GetType, objtype) Then
                ' The DataTable is converted implicitly to DataTableBase, which Option Strict Off
                ' allows. If objtype names a DataTable type that does not derive from
                ' DataTableBase, the cast throws InvalidCastException when this line runs.
                Return objTable
            End If
        Next
        Return Nothing
    End Function
    

    ''' <summary>
    ''' Returns the cached field without looking anything up. It can be Nothing after
    ''' deserialization when the stored schema had no "740_085" table.
    ''' </summary>
    Public ReadOnly Property _740_085() As _740_085DataTable
        Get
            Return Me.dt740_085
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema but not the rows. InitVars then makes the copy's cached
    ''' field and column references point at the copy's own table rather than at objects left over
    ''' from construction.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim dsCopia As ds740_085 = CType(MyBase.Clone(), ds740_085)
        dsCopia.InitVars()
        Return dsCopia
    End Function


    ''' <summary>
    ''' Typed table for "740_085". It keeps a DataColumn field per column, creates rows as
    ''' _740_085Row, and looks rows up by the five-column primary key. It also implements
    ''' IEnumerable over its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_085DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each of these fields caches the column with the matching name. InitClass creates them
        ''' and InitVars re-reads them, and any code that adds or renames columns must keep both
        ''' methods in step.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCalcolo As DataColumn
        Private dcRip_M As DataColumn
        Private dcCodFisCont As DataColumn
        Private dcTrasparenza As DataColumn
        Private dcDenom1 As DataColumn
        Private dcSoggNoRes As DataColumn
        Private dcR1_UtDistr As DataColumn
        Private dcR2_SalIni As DataColumn
        Private dcR2_ImpAppl As DataColumn
        Private dcR2_Com6Man As DataColumn
        Private dcR2_Com6 As DataColumn
        Private dcR2_Com7Man As DataColumn
        Private dcR2_Com7 As DataColumn
        Private dcR2_SalFin As DataColumn
        Private dcR1_ReddImp As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set through InitClass before setting the base-class properties,
        ''' so a table created in code is ready to use as soon as this returns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_085")
            InitClass()
            ' These values go to properties declared on DataTableBase and are not read anywhere in
            ' this class. Both constructors assign the same five values.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table: no columns, no constraint, no InitVars call.
        ''' The caller must supply columns, as the DataSet's deserialization constructor does with
        ''' Merge, and then call InitVars before any column property is used.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Rebinds every column field by name. DataColumnCollection returns Nothing for an unknown
        ''' name, so a column missing from a deserialized schema leaves its field Nothing, and the
        ''' row property for that column then fails when read.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcRip_M = MyBase.Columns("Rip_M")
            Me.dcCodFisCont = MyBase.Columns("CodFisCont")
            Me.dcTrasparenza = MyBase.Columns("Trasparenza")
            Me.dcDenom1 = MyBase.Columns("Denom1")
            Me.dcSoggNoRes = MyBase.Columns("SoggNoRes")
            Me.dcR1_UtDistr = MyBase.Columns("R1_UtDistr")
            Me.dcR2_SalIni = MyBase.Columns("R2_SalIni")
            Me.dcR2_ImpAppl = MyBase.Columns("R2_ImpAppl")
            Me.dcR2_Com6Man = MyBase.Columns("R2_Com6Man")
            Me.dcR2_Com6 = MyBase.Columns("R2_Com6")
            Me.dcR2_Com7Man = MyBase.Columns("R2_Com7Man")
            Me.dcR2_Com7 = MyBase.Columns("R2_Com7")
            Me.dcR2_SalFin = MyBase.Columns("R2_SalFin")
            Me.dcR1_ReddImp = MyBase.Columns("R1_ReddImp")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the 26 columns in a fixed order, with CLR types and string length limits, and
        ''' then declares the primary key. The order sets each column's ordinal, so code that reads
        ''' cells by index depends on it.
        ''' </summary>
        Private Sub InitClass()
            ' MaxLength makes the table reject longer strings with an ArgumentException when they
            ' are assigned. For example, a seven-character DatVar fails against its limit of 6,
            ' and a two-character FLAG fails against its limit of 1.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is a marker for code outside this file; the table itself
            ' does not act on it. It marks ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and
            ' KeyCodFis, while the constraint below uses a different set of five columns.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 16
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            ' Int16 column whose row setter accepts only 0 or 1. The column itself places no limit
            ' on values written through the table's indexer.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcRip_M = New DataColumn("Rip_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRip_M)
            Me.dcCodFisCont = New DataColumn("CodFisCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisCont.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisCont)
            Me.dcTrasparenza = New DataColumn("Trasparenza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTrasparenza)
            Me.dcDenom1 = New DataColumn("Denom1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenom1.MaxLength = 50
            MyBase.Columns.Add(Me.dcDenom1)
            Me.dcSoggNoRes = New DataColumn("SoggNoRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSoggNoRes.MaxLength = 1
            MyBase.Columns.Add(Me.dcSoggNoRes)
            ' The monetary-looking R1 and R2 columns are all Int64, and each gets a pair of row
            ' properties: a read-write one and a read-only one that takes bolNegative.
            Me.dcR1_UtDistr = New DataColumn("R1_UtDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_UtDistr)
            Me.dcR2_SalIni = New DataColumn("R2_SalIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_SalIni)
            Me.dcR2_ImpAppl = New DataColumn("R2_ImpAppl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_ImpAppl)
            Me.dcR2_Com6Man = New DataColumn("R2_Com6Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_Com6Man)
            Me.dcR2_Com6 = New DataColumn("R2_Com6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_Com6)
            Me.dcR2_Com7Man = New DataColumn("R2_Com7Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_Com7Man)
            Me.dcR2_Com7 = New DataColumn("R2_Com7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_Com7)
            Me.dcR2_SalFin = New DataColumn("R2_SalFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR2_SalFin)
            Me.dcR1_ReddImp = New DataColumn("R1_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcR1_ReddImp)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is numbered by the table. It starts at 1 and goes up by 1 for each new
            ' row created from this table, so the first three NewRow calls give 1, 2 and 3. A
            ' value assigned through the row setter overrides the generated one.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Non-nullable and without a default value, so a row must have Sys_NumDic assigned
            ' before it is added to the table.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The True argument makes this unique constraint the table's primary key. As a result,
            ' all five columns become non-nullable, and Rows.Find (used by FindByKey) works with
            ' values given in this column order. Two rows can share the first four columns as long
            ' as Sys_Identity differs.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_085", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' This accessor and the ones like it return the cached DataColumn fields. Each is Nothing
        ''' until InitClass or InitVars has run.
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

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property Rip_MColumn() As DataColumn
            Get
                Return dcRip_M
            End Get
        End Property

        Public ReadOnly Property CodFisContColumn() As DataColumn
            Get
                Return dcCodFisCont
            End Get
        End Property

        Public ReadOnly Property TrasparenzaColumn() As DataColumn
            Get
                Return dcTrasparenza
            End Get
        End Property

        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                Return dcDenom1
            End Get
        End Property

        Public ReadOnly Property SoggNoResColumn() As DataColumn
            Get
                Return dcSoggNoRes
            End Get
        End Property

        Public ReadOnly Property R1_UtDistrColumn() As DataColumn
            Get
                Return dcR1_UtDistr
            End Get
        End Property

        Public ReadOnly Property R2_SalIniColumn() As DataColumn
            Get
                Return dcR2_SalIni
            End Get
        End Property

        Public ReadOnly Property R2_ImpApplColumn() As DataColumn
            Get
                Return dcR2_ImpAppl
            End Get
        End Property

        Public ReadOnly Property R2_Com6ManColumn() As DataColumn
            Get
                Return dcR2_Com6Man
            End Get
        End Property

        Public ReadOnly Property R2_Com6Column() As DataColumn
            Get
                Return dcR2_Com6
            End Get
        End Property

        Public ReadOnly Property R2_Com7ManColumn() As DataColumn
            Get
                Return dcR2_Com7Man
            End Get
        End Property

        Public ReadOnly Property R2_Com7Column() As DataColumn
            Get
                Return dcR2_Com7
            End Get
        End Property

        Public ReadOnly Property R2_SalFinColumn() As DataColumn
            Get
                Return dcR2_SalFin
            End Get
        End Property

        Public ReadOnly Property R1_ReddImpColumn() As DataColumn
            Get
                Return dcR1_ReddImp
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
        ''' Equals Rows.Count, so rows marked Deleted but not yet accepted are included. Reading a
        ''' typed property on such a row through Item throws.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count - 1
        ''' raises the DataRowCollection's out-of-range exception.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_085Row
            Get
                Return CType(Rows(index), _740_085Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the schema without the rows. InitVars rebinds the cached column
        ''' fields to the clone's own columns, so the clone's properties never return columns that
        ''' belong to this table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_085DataTable = CType(MyBase.Clone, _740_085DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is detached,
        ''' already has its next Sys_Identity value, and is not part of the table until
        ''' Add_740_085Row is called.
        ''' </summary>
        Public Function New_740_085Row() As _740_085Row
            Return CType(MyBase.NewRow, _740_085Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row completely rather than marking it Deleted. The table keeps no
        ''' record of it afterwards, and GetChanges will not report it.
        ''' </summary>
        Public Sub Remove_740_085Row(ByVal row As _740_085Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and the non-null columns. A duplicate of the five key
        ''' values, or a null Sys_NumDic, makes the add fail and leaves the row outside the table.
        ''' </summary>
        Public Overloads Sub Add_740_085Row(ByVal row As _740_085Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRowCollection, so For Each gives untyped DataRow objects
        ''' (including Deleted ones) that callers must cast to _740_085Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row the table creates goes through here, which is why the casts in New_740_085Row,
        ''' Item and FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            Return New _740_085Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to create, for example when importing or loading rows, so
        ''' those rows are typed as well.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_085Row)
        End Function

        ''' <summary>
        ''' The values must follow the key order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
        ''' Sys_NumArc, Sys_Identity. The result is the matching row, or Nothing when no row has all
        ''' five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_085Row
            Return CType(Rows.Find(New Object(){ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_085Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row with one property per column. Getters convert the stored cell through a base-class
    ''' GetField helper, and setters pass the value through SetField before storing it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_085Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning typed table, fixed at construction and used by every property to reach its
        ''' column.
        ''' </summary>
        Private dt740_085 As _740_085DataTable

        ''' <summary>
        ''' MyBase.Table is already set by the builder, so the cast to the typed table is valid for
        ''' every row this table creates.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_085 = CType(MyBase.Table, _740_085DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' The getter assigns the cell back after GetFieldString only when the value no longer
                ' matches it, so a plain read raises no ColumnChanging or ColumnChanged events and
                ' leaves the row state alone. Every property in this row class has the same
                ' read-then-write-if-changed shape.
                Dim objValue As Object = Me(dt740_085.FLAGColumn)
                FLAG = MyBase.GetFieldString(objValue, dt740_085.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.FLAGColumn), objValue) Then Me(dt740_085.FLAGColumn) = objValue
            End Get
            Set(ByVal Value As String)
                ' The setter hands the current cell value and the new value to SetField, then
                ' assigns whatever objValue holds afterwards. The cell always receives objValue,
                ' even when it equals the old value. Every setter in this class that has no
                ' allowed-value check has this shape.
                Dim objValue As Object = Me(dt740_085.FLAGColumn)
                MyBase.SetField(objValue, Value, dt740_085.FLAGColumn.ColumnName)
                Me(dt740_085.FLAGColumn) = objValue
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim objValue As Object = Me(dt740_085.DatVarColumn)
                DatVar = MyBase.GetFieldString(objValue, dt740_085.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.DatVarColumn), objValue) Then Me(dt740_085.DatVarColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.DatVarColumn)
                MyBase.SetField(objValue, Value, dt740_085.DatVarColumn.ColumnName)
                Me(dt740_085.DatVarColumn) = objValue
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim objValue As Object = Me(dt740_085.OraVarColumn)
                OraVar = MyBase.GetFieldString(objValue, dt740_085.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.OraVarColumn), objValue) Then Me(dt740_085.OraVarColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.OraVarColumn)
                MyBase.SetField(objValue, Value, dt740_085.OraVarColumn.ColumnName)
                Me(dt740_085.OraVarColumn) = objValue
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim objValue As Object = Me(dt740_085.FlagEditColumn)
                FlagEdit = MyBase.GetFieldString(objValue, dt740_085.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.FlagEditColumn), objValue) Then Me(dt740_085.FlagEditColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.FlagEditColumn)
                MyBase.SetField(objValue, Value, dt740_085.FlagEditColumn.ColumnName)
                Me(dt740_085.FlagEditColumn) = objValue
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Dim objValue As Object = Me(dt740_085.ChiavePadreDicColumn)
                ChiavePadreDic = MyBase.GetFieldString(objValue, dt740_085.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.ChiavePadreDicColumn), objValue) Then Me(dt740_085.ChiavePadreDicColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.ChiavePadreDicColumn)
                MyBase.SetField(objValue, Value, dt740_085.ChiavePadreDicColumn.ColumnName)
                ' ChiavePadreDic is part of the primary key, so on a row already in the table, a
                ' value that duplicates another row's key throws a ConstraintException when the
                ' cell is assigned.
                Me(dt740_085.ChiavePadreDicColumn) = objValue
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim objValue As Object = Me(dt740_085.ChiavePadreCustomColumn)
                ChiavePadreCustom = MyBase.GetFieldString(objValue, dt740_085.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.ChiavePadreCustomColumn), objValue) Then Me(dt740_085.ChiavePadreCustomColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.ChiavePadreCustomColumn)
                MyBase.SetField(objValue, Value, dt740_085.ChiavePadreCustomColumn.ColumnName)
                Me(dt740_085.ChiavePadreCustomColumn) = objValue
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim objValue As Object = Me(dt740_085.ChiaveCustomColumn)
                ChiaveCustom = MyBase.GetFieldString(objValue, dt740_085.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.ChiaveCustomColumn), objValue) Then Me(dt740_085.ChiaveCustomColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.ChiaveCustomColumn)
                MyBase.SetField(objValue, Value, dt740_085.ChiaveCustomColumn.ColumnName)
                Me(dt740_085.ChiaveCustomColumn) = objValue
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Dim objValue As Object = Me(dt740_085.KeyCodFisColumn)
                ' KeyCodFis has the "PK" marker but is not part of the primary key, so duplicate
                ' values here are not rejected by the table.
                KeyCodFis = MyBase.GetFieldString(objValue, dt740_085.KeyCodFisColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.KeyCodFisColumn), objValue) Then Me(dt740_085.KeyCodFisColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.KeyCodFisColumn)
                MyBase.SetField(objValue, Value, dt740_085.KeyCodFisColumn.ColumnName)
                Me(dt740_085.KeyCodFisColumn) = objValue
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Dim objValue As Object = Me(dt740_085.CalcoloColumn)
                Calcolo = MyBase.GetFieldShort(objValue, dt740_085.CalcoloColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.CalcoloColumn), objValue) Then Me(dt740_085.CalcoloColumn) = objValue
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text of the value. The only Short values
                ' whose text appears in "0|1" are 0 and 1. For example, 1 gives "1" and is stored,
                ' while 2 or -1 is rejected.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value shows a message box and leaves the cell unchanged. No
                    ' exception is raised, so the caller is not told that the assignment was
                    ' dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_085", Value.ToString))
                Else
                    Dim objValue As Object = Me(dt740_085.CalcoloColumn)
                    MyBase.SetField(objValue, Value, dt740_085.CalcoloColumn.ColumnName)
                    Me(dt740_085.CalcoloColumn) = objValue
                End If
            End Set
        End Property

        Public Property Rip_M() As Short
            Get
                Dim objValue As Object = Me(dt740_085.Rip_MColumn)
                Rip_M = MyBase.GetFieldShort(objValue, dt740_085.Rip_MColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.Rip_MColumn), objValue) Then Me(dt740_085.Rip_MColumn) = objValue
            End Get
            Set(ByVal Value As Short)
                ' The same substring test as for Calcolo: 0 and 1 are stored, and any other value
                ' only raises the message box.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rip_M della tabella 740_085", Value.ToString))
                Else
                    Dim objValue As Object = Me(dt740_085.Rip_MColumn)
                    MyBase.SetField(objValue, Value, dt740_085.Rip_MColumn.ColumnName)
                    Me(dt740_085.Rip_MColumn) = objValue
                End If
            End Set
        End Property

        Public Property CodFisCont() As String
            Get
                Dim objValue As Object = Me(dt740_085.CodFisContColumn)
                CodFisCont = MyBase.GetFieldString(objValue, dt740_085.CodFisContColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.CodFisContColumn), objValue) Then Me(dt740_085.CodFisContColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.CodFisContColumn)
                MyBase.SetField(objValue, Value, dt740_085.CodFisContColumn.ColumnName)
                Me(dt740_085.CodFisContColumn) = objValue
            End Set
        End Property

        Public Property Trasparenza() As Short
            Get
                Dim objValue As Object = Me(dt740_085.TrasparenzaColumn)
                Trasparenza = MyBase.GetFieldShort(objValue, dt740_085.TrasparenzaColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.TrasparenzaColumn), objValue) Then Me(dt740_085.TrasparenzaColumn) = objValue
            End Get
            Set(ByVal Value As Short)
                ' The allowed list here is "0|1|2", so 0, 1 and 2 are stored, while 3 gives "3",
                ' is not found, and produces the message box.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Trasparenza della tabella 740_085", Value.ToString))
                Else
                    Dim objValue As Object = Me(dt740_085.TrasparenzaColumn)
                    MyBase.SetField(objValue, Value, dt740_085.TrasparenzaColumn.ColumnName)
                    Me(dt740_085.TrasparenzaColumn) = objValue
                End If
            End Set
        End Property

        Public Property Denom1() As String
            Get
                Dim objValue As Object = Me(dt740_085.Denom1Column)
                Denom1 = MyBase.GetFieldString(objValue, dt740_085.Denom1Column.ColumnName)
                If Not Object.Equals(Me(dt740_085.Denom1Column), objValue) Then Me(dt740_085.Denom1Column) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.Denom1Column)
                MyBase.SetField(objValue, Value, dt740_085.Denom1Column.ColumnName)
                Me(dt740_085.Denom1Column) = objValue
            End Set
        End Property

        Public Property SoggNoRes() As String
            Get
                Dim objValue As Object = Me(dt740_085.SoggNoResColumn)
                SoggNoRes = MyBase.GetFieldString(objValue, dt740_085.SoggNoResColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.SoggNoResColumn), objValue) Then Me(dt740_085.SoggNoResColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.SoggNoResColumn)
                MyBase.SetField(objValue, Value, dt740_085.SoggNoResColumn.ColumnName)
                Me(dt740_085.SoggNoResColumn) = objValue
            End Set
        End Property

        Public Property R1_UtDistr() As Long
            Get
                Dim objValue As Object = Me(dt740_085.R1_UtDistrColumn)
                ' Passes False as the third argument to GetFieldlong. The indexed overload below
                ' passes the caller's bolNegative instead, and the two reads are otherwise
                ' identical.
                R1_UtDistr = MyBase.GetFieldlong(objValue, dt740_085.R1_UtDistrColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_085.R1_UtDistrColumn), objValue) Then Me(dt740_085.R1_UtDistrColumn) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim objValue As Object = Me(dt740_085.R1_UtDistrColumn)
                MyBase.SetField(objValue, Value, dt740_085.R1_UtDistrColumn.ColumnName)
                Me(dt740_085.R1_UtDistrColumn) = objValue
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload with no setter. Writes always go through the parameterless property.
        ''' Every other Int64 column has the same pair of properties.
        ''' </summary>
        Public ReadOnly Property R1_UtDistr(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue As Object = Me(dt740_085.R1_UtDistrColumn)
                R1_UtDistr = MyBase.GetFieldlong(objValue, dt740_085.R1_UtDistrColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_085.R1_UtDistrColumn), objValue) Then Me(dt740_085.R1_UtDistrColumn) = objValue
            End Get
        End Property

        Public Property R2_SalIni() As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_SalIniColumn)
                R2_SalIni = MyBase.GetFieldlong(objValue, dt740_085.R2_SalIniColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_085.R2_SalIniColumn), objValue) Then Me(dt740_085.R2_SalIniColumn) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim objValue As Object = Me(dt740_085.R2_SalIniColumn)
                MyBase.SetField(objValue, Value, dt740_085.R2_SalIniColumn.ColumnName)
                Me(dt740_085.R2_SalIniColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property R2_SalIni(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_SalIniColumn)
                R2_SalIni = MyBase.GetFieldlong(objValue, dt740_085.R2_SalIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_085.R2_SalIniColumn), objValue) Then Me(dt740_085.R2_SalIniColumn) = objValue
            End Get
        End Property

        Public Property R2_ImpAppl() As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_ImpApplColumn)
                R2_ImpAppl = MyBase.GetFieldlong(objValue, dt740_085.R2_ImpApplColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_085.R2_ImpApplColumn), objValue) Then Me(dt740_085.R2_ImpApplColumn) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim objValue As Object = Me(dt740_085.R2_ImpApplColumn)
                MyBase.SetField(objValue, Value, dt740_085.R2_ImpApplColumn.ColumnName)
                Me(dt740_085.R2_ImpApplColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property R2_ImpAppl(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_ImpApplColumn)
                R2_ImpAppl = MyBase.GetFieldlong(objValue, dt740_085.R2_ImpApplColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_085.R2_ImpApplColumn), objValue) Then Me(dt740_085.R2_ImpApplColumn) = objValue
            End Get
        End Property

        Public Property R2_Com6Man() As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_Com6ManColumn)
                R2_Com6Man = MyBase.GetFieldlong(objValue, dt740_085.R2_Com6ManColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_085.R2_Com6ManColumn), objValue) Then Me(dt740_085.R2_Com6ManColumn) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim objValue As Object = Me(dt740_085.R2_Com6ManColumn)
                MyBase.SetField(objValue, Value, dt740_085.R2_Com6ManColumn.ColumnName)
                Me(dt740_085.R2_Com6ManColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property R2_Com6Man(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_Com6ManColumn)
                R2_Com6Man = MyBase.GetFieldlong(objValue, dt740_085.R2_Com6ManColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_085.R2_Com6ManColumn), objValue) Then Me(dt740_085.R2_Com6ManColumn) = objValue
            End Get
        End Property

        Public Property R2_Com6() As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_Com6Column)
                R2_Com6 = MyBase.GetFieldlong(objValue, dt740_085.R2_Com6Column.ColumnName, False)
                If Not Object.Equals(Me(dt740_085.R2_Com6Column), objValue) Then Me(dt740_085.R2_Com6Column) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim objValue As Object = Me(dt740_085.R2_Com6Column)
                MyBase.SetField(objValue, Value, dt740_085.R2_Com6Column.ColumnName)
                Me(dt740_085.R2_Com6Column) = objValue
            End Set
        End Property

        Public ReadOnly Property R2_Com6(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_Com6Column)
                R2_Com6 = MyBase.GetFieldlong(objValue, dt740_085.R2_Com6Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_085.R2_Com6Column), objValue) Then Me(dt740_085.R2_Com6Column) = objValue
            End Get
        End Property

        Public Property R2_Com7Man() As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_Com7ManColumn)
                R2_Com7Man = MyBase.GetFieldlong(objValue, dt740_085.R2_Com7ManColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_085.R2_Com7ManColumn), objValue) Then Me(dt740_085.R2_Com7ManColumn) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim objValue As Object = Me(dt740_085.R2_Com7ManColumn)
                MyBase.SetField(objValue, Value, dt740_085.R2_Com7ManColumn.ColumnName)
                Me(dt740_085.R2_Com7ManColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property R2_Com7Man(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_Com7ManColumn)
                R2_Com7Man = MyBase.GetFieldlong(objValue, dt740_085.R2_Com7ManColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_085.R2_Com7ManColumn), objValue) Then Me(dt740_085.R2_Com7ManColumn) = objValue
            End Get
        End Property

        Public Property R2_Com7() As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_Com7Column)
                R2_Com7 = MyBase.GetFieldlong(objValue, dt740_085.R2_Com7Column.ColumnName, False)
                If Not Object.Equals(Me(dt740_085.R2_Com7Column), objValue) Then Me(dt740_085.R2_Com7Column) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim objValue As Object = Me(dt740_085.R2_Com7Column)
                MyBase.SetField(objValue, Value, dt740_085.R2_Com7Column.ColumnName)
                Me(dt740_085.R2_Com7Column) = objValue
            End Set
        End Property

        Public ReadOnly Property R2_Com7(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_Com7Column)
                R2_Com7 = MyBase.GetFieldlong(objValue, dt740_085.R2_Com7Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_085.R2_Com7Column), objValue) Then Me(dt740_085.R2_Com7Column) = objValue
            End Get
        End Property

        Public Property R2_SalFin() As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_SalFinColumn)
                R2_SalFin = MyBase.GetFieldlong(objValue, dt740_085.R2_SalFinColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_085.R2_SalFinColumn), objValue) Then Me(dt740_085.R2_SalFinColumn) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim objValue As Object = Me(dt740_085.R2_SalFinColumn)
                MyBase.SetField(objValue, Value, dt740_085.R2_SalFinColumn.ColumnName)
                Me(dt740_085.R2_SalFinColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property R2_SalFin(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue As Object = Me(dt740_085.R2_SalFinColumn)
                R2_SalFin = MyBase.GetFieldlong(objValue, dt740_085.R2_SalFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_085.R2_SalFinColumn), objValue) Then Me(dt740_085.R2_SalFinColumn) = objValue
            End Get
        End Property

        Public Property R1_ReddImp() As Long
            Get
                Dim objValue As Object = Me(dt740_085.R1_ReddImpColumn)
                R1_ReddImp = MyBase.GetFieldlong(objValue, dt740_085.R1_ReddImpColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_085.R1_ReddImpColumn), objValue) Then Me(dt740_085.R1_ReddImpColumn) = objValue
            End Get
            Set(ByVal Value As Long)
                Dim objValue As Object = Me(dt740_085.R1_ReddImpColumn)
                MyBase.SetField(objValue, Value, dt740_085.R1_ReddImpColumn.ColumnName)
                Me(dt740_085.R1_ReddImpColumn) = objValue
            End Set
        End Property

        Public ReadOnly Property R1_ReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Dim objValue As Object = Me(dt740_085.R1_ReddImpColumn)
                R1_ReddImp = MyBase.GetFieldlong(objValue, dt740_085.R1_ReddImpColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_085.R1_ReddImpColumn), objValue) Then Me(dt740_085.R1_ReddImpColumn) = objValue
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Dim objValue As Object = Me(dt740_085.Sys_NumArcColumn)
                ' Sys_NumArc is a three-character key column, so changing it on a row already in
                ' the table re-checks the primary key against every other row.
                Sys_NumArc = MyBase.GetFieldString(objValue, dt740_085.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.Sys_NumArcColumn), objValue) Then Me(dt740_085.Sys_NumArcColumn) = objValue
            End Get
            Set(ByVal Value As String)
                Dim objValue As Object = Me(dt740_085.Sys_NumArcColumn)
                MyBase.SetField(objValue, Value, dt740_085.Sys_NumArcColumn.ColumnName)
                Me(dt740_085.Sys_NumArcColumn) = objValue
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Dim objValue As Object = Me(dt740_085.Sys_IdentityColumn)
                Sys_Identity = MyBase.GetFieldInt(objValue, dt740_085.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.Sys_IdentityColumn), objValue) Then Me(dt740_085.Sys_IdentityColumn) = objValue
            End Get
            Set(ByVal Value As Integer)
                ' Assigning here replaces the number generated at row creation. If it matches the
                ' key of another row with the same other key values, the change is rejected by the
                ' primary key.
                Dim objValue As Object = Me(dt740_085.Sys_IdentityColumn)
                MyBase.SetField(objValue, Value, dt740_085.Sys_IdentityColumn.ColumnName)
                Me(dt740_085.Sys_IdentityColumn) = objValue
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Dim objValue As Object = Me(dt740_085.Sys_NumDicColumn)
                ' Sys_NumDic is read through GetFieldInt like Sys_Identity. Unlike Sys_Identity it
                ' gets no generated value, so it must be set explicitly before the row is added.
                Sys_NumDic = MyBase.GetFieldInt(objValue, dt740_085.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(dt740_085.Sys_NumDicColumn), objValue) Then Me(dt740_085.Sys_NumDicColumn) = objValue
            End Get
            Set(ByVal Value As Integer)
                Dim objValue As Object = Me(dt740_085.Sys_NumDicColumn)
                MyBase.SetField(objValue, Value, dt740_085.Sys_NumDicColumn.ColumnName)
                Me(dt740_085.Sys_NumDicColumn) = objValue
            End Set
        End Property

    End Class

End Class

' Defines a typed ADO.NET data set with a single table, 740_083, plus a nested table class that
' declares its 29 columns and five-column primary key and a nested row class that exposes each
' column as a typed property. A set built in code gets its table from InitClass. A set rebuilt
' from serialization instead reads a stored XML schema, adds an empty typed table, merges the
' schema into it and binds the column fields through InitVars. The table caches its DataColumn
' objects in fields, so every path that creates or copies columns (merge, clone) must call
' InitVars before column or row properties are used. Row properties pass the current value and the
' column name to helpers of the base row class, and three short columns check new values against a
' fixed list before storing them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Data.SqlTypes
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Being serializable pairs with the protected constructor taking SerializationInfo, which the
''' runtime calls when it rebuilds an instance from a serialization stream.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_083
    Inherits DataSetBase


    ''' <summary>
    ''' Builds the schema in code through InitClass, leaving the set with one empty typed table and
    ''' no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the set from serialization data: the schema comes from the stored XmlSchema entry
    ''' when there is one, otherwise from InitClass, and the data is read only after the schema is
    ''' in place.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        Dim xmlContainer As Object
        Dim tmpSchema As String

        'lettura dell'eventuale XmlSchema
        xmlContainer = info.GetValue("XmlSchema", GetType(System.String))
        tmpSchema = CStr(xmlContainer)
        ' A stored schema selects the merge path below; without one the set falls back to the
        ' schema built in code.
        If Not (tmpSchema Is Nothing) Then
            Dim ds As New DataSet
            ' ReadXmlSchema on a temporary DataSet loads only tables, columns and constraints, no
            ' rows, so ds serves purely as a schema source for the merge.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(tmpSchema)))

            ' Adding an empty typed table under the same name before Merge means the merge fills
            ' this typed instance rather than creating a plain DataTable for 740_083.
            If Not (ds.Tables("740_083") Is Nothing) Then
                Me.Tables.Add(New _740_083DataTable(ds.Tables("740_083")))
            End If
            Me.DataSetName = ds.DataSetName

            ' Copied from the stored schema so constraint checking on this set follows the
            ' serialized set rather than the True used by InitClass.
            Me.EnforceConstraints = ds.EnforceConstraints

            ' With MissingSchemaAction.Add, the columns and constraints missing from this set are
            ' copied from ds, which is how the column-less typed table gets its columns and key.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' InitVars has to follow the merge, because the column fields are looked up by name
            ' and the columns only exist from this point on.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Runs on both branches, after the tables exist, so the serialized data has a schema to
        ' load into.
        GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Binds the typed field by table name. If no table called 740_083 exists, the field stays
    ''' Nothing and the column binding is skipped instead of failing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_083 = CType(Me.Tables("740_083"), _740_083DataTable)

        If Not (Me.dt740_083 Is Nothing) Then Me.dt740_083.InitVars()
    End Sub

    ''' <summary>
    ''' Sets the set name and turns constraint checking on, then creates the table, whose own
    ''' constructor builds the columns and the key, and adds it to the set.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_083"
        Me.EnforceConstraints = True

        Me.dt740_083 = New _740_083DataTable
        MyBase.Tables.Add(Me.dt740_083)
    End Sub


    ''' <summary>
    ''' Returning False tells designer and property serialization not to persist the Tables
    ''' collection, because the tables are recreated by InitClass or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables. The set declares no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly, or Nothing if none does. GetType(_740_083DataTable) finds the typed table, while
    ''' GetType(DataTable) finds nothing because the comparison ignores base types.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable

        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Typed reference to the set's table, set by InitClass or InitVars. It is Nothing when a
    ''' deserialized schema had no table of that name.
    ''' </summary>
    Private dt740_083 As _740_083DataTable
    Public ReadOnly Property _740_083() As _740_083DataTable
        Get
            Return Me.dt740_083
        End Get
    End Property


    Public Overrides Function Clone() As System.Data.DataSet
        Dim ods As ds740_083

        ' The base Clone copies schema only, with no rows, and the copy holds its own table
        ' object. InitVars must rebind the typed field to the copy's table.
        ods = CType(MyBase.Clone(), ds740_083)

        ods.InitVars()
        Return ods
    End Function

    ''' <summary>
    ''' Typed table for 740_083. Besides the DataTableBase members, it gives typed access to its
    ''' columns and rows, a key lookup, and row enumeration through IEnumerable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_083DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Col private"

        ''' <summary>
        ''' Column fields are filled either by InitClass, when the table builds its own schema, or
        ''' by InitVars, when the columns come from a merge or clone. Until one of them runs they
        ''' are Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCalcolo As DataColumn
        Private dcTrasp As DataColumn
        Private dcCodFisCont As DataColumn
        Private dcDenom1 As DataColumn
        Private dcSoggNoRes As DataColumn
        Private dcRip_M As DataColumn
        Private dcR1_ReddImp As DataColumn
        Private dcR1_UtDistr As DataColumn
        Private dcR2_SalIni As DataColumn
        Private dcR2_ImpAppl As DataColumn
        Private dcR2_Com6Man As DataColumn
        Private dcR2_Com6 As DataColumn
        Private dcR2_Com7Man As DataColumn
        Private dcR2_Com7 As DataColumn
        Private dcR2_SalFin As DataColumn
        Private dcRipUti_UtiDistr As DataColumn
        Private dcRipUti_ReddPrec As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

        ''' <summary>
        ''' Builds the columns and key first, then sets the base settings. The other constructor
        ''' repeats the same five settings, so tables created on both paths end up configured alike.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_083")
            Me.InitClass()

            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Unlike the parameterless constructor, this one never runs InitClass, so the new table
        ''' starts with no columns and no key, and the passed table only lends its name.
        ''' Columns and the primary key arrive when the data set merges the schema. The column
        ''' fields stay Nothing until InitVars runs.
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
        ''' Rebinds every column field by name. Each name here must match the one used in InitClass.
        ''' A name missing from Columns leaves its field Nothing, and the matching column and row
        ''' properties then have no column to work with.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcKeyCodFis = Me.Columns("KeyCodFis")
            Me.dcCalcolo = Me.Columns("Calcolo")
            Me.dcTrasp = Me.Columns("Trasp")
            Me.dcCodFisCont = Me.Columns("CodFisCont")
            Me.dcDenom1 = Me.Columns("Denom1")
            Me.dcSoggNoRes = Me.Columns("SoggNoRes")
            Me.dcRip_M = Me.Columns("Rip_M")
            Me.dcR1_ReddImp = Me.Columns("R1_ReddImp")
            Me.dcR1_UtDistr = Me.Columns("R1_UtDistr")
            Me.dcR2_SalIni = Me.Columns("R2_SalIni")
            Me.dcR2_ImpAppl = Me.Columns("R2_ImpAppl")
            Me.dcR2_Com6Man = Me.Columns("R2_Com6Man")
            Me.dcR2_Com6 = Me.Columns("R2_Com6")
            Me.dcR2_Com7Man = Me.Columns("R2_Com7Man")
            Me.dcR2_Com7 = Me.Columns("R2_Com7")
            Me.dcR2_SalFin = Me.Columns("R2_SalFin")
            Me.dcRipUti_UtiDistr = Me.Columns("RipUti_UtiDistr")
            Me.dcRipUti_ReddPrec = Me.Columns("RipUti_ReddPrec")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' The order of Columns.Add fixes the ordinal positions: FLAG is column 0 and Sys_NumDic is
        ''' column 28, so reordering these blocks changes column indexes for any code that reads by
        ''' position.
        ''' </summary>
        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With MaxLength set, ADO.NET rejects a longer string with an ArgumentException when
            ' it is stored. FLAG accepts "S" but not "SI", and DatVar (6) accepts "123456" but not
            ' "1234567".
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is only a tag stored on the column for other code to read.
            ' It creates no key by itself; the key comes from the constraint at the end of this
            ' method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(Me.dcChiaveMov)

            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 16
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(Me.dcKeyCodFis)

            ' The Int16 columns have no length limit; the row setters for Calcolo, Trasp and Rip_M
            ' limit them to their listed values instead.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcolo)

            Me.dcTrasp = New DataColumn("Trasp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTrasp)

            Me.dcCodFisCont = New DataColumn("CodFisCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisCont.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisCont)

            Me.dcDenom1 = New DataColumn("Denom1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenom1.MaxLength = 50
            Me.Columns.Add(Me.dcDenom1)

            Me.dcSoggNoRes = New DataColumn("SoggNoRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSoggNoRes.MaxLength = 1
            Me.Columns.Add(Me.dcSoggNoRes)

            Me.dcRip_M = New DataColumn("Rip_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRip_M)

            ' The amount columns are Int64 and nullable. Reading them goes through the base helper
            ' with a sign flag, as the paired row properties show.
            Me.dcR1_ReddImp = New DataColumn("R1_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcR1_ReddImp)

            Me.dcR1_UtDistr = New DataColumn("R1_UtDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcR1_UtDistr)

            Me.dcR2_SalIni = New DataColumn("R2_SalIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcR2_SalIni)

            Me.dcR2_ImpAppl = New DataColumn("R2_ImpAppl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcR2_ImpAppl)

            Me.dcR2_Com6Man = New DataColumn("R2_Com6Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcR2_Com6Man)

            Me.dcR2_Com6 = New DataColumn("R2_Com6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcR2_Com6)

            Me.dcR2_Com7Man = New DataColumn("R2_Com7Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcR2_Com7Man)

            Me.dcR2_Com7 = New DataColumn("R2_Com7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcR2_Com7)

            Me.dcR2_SalFin = New DataColumn("R2_SalFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcR2_SalFin)

            Me.dcRipUti_UtiDistr = New DataColumn("RipUti_UtiDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRipUti_UtiDistr)

            Me.dcRipUti_ReddPrec = New DataColumn("RipUti_ReddPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRipUti_ReddPrec)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            ' AutoIncrement with seed 1 and step 1 numbers the rows of this table 1, 2, 3 and so
            ' on as they are created. So although AllowDBNull is False, new rows never start empty
            ' here.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1

            Me.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Not nullable and with no default or autoincrement, so Sys_NumDic must be set before
            ' the row is added to the table, or the add fails.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)


            ' Passing True makes these five columns the table's PrimaryKey, in this order, which
            ' also makes them non-nullable. Rows.Find in FindByKey depends on this order, and
            ' while constraints are enforced a second row with the same five values raises a
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_083", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' The column accessors return the cached fields, so on a table filled by merge or clone
        ''' they return Nothing until InitVars has run.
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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property TraspColumn() As DataColumn
            Get
                Return Me.dcTrasp
            End Get
        End Property

        Public ReadOnly Property CodFisContColumn() As DataColumn
            Get
                Return Me.dcCodFisCont
            End Get
        End Property

        Public ReadOnly Property Denom1Column() As DataColumn
            Get
                Return Me.dcDenom1
            End Get
        End Property

        Public ReadOnly Property SoggNoResColumn() As DataColumn
            Get
                Return Me.dcSoggNoRes
            End Get
        End Property

        Public ReadOnly Property Rip_MColumn() As DataColumn
            Get
                Return Me.dcRip_M
            End Get
        End Property

        Public ReadOnly Property R1_ReddImpColumn() As DataColumn
            Get
                Return Me.dcR1_ReddImp
            End Get
        End Property

        Public ReadOnly Property R1_UtDistrColumn() As DataColumn
            Get
                Return Me.dcR1_UtDistr
            End Get
        End Property

        Public ReadOnly Property R2_SalIniColumn() As DataColumn
            Get
                Return Me.dcR2_SalIni
            End Get
        End Property

        Public ReadOnly Property R2_ImpApplColumn() As DataColumn
            Get
                Return Me.dcR2_ImpAppl
            End Get
        End Property

        Public ReadOnly Property R2_Com6ManColumn() As DataColumn
            Get
                Return Me.dcR2_Com6Man
            End Get
        End Property

        Public ReadOnly Property R2_Com6Column() As DataColumn
            Get
                Return Me.dcR2_Com6
            End Get
        End Property

        Public ReadOnly Property R2_Com7ManColumn() As DataColumn
            Get
                Return Me.dcR2_Com7Man
            End Get
        End Property

        Public ReadOnly Property R2_Com7Column() As DataColumn
            Get
                Return Me.dcR2_Com7
            End Get
        End Property

        Public ReadOnly Property R2_SalFinColumn() As DataColumn
            Get
                Return Me.dcR2_SalFin
            End Get
        End Property

        Public ReadOnly Property RipUti_UtiDistrColumn() As DataColumn
            Get
                Return Me.dcRipUti_UtiDistr
            End Get
        End Property

        Public ReadOnly Property RipUti_ReddPrecColumn() As DataColumn
            Get
                Return Me.dcRipUti_ReddPrec
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Number of rows currently in the collection, including rows marked deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast always holds for rows of this table because NewRowFromBuilder creates every row
        ''' as _740_083Row. An index outside 0 to Count - 1 raises an exception from the Rows
        ''' collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_083Row
            Get
                Return CType(Me.Rows(index), _740_083Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies only the schema into a new instance of this type, with new column
        ''' objects. InitVars rebinds the fields to them, just as the set's Clone does for its
        ''' table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim odt As _740_083DataTable

            odt = CType(MyBase.Clone(), _740_083DataTable)

            odt.InitVars()

            Return odt
        End Function

        ''' <summary>
        ''' The new row is detached: it already carries the next Sys_Identity value, but it is not
        ''' in Rows and is not checked against the key until Add_740_083Row is called.
        ''' </summary>
        Public Function New_740_083Row() As _740_083Row
            Return CType(Me.NewRow, _740_083Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately rather than leaving it
        ''' marked deleted, so change tracking keeps no deleted version of it.
        ''' </summary>
        Public Sub Remove_740_083Row(ByVal row As _740_083Row)
            Me.Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' Adding runs the column and key checks: a missing Sys_NumDic, a null key column or a
        ''' duplicate five-part key makes the add fail and leaves the table unchanged.
        ''' </summary>
        Public Sub Add_740_083Row(ByVal row As _740_083Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying row collection. The items are _740_083Row objects but are
        ''' handed out as Object, so For Each callers need a cast or a typed loop variable.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Row factory used by NewRow and by rows created while data is loaded. Returning the typed
        ''' row here is what makes the casts in Item and New_740_083Row hold.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_083Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type to use when it builds arrays of rows.
        ''' </summary>
        Protected Overloads Overrides Function GetRowType() As System.Type
            Return GetType(_740_083Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the key order set in InitClass. FindByKey("A1", "B", "C", "M1",
        ''' "001") matches only the row with exactly those five values and returns Nothing when none
        ''' does; a table whose merged schema has no primary key makes Find raise an exception.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_083Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_083Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row of 740_083. Each property reads or writes one column through helpers of the base
    ''' row class, using the column objects cached by the owning table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_083Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, cast once so each property can reach its column objects directly.
        ''' </summary>
        Private dt740_083 As _740_083DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The table is cached so each property reaches its column objects without casting
            ' Table every time.
            Me.dt740_083 = CType(Me.Table, _740_083DataTable)
        End Sub

        ''' <summary>
        ''' Every string property follows this pattern: the getter passes the row's current value
        ''' and the column name to GetFieldString, and the setter passes the current value, the new
        ''' value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.FLAGColumn), Me.dt740_083.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.FLAGColumn), Value, Me.dt740_083.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.DatVarColumn), Me.dt740_083.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.DatVarColumn), Value, Me.dt740_083.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.OraVarColumn), Me.dt740_083.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.OraVarColumn), Value, Me.dt740_083.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.FlagEditColumn), Me.dt740_083.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.FlagEditColumn), Value, Me.dt740_083.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is one of the five key columns, so changing it on a row already in the
        ''' table rechecks the key and can raise a ConstraintException on a clash.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.ChiavePadreDicColumn), Me.dt740_083.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.ChiavePadreDicColumn), Value, Me.dt740_083.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.ChiavePadreCustomColumn), Me.dt740_083.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.ChiavePadreCustomColumn), Value, Me.dt740_083.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.ChiaveCustomColumn), Me.dt740_083.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.ChiaveCustomColumn), Value, Me.dt740_083.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.ChiaveMovColumn), Me.dt740_083.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.ChiaveMovColumn), Value, Me.dt740_083.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.KeyCodFisColumn), Me.dt740_083.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.KeyCodFisColumn), Value, Me.dt740_083.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short properties read through GetFieldShort. This setter checks the new value by looking
        ''' for its text inside "0|1".
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_083.CalcoloColumn), Me.dt740_083.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value 1 gives "1", which is found, so it is stored. Value 2 gives "2", which is
                ' not found, so a message box is shown, nothing is written and no exception is
                ' raised, leaving the previous value in place.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_083", Value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_083.CalcoloColumn), Value, Me.dt740_083.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Allowed values are 0, 1 and 2. Value 12 gives "12", which does not occur in "0|1|2", so
        ''' it is rejected with a message while the field keeps its old value.
        ''' </summary>
        Public Property Trasp() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_083.TraspColumn), Me.dt740_083.TraspColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Trasp della tabella 740_083", Value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_083.TraspColumn), Value, Me.dt740_083.TraspColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain string setter with no list check; the 16-character limit set on the column in
        ''' InitClass is the only length rule on this field.
        ''' </summary>
        Public Property CodFisCont() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.CodFisContColumn), Me.dt740_083.CodFisContColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.CodFisContColumn), Value, Me.dt740_083.CodFisContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No list check here either; the column's 50-character limit from InitClass applies to the
        ''' text.
        ''' </summary>
        Public Property Denom1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.Denom1Column), Me.dt740_083.Denom1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.Denom1Column), Value, Me.dt740_083.Denom1Column.ColumnName)
            End Set
        End Property

        Public Property SoggNoRes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.SoggNoResColumn), Me.dt740_083.SoggNoResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.SoggNoResColumn), Value, Me.dt740_083.SoggNoResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same "0|1" check as Calcolo, so only 0 and 1 reach the column and any other
        ''' value only produces the message.
        ''' </summary>
        Public Property Rip_M() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_083.Rip_MColumn), Me.dt740_083.Rip_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rip_M della tabella 740_083", Value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_083.Rip_MColumn), Value, Me.dt740_083.Rip_MColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int64 properties come in pairs. The parameterless getter always passes False as the last
        ''' GetFieldlong argument, and the overload below lets the caller choose that flag.
        ''' </summary>
        Public Property R1_ReddImp() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R1_ReddImpColumn), Me.dt740_083.R1_ReddImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.R1_ReddImpColumn), Value, Me.dt740_083.R1_ReddImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of R1_ReddImp that forwards the caller's bolNegative to GetFieldlong.
        ''' Writes still go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property R1_ReddImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R1_ReddImpColumn), Me.dt740_083.R1_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R1_UtDistr() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R1_UtDistrColumn), Me.dt740_083.R1_UtDistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.R1_UtDistrColumn), Value, Me.dt740_083.R1_UtDistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R1_UtDistr(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R1_UtDistrColumn), Me.dt740_083.R1_UtDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R2_SalIni() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_SalIniColumn), Me.dt740_083.R2_SalIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.R2_SalIniColumn), Value, Me.dt740_083.R2_SalIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_SalIni(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_SalIniColumn), Me.dt740_083.R2_SalIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R2_ImpAppl() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_ImpApplColumn), Me.dt740_083.R2_ImpApplColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.R2_ImpApplColumn), Value, Me.dt740_083.R2_ImpApplColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_ImpAppl(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_ImpApplColumn), Me.dt740_083.R2_ImpApplColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R2_Com6Man and R2_Com6 are separate columns with separate setters, so writing one never
        ''' changes the other.
        ''' </summary>
        Public Property R2_Com6Man() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_Com6ManColumn), Me.dt740_083.R2_Com6ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.R2_Com6ManColumn), Value, Me.dt740_083.R2_Com6ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_Com6Man(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_Com6ManColumn), Me.dt740_083.R2_Com6ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R2_Com6() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_Com6Column), Me.dt740_083.R2_Com6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.R2_Com6Column), Value, Me.dt740_083.R2_Com6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_Com6(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_Com6Column), Me.dt740_083.R2_Com6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R2_Com7Man() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_Com7ManColumn), Me.dt740_083.R2_Com7ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.R2_Com7ManColumn), Value, Me.dt740_083.R2_Com7ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_Com7Man(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_Com7ManColumn), Me.dt740_083.R2_Com7ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R2_Com7() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_Com7Column), Me.dt740_083.R2_Com7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.R2_Com7Column), Value, Me.dt740_083.R2_Com7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_Com7(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_Com7Column), Me.dt740_083.R2_Com7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern: R2_SalFin is stored only as assigned, with no link in this class to
        ''' the other R2_ columns.
        ''' </summary>
        Public Property R2_SalFin() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_SalFinColumn), Me.dt740_083.R2_SalFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.R2_SalFinColumn), Value, Me.dt740_083.R2_SalFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R2_SalFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.R2_SalFinColumn), Me.dt740_083.R2_SalFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both RipUti_ properties follow the same Int64 pair pattern, with False as the default
        ''' flag on the plain getter.
        ''' </summary>
        Public Property RipUti_UtiDistr() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.RipUti_UtiDistrColumn), Me.dt740_083.RipUti_UtiDistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.RipUti_UtiDistrColumn), Value, Me.dt740_083.RipUti_UtiDistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipUti_UtiDistr(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.RipUti_UtiDistrColumn), Me.dt740_083.RipUti_UtiDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RipUti_ReddPrec() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.RipUti_ReddPrecColumn), Me.dt740_083.RipUti_ReddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt740_083.RipUti_ReddPrecColumn), Value, Me.dt740_083.RipUti_ReddPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RipUti_ReddPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_083.RipUti_ReddPrecColumn), Me.dt740_083.RipUti_ReddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the last of the five key columns. A change on an attached row is rechecked
        ''' against the key, and its column holds at most 3 characters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_083.Sys_NumArcColumn), Me.dt740_083.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt740_083.Sys_NumArcColumn), Value, Me.dt740_083.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads through GetFieldInt. The setter can overwrite the autoincrement value, and the
        ''' table puts no uniqueness rule on this column, so two rows can end up with the same
        ''' number.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_083.Sys_IdentityColumn), Me.dt740_083.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dt740_083.Sys_IdentityColumn), Value, Me.dt740_083.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic is not nullable, so this setter must run on a new row before Add_740_083Row.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_083.Sys_NumDicColumn), Me.dt740_083.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(Me.dt740_083.Sys_NumDicColumn), Value, Me.dt740_083.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

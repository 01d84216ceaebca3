' Defines a strongly typed DataSet that holds one table, "740_197". The table class builds 29
' columns and a five-column primary key, and the row class exposes each column as a typed
' property. The DataSet builds its table either from code through InitClass or, during
' deserialization, from an XML schema carried in the serialization info. After that, InitVars
' rebinds the cached table and column fields to whatever columns now exist. Row properties reach
' their cells only through those cached DataColumn fields, so InitClass or InitVars must have run
' on the owning table before any row property is used, and both Clone methods repeat InitVars for
' the same reason.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Data
Imports System.Xml


''' <summary>
''' Serializable so it can travel through binary or remoting serialization, with the protected
''' constructor below restoring it; DebuggerStepThrough makes the debugger step over these members
''' instead of stopping inside them.
''' </summary>
<Serializable(), DebuggerStepThrough()>
        Public Class ds740_197
    Inherits DataSetBase

        'Class Constructor 
        Public Sub New()
        ' Default construction path: after the base constructor, InitClass creates the typed table
        ' together with all its columns and its key.
        MyBase.New
            InitClass()
        End Sub

        'Class Constructor specializzato per la deserializzazione
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New
            ' Reads the schema stored under the "XmlSchema" key. When present, it is parsed into a
            ' throwaway DataSet so its layout can be copied; when absent, the else branch builds
            ' the table from code instead.
            Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
            If (Not (strSchema) Is Nothing) Then
                Dim ds As DataSet = New DataSet
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                ' A typed table is created only if the schema actually contains a table named
                ' "740_197"; with any other schema no typed table is registered, and InitVars
                ' later leaves the cached field as Nothing.
                If (Not (ds.Tables("740_197")) Is Nothing) Then
                    ' The typed table is registered before the merge so that Merge finds an
                    ' existing table with this name and adds the schema's columns to it, rather
                    ' than creating a plain DataTable. The constructor used here copies only the
                    ' name, so the table starts without columns.
                    Tables.Add(New _740_197DataTable(ds.Tables("740_197")))
                End If

                ' Name and constraint mode come from the deserialized schema here, not from the
                ' values InitClass would set.
                Me.DataSetName = ds.DataSetName
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add adds the temporary
                ' DataSet's missing structure to the matching tables of this one; the temporary
                ' DataSet holds no rows, so only structure is transferred.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                ' Must follow the merge: before it the typed table has no columns, and every
                ' column lookup in its InitVars would return Nothing.
                InitVars()
            Else
                ' No schema in the stream: falls back to the same layout the parameterless
                ' constructor builds.
                InitClass()
            End If

        ' Runs last because it loads the serialized data into the tables prepared above, so table
        ' and columns must already be in place.
        MyBase.GetSerializationData(info, context)
        End Sub

        'inizializza variabili-oggetto per le tabelle
        Friend Overloads Sub InitVars()
            ' Rebinds the cached table field by looking up the table by name. If no such table
            ' exists, CType of Nothing yields Nothing and the table's own InitVars is skipped. A
            ' table with this name that is not a _740_197DataTable makes CType throw
            ' InvalidCastException.
            dt740_197 = CType(Tables("740_197"), _740_197DataTable)
            If (Not (dt740_197) Is Nothing) Then
                ' The table-level InitVars rebinds each cached column field by column name, which
                ' row properties need before they can read or write.
                dt740_197.InitVars()
            End If
        End Sub

        'inizializza globalmente lo oggetto
        Private Overloads Sub InitClass()
        ' Applies only to instances built from code; the deserialization constructor takes name
        ' and constraint mode from the schema instead.
        DataSetName = "ds740_197"
        ' With constraints enforced, the table's unique key is checked as rows are added or key
        ' values change. For example, a second row with the same five key values raises
        ' ConstraintException.
        EnforceConstraints = True

            ' The parameterless table constructor runs its own InitClass, so the table arrives
            ' complete. Adding it to Tables makes it reachable by name for InitVars and by type
            ' for GetTabellaByType.
            dt740_197 = New _740_197DataTable()
            Tables.Add(dt740_197)
        End Sub

        'Determina se le tabelle debbano essere serializzate
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False keeps the Tables collection out of design-time serialization; the
            ' structure is recreated by InitClass whenever an instance is built.
            Return False
        End Function

        'Determina se le relazioni debbano essere serializzate
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Same as for Tables; InitClass creates no relations, so there is nothing to persist.
            Return False
        End Function

        ''' <summary>
        ''' Returns the first table whose runtime type is exactly objtype. In this DataSet only
        ''' GetType(_740_197DataTable) can find anything, and a base type such as DataTable matches
        ''' nothing.
        ''' </summary>
        Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
            Dim obj As DataTable

            For Each obj In Tables
                ' This calls the shared Object.Equals(a, b) through a Type instance, so
                ' GetType(DataTable) takes no part in the test. The comparison is between the
                ' table's own runtime type and objtype, and an objtype of Nothing never matches.
                If GetType(DataTable).Equals(obj.GetType, objtype) Then
                    Return obj
                End If
            Next

            ' Reached when no table has exactly the requested type.
            Return Nothing
        End Function

        'ritorna la tabella: _740_197
        Public ReadOnly Property _740_197() As _740_197DataTable
            Get
                ' Nothing until InitClass or InitVars has assigned the field, and it stays Nothing
                ' after deserializing a schema without a "740_197" table.
                Return dt740_197
            End Get
        End Property

        Public Overrides Function Clone() As DataSet
        ' The base clone produces a new ds740_197 with the same structure and no rows.
        Dim cln As ds740_197 = CType(MyBase.Clone, ds740_197)
        ' Reassigns the cached table field from the clone's own Tables collection, so _740_197 on
        ' the clone returns a table that actually belongs to the clone.
        cln.InitVars
        Return cln
        End Function

        ''' <summary>
        ''' Cached typed table behind _740_197, kept in step with Tables by InitClass, InitVars and
        ''' Clone.
        ''' </summary>
        Private dt740_197 As _740_197DataTable

#Region " Classi DataRow e DataTable Tipizzate "
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
        <DebuggerStepThrough()>
        Public Class _740_197DataTable
            Inherits DataTableBase
            Implements System.Collections.IEnumerable


#Region "DataColumns fields"
            ''' <summary>
            ''' Cached column references, one per column, filled by InitClass when the table is
            ''' built from code or by InitVars when the columns come from a schema or a clone. Every
            ''' row property reads and writes through these fields.
            ''' </summary>
            Private dcFLAG As DataColumn
            Private dcDatVar As DataColumn
            Private dcOraVar As DataColumn
            Private dcFlagEdit As DataColumn
            Private dcChiavePadreDic As DataColumn
            Private dcChiavePadreCustom As DataColumn
            Private dcChiaveCustom As DataColumn
            Private dcCodEst As DataColumn
            Private dcDenom As DataColumn
            Private dcCodIdEst As DataColumn
            Private dcRipAutomatico As DataColumn
            Private dcEccImpNaz As DataColumn
            Private dcEccImpEst As DataColumn
            Private dcCredito As DataColumn
            Private dcEccImpNazRes As DataColumn
            Private dcEccImpEstRes As DataColumn
            Private dcEccImpNaz_IIA As DataColumn
            Private dcEccImpEst_IIA As DataColumn
            Private dcCalcolo As DataColumn
            Private dcEccImpNaz_Acc As DataColumn
            Private dcEccImpEst_Acc As DataColumn
            Private dcCredito_Acc As DataColumn
            Private dcEccImpNazRes_Acc As DataColumn
            Private dcEccImpEstRes_Acc As DataColumn
            Private dcEccImpNaz_IIA_Acc As DataColumn
            Private dcEccImpEst_IIA_Acc As DataColumn
            Private dcSys_NumArc As DataColumn
            Private dcSys_Identity As DataColumn
            Private dcSys_NumDic As DataColumn
#End Region


            ''' <summary>
            ''' Builds a complete table: InitClass adds all columns and the key before the
            ''' base-class settings are assigned.
            ''' </summary>
            Friend Sub New()
            MyBase.new("740_197")
            InitClass()
            ' Both constructors assign the same five base-class settings, so a table built from
            ' code and one rebuilt from a schema carry identical values.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

            ''' <summary>
            ''' Copies only the name of the given table; no columns, constraints or rows are taken
            ''' from it. The caller has to bring the columns in, as the DataSet's deserialization
            ''' constructor does with Merge, and then call InitVars.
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
            ''' Looks up each column by name. DataColumnCollection returns Nothing for an unknown
            ''' name, so a column missing from a schema leaves its field and its ...Column property
            ''' as Nothing, and the matching row property then fails when used.
            ''' </summary>
            Friend Sub InitVars()
                dcFLAG = MyBase.Columns("FLAG")
                dcDatVar = MyBase.Columns("DatVar")
                dcOraVar = MyBase.Columns("OraVar")
                dcFlagEdit = MyBase.Columns("FlagEdit")
                dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
                dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
                dcChiaveCustom = MyBase.Columns("ChiaveCustom")
                dcCodEst = MyBase.Columns("CodEst")
                dcDenom = MyBase.Columns("Denom")
                dcCodIdEst = MyBase.Columns("CodIdEst")
                dcRipAutomatico = MyBase.Columns("RipAutomatico")
                dcEccImpNaz = MyBase.Columns("EccImpNaz")
                dcEccImpEst = MyBase.Columns("EccImpEst")
                dcCredito = MyBase.Columns("Credito")
                dcEccImpNazRes = MyBase.Columns("EccImpNazRes")
                dcEccImpEstRes = MyBase.Columns("EccImpEstRes")
                dcEccImpNaz_IIA = MyBase.Columns("EccImpNaz_IIA")
                dcEccImpEst_IIA = MyBase.Columns("EccImpEst_IIA")
                dcCalcolo = MyBase.Columns("Calcolo")
                dcEccImpNaz_Acc = MyBase.Columns("EccImpNaz_Acc")
                dcEccImpEst_Acc = MyBase.Columns("EccImpEst_Acc")
                dcCredito_Acc = MyBase.Columns("Credito_Acc")
                dcEccImpNazRes_Acc = MyBase.Columns("EccImpNazRes_Acc")
                dcEccImpEstRes_Acc = MyBase.Columns("EccImpEstRes_Acc")
                dcEccImpNaz_IIA_Acc = MyBase.Columns("EccImpNaz_IIA_Acc")
                dcEccImpEst_IIA_Acc = MyBase.Columns("EccImpEst_IIA_Acc")
                dcSys_NumArc = MyBase.Columns("Sys_NumArc")
                dcSys_Identity = MyBase.Columns("Sys_Identity")
                dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            End Sub

            ''' <summary>
            ''' The columns are added in the order below, which fixes their ordinal positions. The
            ''' unique constraint comes last because it needs all five of its columns to be in the
            ''' table already.
            ''' </summary>
            Private Sub InitClass()
                dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
                ' MaxLength on a string column makes assigning a longer value throw
                ' ArgumentException; for example FLAG accepts "A" but rejects "AB".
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
                ' "PK" is an extended property only and creates no constraint. Six columns carry
                ' it: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, CodEst, Denom and
                ' RipAutomatico. This set differs from the five columns of the primary key created
                ' at the end of InitClass.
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
                dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
                dcCodEst.MaxLength = 3
                dcCodEst.ExtendedProperties.Add("PK", True)
                MyBase.Columns.Add(dcCodEst)
                dcDenom = New DataColumn("Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
                ' Denom takes up to 60 characters, the longest limit in this table.
                dcDenom.MaxLength = 60
                dcDenom.ExtendedProperties.Add("PK", True)
                MyBase.Columns.Add(dcDenom)
                dcCodIdEst = New DataColumn("CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
                ' CodIdEst allows up to 20 characters and carries no "PK" marker.
                dcCodIdEst.MaxLength = 20
                MyBase.Columns.Add(dcCodIdEst)
                dcRipAutomatico = New DataColumn("RipAutomatico", GetType(System.String), Nothing, System.Data.MappingType.Element)
                dcRipAutomatico.MaxLength = 1
                dcRipAutomatico.ExtendedProperties.Add("PK", True)
                MyBase.Columns.Add(dcRipAutomatico)
                ' The Int64 columns set neither MaxLength nor AllowDBNull, so they accept DBNull.
                ' Their row properties read them through GetFieldlong, and each has a read-only
                ' overload that takes a flag.
                dcEccImpNaz = New DataColumn("EccImpNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpNaz)
                dcEccImpEst = New DataColumn("EccImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpEst)
                dcCredito = New DataColumn("Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcCredito)
                dcEccImpNazRes = New DataColumn("EccImpNazRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpNazRes)
                dcEccImpEstRes = New DataColumn("EccImpEstRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpEstRes)
                dcEccImpNaz_IIA = New DataColumn("EccImpNaz_IIA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpNaz_IIA)
                dcEccImpEst_IIA = New DataColumn("EccImpEst_IIA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpEst_IIA)
                ' Calcolo is the only Int16 column; its row property uses GetFieldShort and has no
                ' flag overload.
                dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcCalcolo)
                dcEccImpNaz_Acc = New DataColumn("EccImpNaz_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpNaz_Acc)
                dcEccImpEst_Acc = New DataColumn("EccImpEst_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpEst_Acc)
                dcCredito_Acc = New DataColumn("Credito_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcCredito_Acc)
                dcEccImpNazRes_Acc = New DataColumn("EccImpNazRes_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpNazRes_Acc)
                dcEccImpEstRes_Acc = New DataColumn("EccImpEstRes_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpEstRes_Acc)
                dcEccImpNaz_IIA_Acc = New DataColumn("EccImpNaz_IIA_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpNaz_IIA_Acc)
                dcEccImpEst_IIA_Acc = New DataColumn("EccImpEst_IIA_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(dcEccImpEst_IIA_Acc)
                dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                ' Sys_NumArc allows at most 3 characters and is the fourth column of the primary
                ' key.
                dcSys_NumArc.MaxLength = 3
                MyBase.Columns.Add(dcSys_NumArc)
                dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                dcSys_Identity.AllowDBNull = False
                ' Auto-increment fills Sys_Identity when a row is created by NewRow: with seed 1
                ' and step 1, the first new row gets 1, the next 2, then 3, independent of the
                ' other key columns.
                dcSys_Identity.AutoIncrement = True
                dcSys_Identity.AutoIncrementSeed = 1
                dcSys_Identity.AutoIncrementStep = 1
                MyBase.Columns.Add(dcSys_Identity)
                dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                ' Sys_NumDic is required and has neither a default nor auto-increment, so adding a
                ' row without setting it fails with NoNullAllowedException.
                dcSys_NumDic.AllowDBNull = False
                MyBase.Columns.Add(dcSys_NumDic)
                ' A UniqueConstraint created with isPrimaryKey True becomes the table's primary
                ' key, over ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc and
                ' Sys_Identity in that order. Rows.Find in FindByKey expects its values in this
                ' same order. Because Sys_Identity auto-increments, two new rows that share the
                ' first four values still differ, for example with identities 1 and 2.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_197", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
            End Sub


#Region "Metodi Pubblici di accesso alle colonne "
            ''' <summary>
            ''' Each accessor returns its cached field. It returns Nothing until InitClass or
            ''' InitVars has run, or when InitVars found no column with that name.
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

            Public ReadOnly Property CodEstColumn() As DataColumn
                Get
                    Return dcCodEst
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

            Public ReadOnly Property RipAutomaticoColumn() As DataColumn
                Get
                    Return dcRipAutomatico
                End Get
            End Property

            Public ReadOnly Property EccImpNazColumn() As DataColumn
                Get
                    Return dcEccImpNaz
                End Get
            End Property

            Public ReadOnly Property EccImpEstColumn() As DataColumn
                Get
                    Return dcEccImpEst
                End Get
            End Property

            Public ReadOnly Property CreditoColumn() As DataColumn
                Get
                    Return dcCredito
                End Get
            End Property

            Public ReadOnly Property EccImpNazResColumn() As DataColumn
                Get
                    Return dcEccImpNazRes
                End Get
            End Property

            Public ReadOnly Property EccImpEstResColumn() As DataColumn
                Get
                    Return dcEccImpEstRes
                End Get
            End Property

            Public ReadOnly Property EccImpNaz_IIAColumn() As DataColumn
                Get
                    Return dcEccImpNaz_IIA
                End Get
            End Property

            Public ReadOnly Property EccImpEst_IIAColumn() As DataColumn
                Get
                    Return dcEccImpEst_IIA
                End Get
            End Property

            Public ReadOnly Property CalcoloColumn() As DataColumn
                Get
                    Return dcCalcolo
                End Get
            End Property

            Public ReadOnly Property EccImpNaz_AccColumn() As DataColumn
                Get
                    Return dcEccImpNaz_Acc
                End Get
            End Property

            Public ReadOnly Property EccImpEst_AccColumn() As DataColumn
                Get
                    Return dcEccImpEst_Acc
                End Get
            End Property

            Public ReadOnly Property Credito_AccColumn() As DataColumn
                Get
                    Return dcCredito_Acc
                End Get
            End Property

            Public ReadOnly Property EccImpNazRes_AccColumn() As DataColumn
                Get
                    Return dcEccImpNazRes_Acc
                End Get
            End Property

            Public ReadOnly Property EccImpEstRes_AccColumn() As DataColumn
                Get
                    Return dcEccImpEstRes_Acc
                End Get
            End Property

            Public ReadOnly Property EccImpNaz_IIA_AccColumn() As DataColumn
                Get
                    Return dcEccImpNaz_IIA_Acc
                End Get
            End Property

            Public ReadOnly Property EccImpEst_IIA_AccColumn() As DataColumn
                Get
                    Return dcEccImpEst_IIA_Acc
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

#End Region

            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them,
                    ' and excludes detached rows created by New_740_197Row but not yet added.
                    Return Me.Rows.Count
                End Get
            End Property

#Region "Metodi di gestione Table "

            Public Default ReadOnly Property Item(ByVal index As Integer) As _740_197Row
                Get
                    ' The index is zero-based over Rows, and an out-of-range index throws
                    ' IndexOutOfRangeException. The cast holds for rows this table creates,
                    ' because NewRowFromBuilder makes them _740_197Row.
                    Return CType(Rows(index), _740_197Row)
                End Get
            End Property

            Public Overrides Function Clone() As DataTable
            ' The base clone yields a _740_197DataTable with the same columns and constraints and
            ' no rows.
            Dim cln As _740_197DataTable = CType(MyBase.Clone, _740_197DataTable)
            ' Rebinds the cached column fields to the clone's own columns; without this, the
            ' clone's row properties would use columns that are not in the clone.
            cln.InitVars
                Return cln
            End Function

            Public Function New_740_197Row() As _740_197Row
                ' NewRow returns a detached typed row whose Sys_Identity already holds the next
                ' auto-increment value. The row is not part of Rows, and not checked against the
                ' key, until Add_740_197Row is called.
                Return CType(Me.NewRow, _740_197Row)
            End Function

            Public Sub Remove_740_197Row(ByVal row As _740_197Row)
                ' Rows.Remove takes the row out at once instead of marking it Deleted, so
                ' GetChanges and other change tracking have no deletion to report for it.
                Rows.Remove(row)
            End Sub

            Public Sub Add_740_197Row(ByVal row As _740_197Row)
                ' Rows.Add enforces the table rules at this point: a missing Sys_NumDic throws
                ' NoNullAllowedException, and a duplicate five-column key throws
                ' ConstraintException. A row from another table, or one already added, is rejected
                ' with ArgumentException.
                Rows.Add(row)
            End Sub

            Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
                ' Enumerates the underlying DataRow objects, including rows marked Deleted, so a
                ' For Each has to cast each item to _740_197Row.
                Return Me.Rows.GetEnumerator()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates passes through here, so NewRow, loads and merges
                ' all produce _740_197Row instances.
                Return New _740_197Row(builder)
            End Function

            Protected Overrides Function GetRowType() As System.Type
                ' Tells DataTable which element type to use when it builds typed row arrays, so
                ' those arrays hold _740_197Row.
                Return GetType(_740_197Row)
            End Function

#End Region


            ''' <summary>
            ''' Takes the key values in the primary-key order set by the unique constraint. It
            ''' returns Nothing when no row matches, and it looks only at rows that have been added
            ''' to the table.
            ''' </summary>
            Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_197Row
                Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_197Row)
            End Function
        End Class

        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <DebuggerStepThrough()>
        Public Class _740_197Row
            Inherits DataRowBase

            ''' <summary>
            ''' Owning table cached at construction; every property reaches its column through this
            ''' field rather than by looking up a column name.
            ''' </summary>
            Private dt740_197 As _740_197DataTable

            Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
                ' The CType succeeds because the row is created by
                ' _740_197DataTable.NewRowFromBuilder, so Me.Table is already that typed table.
                dt740_197 = CType(Me.Table, _740_197DataTable)
            End Sub

            ''' <summary>
            ''' Each getter hands the current cell and the column name to the base reader for the
            ''' column's type, and each setter hands the current cell, the new value and the column
            ''' name to SetField. All of them need the table's cached column fields to be set.
            ''' </summary>
            Public Property FLAG() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.FLAGColumn), dt740_197.FLAGColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    ' Assigning a string longer than the column's MaxLength is rejected by the
                    ' column itself, whatever SetField does with the value.
                    Me.SetField(Me(dt740_197.FLAGColumn), Value, dt740_197.FLAGColumn.ColumnName)
                End Set
            End Property

            Public Property DatVar() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.DatVarColumn), dt740_197.DatVarColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.DatVarColumn), Value, dt740_197.DatVarColumn.ColumnName)
                End Set
            End Property

            Public Property OraVar() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.OraVarColumn), dt740_197.OraVarColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.OraVarColumn), Value, dt740_197.OraVarColumn.ColumnName)
                End Set
            End Property

            Public Property FlagEdit() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.FlagEditColumn), dt740_197.FlagEditColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.FlagEditColumn), Value, dt740_197.FlagEditColumn.ColumnName)
                End Set
            End Property

            Public Property ChiavePadreDic() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.ChiavePadreDicColumn), dt740_197.ChiavePadreDicColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.ChiavePadreDicColumn), Value, dt740_197.ChiavePadreDicColumn.ColumnName)
                End Set
            End Property

            Public Property ChiavePadreCustom() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.ChiavePadreCustomColumn), dt740_197.ChiavePadreCustomColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.ChiavePadreCustomColumn), Value, dt740_197.ChiavePadreCustomColumn.ColumnName)
                End Set
            End Property

            Public Property ChiaveCustom() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.ChiaveCustomColumn), dt740_197.ChiaveCustomColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.ChiaveCustomColumn), Value, dt740_197.ChiaveCustomColumn.ColumnName)
                End Set
            End Property

            Public Property CodEst() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.CodEstColumn), dt740_197.CodEstColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.CodEstColumn), Value, dt740_197.CodEstColumn.ColumnName)
                End Set
            End Property

            Public Property Denom() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.DenomColumn), dt740_197.DenomColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.DenomColumn), Value, dt740_197.DenomColumn.ColumnName)
                End Set
            End Property

            Public Property CodIdEst() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.CodIdEstColumn), dt740_197.CodIdEstColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.CodIdEstColumn), Value, dt740_197.CodIdEstColumn.ColumnName)
                End Set
            End Property

            Public Property RipAutomatico() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.RipAutomaticoColumn), dt740_197.RipAutomaticoColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.RipAutomaticoColumn), Value, dt740_197.RipAutomaticoColumn.ColumnName)
                End Set
            End Property

            Public Property EccImpNaz() As System.Int64
                Get
                    ' The parameterless getter always passes False as the flag.
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNazColumn), dt740_197.EccImpNazColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpNazColumn), Value, dt740_197.EccImpNazColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Read-only overload that forwards bolNegative to GetFieldlong unchanged, so
            ''' EccImpNaz(False) returns the same value as EccImpNaz. Values can only be set through
            ''' the parameterless property.
            ''' </summary>
            Public ReadOnly Property EccImpNaz(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNazColumn), dt740_197.EccImpNazColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' Same pattern as EccImpNaz: a read/write property that passes False, plus a read-only
            ''' overload that forwards the flag.
            ''' </summary>
            Public Property EccImpEst() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEstColumn), dt740_197.EccImpEstColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpEstColumn), Value, dt740_197.EccImpEstColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpEst(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEstColumn), dt740_197.EccImpEstColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' Same read/write and flag pair as the other Int64 columns, here for Credito.
            ''' </summary>
            Public Property Credito() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.CreditoColumn), dt740_197.CreditoColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.CreditoColumn), Value, dt740_197.CreditoColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.CreditoColumn), dt740_197.CreditoColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' The ...Res, ..._IIA and ..._Acc properties below repeat this pattern, each bound to
            ''' its own cached column.
            ''' </summary>
            Public Property EccImpNazRes() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNazResColumn), dt740_197.EccImpNazResColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpNazResColumn), Value, dt740_197.EccImpNazResColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpNazRes(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNazResColumn), dt740_197.EccImpNazResColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property EccImpEstRes() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEstResColumn), dt740_197.EccImpEstResColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpEstResColumn), Value, dt740_197.EccImpEstResColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpEstRes(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEstResColumn), dt740_197.EccImpEstResColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property EccImpNaz_IIA() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNaz_IIAColumn), dt740_197.EccImpNaz_IIAColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpNaz_IIAColumn), Value, dt740_197.EccImpNaz_IIAColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpNaz_IIA(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNaz_IIAColumn), dt740_197.EccImpNaz_IIAColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property EccImpEst_IIA() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEst_IIAColumn), dt740_197.EccImpEst_IIAColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpEst_IIAColumn), Value, dt740_197.EccImpEst_IIAColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpEst_IIA(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEst_IIAColumn), dt740_197.EccImpEst_IIAColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property Calcolo() As System.Int16
                Get
                    ' Read through GetFieldShort, with no flag argument and no read-only overload,
                    ' unlike the Int64 properties.
                    Return Me.GetFieldShort(Me(dt740_197.CalcoloColumn), dt740_197.CalcoloColumn.ColumnName)
                End Get
                Set(ByVal Value As System.Int16)
                    Me.SetField(Me(dt740_197.CalcoloColumn), Value, dt740_197.CalcoloColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' The ..._Acc properties mirror the earlier Int64 properties on separate columns;
            ''' writing one does not change its counterpart.
            ''' </summary>
            Public Property EccImpNaz_Acc() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNaz_AccColumn), dt740_197.EccImpNaz_AccColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpNaz_AccColumn), Value, dt740_197.EccImpNaz_AccColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpNaz_Acc(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNaz_AccColumn), dt740_197.EccImpNaz_AccColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property EccImpEst_Acc() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEst_AccColumn), dt740_197.EccImpEst_AccColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpEst_AccColumn), Value, dt740_197.EccImpEst_AccColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpEst_Acc(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEst_AccColumn), dt740_197.EccImpEst_AccColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property Credito_Acc() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.Credito_AccColumn), dt740_197.Credito_AccColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.Credito_AccColumn), Value, dt740_197.Credito_AccColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property Credito_Acc(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.Credito_AccColumn), dt740_197.Credito_AccColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property EccImpNazRes_Acc() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNazRes_AccColumn), dt740_197.EccImpNazRes_AccColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpNazRes_AccColumn), Value, dt740_197.EccImpNazRes_AccColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpNazRes_Acc(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNazRes_AccColumn), dt740_197.EccImpNazRes_AccColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property EccImpEstRes_Acc() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEstRes_AccColumn), dt740_197.EccImpEstRes_AccColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpEstRes_AccColumn), Value, dt740_197.EccImpEstRes_AccColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpEstRes_Acc(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEstRes_AccColumn), dt740_197.EccImpEstRes_AccColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property EccImpNaz_IIA_Acc() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNaz_IIA_AccColumn), dt740_197.EccImpNaz_IIA_AccColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpNaz_IIA_AccColumn), Value, dt740_197.EccImpNaz_IIA_AccColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpNaz_IIA_Acc(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpNaz_IIA_AccColumn), dt740_197.EccImpNaz_IIA_AccColumn.ColumnName, bolNegative)
                End Get
            End Property

            Public Property EccImpEst_IIA_Acc() As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEst_IIA_AccColumn), dt740_197.EccImpEst_IIA_AccColumn.ColumnName, False)
                End Get
                Set(ByVal Value As System.Int64)
                    Me.SetField(Me(dt740_197.EccImpEst_IIA_AccColumn), Value, dt740_197.EccImpEst_IIA_AccColumn.ColumnName)
                End Set
            End Property

            Public ReadOnly Property EccImpEst_IIA_Acc(ByVal bolNegative As Boolean) As System.Int64
                Get
                    Return Me.GetFieldlong(Me(dt740_197.EccImpEst_IIA_AccColumn), dt740_197.EccImpEst_IIA_AccColumn.ColumnName, bolNegative)
                End Get
            End Property

            ''' <summary>
            ''' Sys_NumArc is part of the primary key. Changing it on a row already in the table
            ''' rechecks uniqueness and can raise ConstraintException.
            ''' </summary>
            Public Property Sys_NumArc() As System.String
                Get
                    Return Me.GetFieldString(Me(dt740_197.Sys_NumArcColumn), dt740_197.Sys_NumArcColumn.ColumnName)
                End Get
                Set(ByVal Value As System.String)
                    Me.SetField(Me(dt740_197.Sys_NumArcColumn), Value, dt740_197.Sys_NumArcColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Sys_Identity is normally filled by auto-increment when NewRow creates the row.
            ''' Setting it here overrides that value, and because it is a key column, the new value
            ''' must keep the five-column key unique.
            ''' </summary>
            Public Property Sys_Identity() As System.Int32
                Get
                    Return Me.GetFieldInt(Me(dt740_197.Sys_IdentityColumn), dt740_197.Sys_IdentityColumn.ColumnName)
                End Get
                Set(ByVal Value As System.Int32)
                    Me.SetField(Me(dt740_197.Sys_IdentityColumn), Value, dt740_197.Sys_IdentityColumn.ColumnName)
                End Set
            End Property

            ''' <summary>
            ''' Sys_NumDic must hold a value before the row is added, because the column does not
            ''' allow DBNull and has no default.
            ''' </summary>
            Public Property Sys_NumDic() As System.Int32
                Get
                    Return Me.GetFieldInt(Me(dt740_197.Sys_NumDicColumn), dt740_197.Sys_NumDicColumn.ColumnName)
                End Get
                Set(ByVal Value As System.Int32)
                    Me.SetField(Me(dt740_197.Sys_NumDicColumn), Value, dt740_197.Sys_NumDicColumn.ColumnName)
                End Set
            End Property

        End Class

#End Region

    End Class

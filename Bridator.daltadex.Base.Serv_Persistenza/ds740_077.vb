' Defines a typed, serializable DataSet that holds one table named 740_077, with a typed table
' class and a typed row class over it. The outer set builds the table in one of two ways:
' InitClass for a fresh instance, or the schema-reading constructor after deserialization. It then
' caches the table in a field through InitVars, and the table caches its columns the same way.
' Each row reads and writes its fields through the cached column objects of its owning table. Rows
' are keyed by a five-column unique constraint flagged as primary key, which FindByKey searches.
' Three Short setters accept only values from a fixed list.
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Serializable lets the set travel through the ISerializable constructor below, and
''' DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds740_077
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the only table, set by InitClass or by InitVars; it stays Nothing if a
    ''' deserialized schema has no table named 740_077.
    ''' </summary>
    Private dt740_077 As _740_077DataTable


#Region "Costruttori"
    ''' <summary>
    ''' A fresh instance gets its whole structure from code: table, columns, lengths and key.
    ''' </summary>
    Public Sub New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the structure is rebuilt from the XmlSchema entry when present, and
    ''' only then are the serialized rows loaded into it.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' The schema is parsed into a scratch DataSet only to read its structure; no row data
            ' is read here.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_077")) Is Nothing) Then
                ' The typed table is added empty, because its DataTable constructor copies only
                ' the name. Adding it before the merge makes Merge fill this typed instance with
                ' columns instead of adding a plain DataTable with the same name.
                Me.Tables.Add(New _740_077DataTable(ds.Tables("740_077")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings the schema's columns and constraints into this set;
            ' preserveChanges False.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the merge: before it the columns do not exist, and the cached fields
            ' would stay Nothing.
            Me.InitVars()
        Else
            ' No schema in the stream, so the structure comes from code as in the public
            ' constructor.
            Me.InitClass()
        End If
        ' Fills the existing structure with the serialized data, so it has to come after the table
        ' is in place.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table by name, then lets the table rebind its columns. If the table is
    ''' missing, the field becomes Nothing and the column step is skipped. It is needed whenever the
    ''' table object is replaced, as after deserialization or Clone.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_077 = CType(MyBase.Tables("740_077"), _740_077DataTable)
        If Not (Me.dt740_077 Is Nothing) Then
            Me.dt740_077.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_077"
        ' With EnforceConstraints True, the five-column key below is checked on every add or
        ' change, not deferred.
        Me.EnforceConstraints = True

        Me.dt740_077 = New _740_077DataTable()
        MyBase.Tables.Add(Me.dt740_077)
    End Sub
#End Region

#Region "Override Serializzazione"
    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a separate property; the
    ''' structure is recreated by InitClass or by the schema-reading constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this set defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares the exact runtime type, so a table of a subclass of objtype does not match. The
    ''' first match is returned, or Nothing when none matches. For example,
    ''' GetType(_740_077DataTable) returns the single table.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        For Each dt As DataTable In Tables
            If dt.GetType Is objtype Then
                Return CType(dt, DataTableBase)
            End If
        Next

        Return Nothing
    End Function
#End Region


#Region "Accessori a tabelle e tabelle nested"

    ''' <summary>
    ''' Returns the cached field, so it is Nothing whenever InitVars could not find the table by
    ''' name.
    ''' </summary>
    Public ReadOnly Property _740_077() As _740_077DataTable
        Get
            Return Me.dt740_077
        End Get
    End Property
#End Region
    ''' <summary>
    ''' The cloned set has the structure but no rows; InitVars points the copy's cached field at its
    ''' own table instead of leaving it unset.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim ds As ds740_077 = CType(MyBase.Clone(), ds740_077)
        ds.InitVars()
        Return ds
    End Function
#Region "Definizioni DataTable"

    ''' <summary>
    ''' Typed table: keeps one field per column so the row properties avoid name lookups, and forces
    ''' every row it creates to be a _740_077Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_077DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column fields are set either by InitClass, which creates the columns, or by InitVars,
        ''' which finds existing ones by name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_CR As DataColumn
        Private dcCR11ImpPro As DataColumn
        Private dcCR11CodFis As DataColumn
        Private dcCR11Rata As DataColumn
        Private dcCR11Rateazione As DataColumn
        Private dcCR11TotCre As DataColumn
        Private dcCR11QuotaAnn As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' InitClass builds the columns before the DataTableBase settings are stored; those
        ''' settings are only consumed by DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_077")
            Me.InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0

            MyBase.ProgramNs = "daltadex"


        End Sub

        ''' <summary>
        ''' Copies only the name of the given table, not its columns. The caller must supply the
        ''' columns, as the set's deserialization constructor does through Merge, and then call
        ''' InitVars.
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
        ''' Lookup by name: any column absent from the table leaves its field Nothing, and the
        ''' matching row property then has no column to work on.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_CR = MyBase.Columns("Calc_CR")
            Me.dcCR11ImpPro = MyBase.Columns("CR11ImpPro")
            Me.dcCR11CodFis = MyBase.Columns("CR11CodFis")
            Me.dcCR11Rata = MyBase.Columns("CR11Rata")
            Me.dcCR11Rateazione = MyBase.Columns("CR11Rateazione")
            Me.dcCR11TotCre = MyBase.Columns("CR11TotCre")
            Me.dcCR11QuotaAnn = MyBase.Columns("CR11QuotaAnn")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' MaxLength is enforced by ADO.NET on assignment: for example, a 7-character DatVar
            ' (limit 6) raises an ArgumentException instead of being truncated.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a marker for code that reads ExtendedProperties;
            ' it adds no constraint. Only the three Chiave columns carry it, while the key at the
            ' end also includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCalc_CR = New DataColumn("Calc_CR", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_CR)
            Me.dcCR11ImpPro = New DataColumn("CR11ImpPro", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCR11ImpPro.MaxLength = 1
            MyBase.Columns.Add(Me.dcCR11ImpPro)
            Me.dcCR11CodFis = New DataColumn("CR11CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCR11CodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCR11CodFis)
            Me.dcCR11Rata = New DataColumn("CR11Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCR11Rata)
            Me.dcCR11Rateazione = New DataColumn("CR11Rateazione", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCR11Rateazione)
            Me.dcCR11TotCre = New DataColumn("CR11TotCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCR11TotCre)
            Me.dcCR11QuotaAnn = New DataColumn("CR11QuotaAnn", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCR11QuotaAnn)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Each new row takes the next counter value at NewRow time: the first gets 1, the
            ' second 2, and so on. The counter does not go back after removals.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Required with no default, so a row added without setting Sys_NumDic fails with a
            ' NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key. That makes the five
            ' columns non-nullable and fixes the value order FindByKey must use. While constraints
            ' are enforced, a duplicate five-value combination throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_077", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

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

        Public ReadOnly Property Calc_CRColumn() As DataColumn
            Get
                Return Me.dcCalc_CR
            End Get
        End Property

        Public ReadOnly Property CR11ImpProColumn() As DataColumn
            Get
                Return Me.dcCR11ImpPro
            End Get
        End Property

        Public ReadOnly Property CR11CodFisColumn() As DataColumn
            Get
                Return Me.dcCR11CodFis
            End Get
        End Property

        Public ReadOnly Property CR11RataColumn() As DataColumn
            Get
                Return Me.dcCR11Rata
            End Get
        End Property

        Public ReadOnly Property CR11RateazioneColumn() As DataColumn
            Get
                Return Me.dcCR11Rateazione
            End Get
        End Property

        Public ReadOnly Property CR11TotCreColumn() As DataColumn
            Get
                Return Me.dcCR11TotCre
            End Get
        End Property

        Public ReadOnly Property CR11QuotaAnnColumn() As DataColumn
            Get
                Return Me.dcCR11QuotaAnn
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
        ''' Counts every row in the collection, including rows marked Deleted that are not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position; an index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_077Row
            Get
                Return CType(MyBase.Rows(index), _740_077Row)
            End Get
        End Property


        ''' <summary>
        ''' The clone's cached column fields are rebound by name to the clone's own columns, so its
        ''' row properties do not refer to this table's columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim dt As _740_077DataTable = CType(MyBase.Clone(), _740_077DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' The row comes back detached but typed, through NewRowFromBuilder, with Sys_Identity
        ''' already drawn from the counter. It must be passed to Add_740_077Row before the key and
        ''' null rules apply to it.
        ''' </summary>
        Public Function New_740_077Row() As _740_077Row
            Return CType(MyBase.NewRow(), _740_077Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so no deletion
        ''' remains to be tracked for it.
        ''' </summary>
        Public Sub Remove_740_077Row(ByVal row As _740_077Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks all constraints: a duplicate key or an unset Sys_NumDic throws here. A row
        ''' created by another table is rejected.
        ''' </summary>
        Public Sub Add_740_077Row(ByVal row As _740_077Row)
            MyBase.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Yields plain DataRow objects in collection order, including rows in the Deleted state,
        ''' whose fields cannot be read.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function


        ''' <summary>
        ''' Factory hook used by NewRow and by loading; the casts in Item, New_740_077Row and
        ''' FindByKey rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_077Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the DataTable infrastructure, for example when it creates
        ''' row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_077Row)
        End Function

        ''' <summary>
        ''' Values must follow the key order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
        ''' Sys_NumArc, Sys_Identity. Nothing is returned when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_077Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_077Row)
        End Function

    End Class
#End Region
#Region "Definizioni DataRow"

    ''' <summary>
    ''' Typed row: each property delegates to DataRowBase helpers, passing the column object cached
    ''' on the owning table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_077Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, kept so every property can reach its column without a lookup.
        ''' </summary>
        Private dt740_077 As _740_077DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because rows of this type are built only by
            ' _740_077DataTable.NewRowFromBuilder.
            Me.dt740_077 = CType(Me.Table, _740_077DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.FLAGColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.FLAGColumn, Value)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.DatVarColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.DatVarColumn, Value)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.OraVarColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.OraVarColumn, Value)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.FlagEditColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.FlagEditColumn, Value)
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.ChiavePadreDicColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.ChiavePadreDicColumn, Value)
            End Set
        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.ChiavePadreCustomColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.ChiavePadreCustomColumn, Value)
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.ChiaveCustomColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.ChiaveCustomColumn, Value)
            End Set
        End Property


        Public Property Calc_CR() As Short
            Get
                Return MyBase.GetFieldShort(Me.dt740_077.Calc_CRColumn)
            End Get
            Set(ByVal Value As Short)
                ' The check looks for the value's text inside the allowed list. For 1, "1" is
                ' found and the value is stored. For 2, "2" is not found, so a message box
                ' appears, the field keeps its old value and no exception reaches the caller.
                If (("0|1").Contains(Value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CR della tabella 740_077", Value.ToString()))
                Else
                    MyBase.SetField(Me.dt740_077.Calc_CRColumn, Value)
                End If
            End Set
        End Property


        Public Property CR11ImpPro() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.CR11ImpProColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.CR11ImpProColumn, Value)
            End Set
        End Property


        Public Property CR11CodFis() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.CR11CodFisColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.CR11CodFisColumn, Value)
            End Set
        End Property


        Public Property CR11Rata() As Short
            Get
                Return MyBase.GetFieldShort(Me.dt740_077.CR11RataColumn)
            End Get
            Set(ByVal Value As Short)
                ' Same check over 0 to 10: 10 is accepted because "10" appears in the text, 11 is
                ' rejected, and -5 is rejected because "-5" is not present.
                If (("0|1|2|3|4|5|6|7|8|9|10").Contains(Value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CR11Rata della tabella 740_077", Value.ToString()))
                Else
                    MyBase.SetField(Me.dt740_077.CR11RataColumn, Value)
                End If
            End Set
        End Property


        Public Property CR11Rateazione() As Short
            Get
                Return MyBase.GetFieldShort(Me.dt740_077.CR11RateazioneColumn)
            End Get
            Set(ByVal Value As Short)
                ' Only 0, 1 and 2 pass; 3 shows the message and leaves the field unchanged.
                If (("0|1|2").Contains(Value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CR11Rateazione della tabella 740_077", Value.ToString()))
                Else
                    MyBase.SetField(Me.dt740_077.CR11RateazioneColumn, Value)
                End If
            End Set
        End Property


        Public Property CR11TotCre() As Long
            Get
                Return MyBase.GetFieldlong(Me.dt740_077.CR11TotCreColumn)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.dt740_077.CR11TotCreColumn, Value)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload on the same column that forwards bolNegative to the base helper;
        ''' writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CR11TotCre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.dt740_077.CR11TotCreColumn, bolNegative)
            End Get
        End Property


        Public Property CR11QuotaAnn() As Long
            Get
                Return MyBase.GetFieldlong(Me.dt740_077.CR11QuotaAnnColumn)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.dt740_077.CR11QuotaAnnColumn, Value)
            End Set
        End Property


        ''' <summary>
        ''' Same pattern as the CR11TotCre overload, for CR11QuotaAnn.
        ''' </summary>
        Public ReadOnly Property CR11QuotaAnn(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.dt740_077.CR11QuotaAnnColumn, bolNegative)
            End Get
        End Property


        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_077.Sys_NumArcColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_077.Sys_NumArcColumn, Value)
            End Set
        End Property


        ''' <summary>
        ''' Writing overrides the auto-incremented value. Since the column is part of the key,
        ''' reusing a number already held by a row with the same other four key values breaks the
        ''' unique constraint.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me.dt740_077.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.dt740_077.Sys_IdentityColumn, Value)
            End Set
        End Property


        ''' <summary>
        ''' This value has to be set before Add_740_077Row, because the column rejects nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me.dt740_077.Sys_NumDicColumn)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.dt740_077.Sys_NumDicColumn, Value)
            End Set
        End Property

    End Class
#End Region

End Class
